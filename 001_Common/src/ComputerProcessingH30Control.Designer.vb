Partial Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PROCESSNO_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PROCESSNO_2 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_3 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_4 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_5 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_6 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_7 = New System.Windows.Forms.TextBox()
        Me.POLYMER = New System.Windows.Forms.TextBox()
        Me.PRINCIPAL = New System.Windows.Forms.TextBox()
        Me.MATERIAL = New System.Windows.Forms.TextBox()
        Me.YOTOCODE1_1 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE1_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE1_3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MOSRYO_1 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_2 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_3 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_4 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_DOD = New System.Windows.Forms.TextBox()
        Me.MOSRYO_5 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_6 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_7 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ZEN_KAKUNIN_1 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_2 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_3 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_4 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_DOD = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_5 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_6 = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_7 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ZEN_JISSEKI_1 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_2 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_3 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_4 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_DOD = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_5 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_6 = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_7 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ZEN_UKENO_1 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ZEN_UKENO_3 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_4 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_5 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_6 = New System.Windows.Forms.TextBox()
        Me.MOSRYO_T = New System.Windows.Forms.TextBox()
        Me.ZEN_KAKUNIN_T = New System.Windows.Forms.TextBox()
        Me.ZEN_JISSEKI_T = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.YOTOCODE2_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE2_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE2_1 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE3_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE3_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE3_1 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE4_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE4_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE4_1 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE5_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE5_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE5_1 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE6_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE6_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE6_1 = New System.Windows.Forms.TextBox()
        Me.PNL_PROCESSNO = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PNL_RECORD = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ZEN_KAKUNIN = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ZEN_KANKYO_KAKUNIN_1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ZEN_KANKYO_KAKUNIN_7 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_6 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_5 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_DOD = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_4 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_3 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ZEN_KANKYO_JISSEKI_T = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ZEN_KANKYO_JISSEKI_7 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_6 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_5 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_DOD = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_4 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_3 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_2 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_JISSEKI_1 = New System.Windows.Forms.TextBox()
        Me.ZEN_KANKYO_KAKUNIN_T = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_7 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_8 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_9 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_10 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_11 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_12 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_13 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_14 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_15 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_16 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_17 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_18 = New System.Windows.Forms.TextBox()
        Me.ZEN_UKENO_19 = New System.Windows.Forms.TextBox()
        Me.UKENO_19 = New System.Windows.Forms.TextBox()
        Me.UKENO_18 = New System.Windows.Forms.TextBox()
        Me.UKENO_17 = New System.Windows.Forms.TextBox()
        Me.UKENO_16 = New System.Windows.Forms.TextBox()
        Me.UKENO_15 = New System.Windows.Forms.TextBox()
        Me.UKENO_14 = New System.Windows.Forms.TextBox()
        Me.UKENO_13 = New System.Windows.Forms.TextBox()
        Me.UKENO_12 = New System.Windows.Forms.TextBox()
        Me.UKENO_11 = New System.Windows.Forms.TextBox()
        Me.UKENO_10 = New System.Windows.Forms.TextBox()
        Me.UKENO_9 = New System.Windows.Forms.TextBox()
        Me.UKENO_8 = New System.Windows.Forms.TextBox()
        Me.UKENO_7 = New System.Windows.Forms.TextBox()
        Me.UKENO_6 = New System.Windows.Forms.TextBox()
        Me.UKENO_5 = New System.Windows.Forms.TextBox()
        Me.UKENO_4 = New System.Windows.Forms.TextBox()
        Me.UKENO_3 = New System.Windows.Forms.TextBox()
        Me.UKENO_2 = New System.Windows.Forms.TextBox()
        Me.UKENO_1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PNL_PROCESSNO.SuspendLayout()
        Me.PNL_RECORD.SuspendLayout()
        Me.SuspendLayout()
        '
        'PROCESSNO_1
        '
        Me.PROCESSNO_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_1.Location = New System.Drawing.Point(11, 41)
        Me.PROCESSNO_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_1.MaxLength = 1
        Me.PROCESSNO_1.Multiline = True
        Me.PROCESSNO_1.Name = "PROCESSNO_1"
        Me.PROCESSNO_1.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_1.TabIndex = 1
        Me.PROCESSNO_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "高分子化合物の記載"
        '
        'PROCESSNO_2
        '
        Me.PROCESSNO_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_2.Location = New System.Drawing.Point(35, 41)
        Me.PROCESSNO_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_2.MaxLength = 1
        Me.PROCESSNO_2.Multiline = True
        Me.PROCESSNO_2.Name = "PROCESSNO_2"
        Me.PROCESSNO_2.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_2.TabIndex = 2
        Me.PROCESSNO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PROCESSNO_3
        '
        Me.PROCESSNO_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_3.Location = New System.Drawing.Point(59, 41)
        Me.PROCESSNO_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_3.MaxLength = 1
        Me.PROCESSNO_3.Multiline = True
        Me.PROCESSNO_3.Name = "PROCESSNO_3"
        Me.PROCESSNO_3.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_3.TabIndex = 3
        Me.PROCESSNO_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PROCESSNO_4
        '
        Me.PROCESSNO_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_4.Location = New System.Drawing.Point(83, 41)
        Me.PROCESSNO_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_4.MaxLength = 1
        Me.PROCESSNO_4.Multiline = True
        Me.PROCESSNO_4.Name = "PROCESSNO_4"
        Me.PROCESSNO_4.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_4.TabIndex = 4
        Me.PROCESSNO_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PROCESSNO_5
        '
        Me.PROCESSNO_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_5.Location = New System.Drawing.Point(107, 41)
        Me.PROCESSNO_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_5.MaxLength = 1
        Me.PROCESSNO_5.Multiline = True
        Me.PROCESSNO_5.Name = "PROCESSNO_5"
        Me.PROCESSNO_5.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_5.TabIndex = 5
        Me.PROCESSNO_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PROCESSNO_6
        '
        Me.PROCESSNO_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_6.Location = New System.Drawing.Point(131, 41)
        Me.PROCESSNO_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_6.MaxLength = 1
        Me.PROCESSNO_6.Multiline = True
        Me.PROCESSNO_6.Name = "PROCESSNO_6"
        Me.PROCESSNO_6.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_6.TabIndex = 6
        Me.PROCESSNO_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PROCESSNO_7
        '
        Me.PROCESSNO_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_7.Location = New System.Drawing.Point(155, 41)
        Me.PROCESSNO_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PROCESSNO_7.MaxLength = 1
        Me.PROCESSNO_7.Multiline = True
        Me.PROCESSNO_7.Name = "PROCESSNO_7"
        Me.PROCESSNO_7.Size = New System.Drawing.Size(24, 36)
        Me.PROCESSNO_7.TabIndex = 7
        Me.PROCESSNO_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'POLYMER
        '
        Me.POLYMER.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.POLYMER.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.POLYMER.Location = New System.Drawing.Point(30, 41)
        Me.POLYMER.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.POLYMER.MaxLength = 1
        Me.POLYMER.Multiline = True
        Me.POLYMER.Name = "POLYMER"
        Me.POLYMER.Size = New System.Drawing.Size(24, 36)
        Me.POLYMER.TabIndex = 8
        Me.POLYMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PRINCIPAL
        '
        Me.PRINCIPAL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PRINCIPAL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PRINCIPAL.Location = New System.Drawing.Point(111, 41)
        Me.PRINCIPAL.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PRINCIPAL.MaxLength = 1
        Me.PRINCIPAL.Multiline = True
        Me.PRINCIPAL.Name = "PRINCIPAL"
        Me.PRINCIPAL.Size = New System.Drawing.Size(24, 36)
        Me.PRINCIPAL.TabIndex = 9
        Me.PRINCIPAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MATERIAL
        '
        Me.MATERIAL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MATERIAL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MATERIAL.Location = New System.Drawing.Point(192, 41)
        Me.MATERIAL.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MATERIAL.MaxLength = 1
        Me.MATERIAL.Multiline = True
        Me.MATERIAL.Name = "MATERIAL"
        Me.MATERIAL.Size = New System.Drawing.Size(24, 36)
        Me.MATERIAL.TabIndex = 10
        Me.MATERIAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE1_1
        '
        Me.YOTOCODE1_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE1_1.Location = New System.Drawing.Point(262, 44)
        Me.YOTOCODE1_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE1_1.MaxLength = 1
        Me.YOTOCODE1_1.Multiline = True
        Me.YOTOCODE1_1.Name = "YOTOCODE1_1"
        Me.YOTOCODE1_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE1_1.TabIndex = 11
        Me.YOTOCODE1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE1_2
        '
        Me.YOTOCODE1_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE1_2.Location = New System.Drawing.Point(286, 44)
        Me.YOTOCODE1_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE1_2.MaxLength = 1
        Me.YOTOCODE1_2.Multiline = True
        Me.YOTOCODE1_2.Name = "YOTOCODE1_2"
        Me.YOTOCODE1_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE1_2.TabIndex = 12
        Me.YOTOCODE1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE1_3
        '
        Me.YOTOCODE1_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE1_3.Location = New System.Drawing.Point(310, 44)
        Me.YOTOCODE1_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE1_3.MaxLength = 1
        Me.YOTOCODE1_3.Multiline = True
        Me.YOTOCODE1_3.Name = "YOTOCODE1_3"
        Me.YOTOCODE1_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE1_3.TabIndex = 13
        Me.YOTOCODE1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(259, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "用途番号"
        '
        'MOSRYO_1
        '
        Me.MOSRYO_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_1.Location = New System.Drawing.Point(821, 44)
        Me.MOSRYO_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_1.MaxLength = 1
        Me.MOSRYO_1.Multiline = True
        Me.MOSRYO_1.Name = "MOSRYO_1"
        Me.MOSRYO_1.ReadOnly = True
        Me.MOSRYO_1.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_1.TabIndex = 30
        Me.MOSRYO_1.TabStop = False
        Me.MOSRYO_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_2
        '
        Me.MOSRYO_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_2.Location = New System.Drawing.Point(843, 44)
        Me.MOSRYO_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_2.MaxLength = 1
        Me.MOSRYO_2.Multiline = True
        Me.MOSRYO_2.Name = "MOSRYO_2"
        Me.MOSRYO_2.ReadOnly = True
        Me.MOSRYO_2.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_2.TabIndex = 31
        Me.MOSRYO_2.TabStop = False
        Me.MOSRYO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_3
        '
        Me.MOSRYO_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_3.Location = New System.Drawing.Point(865, 44)
        Me.MOSRYO_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_3.MaxLength = 1
        Me.MOSRYO_3.Multiline = True
        Me.MOSRYO_3.Name = "MOSRYO_3"
        Me.MOSRYO_3.ReadOnly = True
        Me.MOSRYO_3.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_3.TabIndex = 32
        Me.MOSRYO_3.TabStop = False
        Me.MOSRYO_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_4
        '
        Me.MOSRYO_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_4.Location = New System.Drawing.Point(887, 44)
        Me.MOSRYO_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_4.MaxLength = 1
        Me.MOSRYO_4.Multiline = True
        Me.MOSRYO_4.Name = "MOSRYO_4"
        Me.MOSRYO_4.ReadOnly = True
        Me.MOSRYO_4.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_4.TabIndex = 33
        Me.MOSRYO_4.TabStop = False
        Me.MOSRYO_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_DOD
        '
        Me.MOSRYO_DOD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_DOD.Location = New System.Drawing.Point(909, 44)
        Me.MOSRYO_DOD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_DOD.MaxLength = 1
        Me.MOSRYO_DOD.Multiline = True
        Me.MOSRYO_DOD.Name = "MOSRYO_DOD"
        Me.MOSRYO_DOD.ReadOnly = True
        Me.MOSRYO_DOD.Size = New System.Drawing.Size(18, 36)
        Me.MOSRYO_DOD.TabIndex = 34
        Me.MOSRYO_DOD.TabStop = False
        Me.MOSRYO_DOD.Text = "."
        Me.MOSRYO_DOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_5
        '
        Me.MOSRYO_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_5.Location = New System.Drawing.Point(927, 44)
        Me.MOSRYO_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_5.MaxLength = 1
        Me.MOSRYO_5.Multiline = True
        Me.MOSRYO_5.Name = "MOSRYO_5"
        Me.MOSRYO_5.ReadOnly = True
        Me.MOSRYO_5.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_5.TabIndex = 35
        Me.MOSRYO_5.TabStop = False
        Me.MOSRYO_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_6
        '
        Me.MOSRYO_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_6.Location = New System.Drawing.Point(949, 44)
        Me.MOSRYO_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_6.MaxLength = 1
        Me.MOSRYO_6.Multiline = True
        Me.MOSRYO_6.Name = "MOSRYO_6"
        Me.MOSRYO_6.ReadOnly = True
        Me.MOSRYO_6.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_6.TabIndex = 36
        Me.MOSRYO_6.TabStop = False
        Me.MOSRYO_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_7
        '
        Me.MOSRYO_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_7.Location = New System.Drawing.Point(971, 44)
        Me.MOSRYO_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_7.MaxLength = 1
        Me.MOSRYO_7.Multiline = True
        Me.MOSRYO_7.Name = "MOSRYO_7"
        Me.MOSRYO_7.ReadOnly = True
        Me.MOSRYO_7.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_7.TabIndex = 37
        Me.MOSRYO_7.TabStop = False
        Me.MOSRYO_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(796, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "申出数量"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(11, 151)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 32)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "過去の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認物質"
        '
        'ZEN_KAKUNIN_1
        '
        Me.ZEN_KAKUNIN_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_1.Location = New System.Drawing.Point(134, 185)
        Me.ZEN_KAKUNIN_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_1.MaxLength = 1
        Me.ZEN_KAKUNIN_1.Multiline = True
        Me.ZEN_KAKUNIN_1.Name = "ZEN_KAKUNIN_1"
        Me.ZEN_KAKUNIN_1.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_1.TabIndex = 42
        Me.ZEN_KAKUNIN_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_2
        '
        Me.ZEN_KAKUNIN_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_2.Location = New System.Drawing.Point(156, 185)
        Me.ZEN_KAKUNIN_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_2.MaxLength = 1
        Me.ZEN_KAKUNIN_2.Multiline = True
        Me.ZEN_KAKUNIN_2.Name = "ZEN_KAKUNIN_2"
        Me.ZEN_KAKUNIN_2.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_2.TabIndex = 43
        Me.ZEN_KAKUNIN_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_3
        '
        Me.ZEN_KAKUNIN_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_3.Location = New System.Drawing.Point(178, 185)
        Me.ZEN_KAKUNIN_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_3.MaxLength = 1
        Me.ZEN_KAKUNIN_3.Multiline = True
        Me.ZEN_KAKUNIN_3.Name = "ZEN_KAKUNIN_3"
        Me.ZEN_KAKUNIN_3.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_3.TabIndex = 44
        Me.ZEN_KAKUNIN_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_4
        '
        Me.ZEN_KAKUNIN_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_4.Location = New System.Drawing.Point(200, 185)
        Me.ZEN_KAKUNIN_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_4.MaxLength = 1
        Me.ZEN_KAKUNIN_4.Multiline = True
        Me.ZEN_KAKUNIN_4.Name = "ZEN_KAKUNIN_4"
        Me.ZEN_KAKUNIN_4.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_4.TabIndex = 45
        Me.ZEN_KAKUNIN_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_DOD
        '
        Me.ZEN_KAKUNIN_DOD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_DOD.Location = New System.Drawing.Point(222, 185)
        Me.ZEN_KAKUNIN_DOD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_DOD.MaxLength = 1
        Me.ZEN_KAKUNIN_DOD.Multiline = True
        Me.ZEN_KAKUNIN_DOD.Name = "ZEN_KAKUNIN_DOD"
        Me.ZEN_KAKUNIN_DOD.ReadOnly = True
        Me.ZEN_KAKUNIN_DOD.Size = New System.Drawing.Size(18, 36)
        Me.ZEN_KAKUNIN_DOD.TabIndex = 46
        Me.ZEN_KAKUNIN_DOD.TabStop = False
        Me.ZEN_KAKUNIN_DOD.Text = "."
        Me.ZEN_KAKUNIN_DOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_5
        '
        Me.ZEN_KAKUNIN_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_5.Location = New System.Drawing.Point(240, 185)
        Me.ZEN_KAKUNIN_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_5.MaxLength = 1
        Me.ZEN_KAKUNIN_5.Multiline = True
        Me.ZEN_KAKUNIN_5.Name = "ZEN_KAKUNIN_5"
        Me.ZEN_KAKUNIN_5.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_5.TabIndex = 47
        Me.ZEN_KAKUNIN_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_6
        '
        Me.ZEN_KAKUNIN_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_6.Location = New System.Drawing.Point(262, 185)
        Me.ZEN_KAKUNIN_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_6.MaxLength = 1
        Me.ZEN_KAKUNIN_6.Multiline = True
        Me.ZEN_KAKUNIN_6.Name = "ZEN_KAKUNIN_6"
        Me.ZEN_KAKUNIN_6.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_6.TabIndex = 48
        Me.ZEN_KAKUNIN_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KAKUNIN_7
        '
        Me.ZEN_KAKUNIN_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_7.Location = New System.Drawing.Point(284, 185)
        Me.ZEN_KAKUNIN_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_7.MaxLength = 1
        Me.ZEN_KAKUNIN_7.Multiline = True
        Me.ZEN_KAKUNIN_7.Name = "ZEN_KAKUNIN_7"
        Me.ZEN_KAKUNIN_7.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_7.TabIndex = 49
        Me.ZEN_KAKUNIN_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(109, 157)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(124, 15)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "前年度の確認数量"
        '
        'ZEN_JISSEKI_1
        '
        Me.ZEN_JISSEKI_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_1.Location = New System.Drawing.Point(360, 185)
        Me.ZEN_JISSEKI_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_1.MaxLength = 1
        Me.ZEN_JISSEKI_1.Multiline = True
        Me.ZEN_JISSEKI_1.Name = "ZEN_JISSEKI_1"
        Me.ZEN_JISSEKI_1.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_1.TabIndex = 52
        Me.ZEN_JISSEKI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_2
        '
        Me.ZEN_JISSEKI_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_2.Location = New System.Drawing.Point(382, 185)
        Me.ZEN_JISSEKI_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_2.MaxLength = 1
        Me.ZEN_JISSEKI_2.Multiline = True
        Me.ZEN_JISSEKI_2.Name = "ZEN_JISSEKI_2"
        Me.ZEN_JISSEKI_2.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_2.TabIndex = 53
        Me.ZEN_JISSEKI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_3
        '
        Me.ZEN_JISSEKI_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_3.Location = New System.Drawing.Point(404, 185)
        Me.ZEN_JISSEKI_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_3.MaxLength = 1
        Me.ZEN_JISSEKI_3.Multiline = True
        Me.ZEN_JISSEKI_3.Name = "ZEN_JISSEKI_3"
        Me.ZEN_JISSEKI_3.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_3.TabIndex = 54
        Me.ZEN_JISSEKI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_4
        '
        Me.ZEN_JISSEKI_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_4.Location = New System.Drawing.Point(426, 185)
        Me.ZEN_JISSEKI_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_4.MaxLength = 1
        Me.ZEN_JISSEKI_4.Multiline = True
        Me.ZEN_JISSEKI_4.Name = "ZEN_JISSEKI_4"
        Me.ZEN_JISSEKI_4.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_4.TabIndex = 55
        Me.ZEN_JISSEKI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_DOD
        '
        Me.ZEN_JISSEKI_DOD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_DOD.Location = New System.Drawing.Point(448, 185)
        Me.ZEN_JISSEKI_DOD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_DOD.MaxLength = 1
        Me.ZEN_JISSEKI_DOD.Multiline = True
        Me.ZEN_JISSEKI_DOD.Name = "ZEN_JISSEKI_DOD"
        Me.ZEN_JISSEKI_DOD.ReadOnly = True
        Me.ZEN_JISSEKI_DOD.Size = New System.Drawing.Size(18, 36)
        Me.ZEN_JISSEKI_DOD.TabIndex = 56
        Me.ZEN_JISSEKI_DOD.TabStop = False
        Me.ZEN_JISSEKI_DOD.Text = "."
        Me.ZEN_JISSEKI_DOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_5
        '
        Me.ZEN_JISSEKI_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_5.Location = New System.Drawing.Point(466, 185)
        Me.ZEN_JISSEKI_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_5.MaxLength = 1
        Me.ZEN_JISSEKI_5.Multiline = True
        Me.ZEN_JISSEKI_5.Name = "ZEN_JISSEKI_5"
        Me.ZEN_JISSEKI_5.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_5.TabIndex = 57
        Me.ZEN_JISSEKI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_6
        '
        Me.ZEN_JISSEKI_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_6.Location = New System.Drawing.Point(488, 185)
        Me.ZEN_JISSEKI_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_6.MaxLength = 1
        Me.ZEN_JISSEKI_6.Multiline = True
        Me.ZEN_JISSEKI_6.Name = "ZEN_JISSEKI_6"
        Me.ZEN_JISSEKI_6.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_6.TabIndex = 58
        Me.ZEN_JISSEKI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_JISSEKI_7
        '
        Me.ZEN_JISSEKI_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_7.Location = New System.Drawing.Point(510, 185)
        Me.ZEN_JISSEKI_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_7.MaxLength = 1
        Me.ZEN_JISSEKI_7.Multiline = True
        Me.ZEN_JISSEKI_7.Name = "ZEN_JISSEKI_7"
        Me.ZEN_JISSEKI_7.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_7.TabIndex = 59
        Me.ZEN_JISSEKI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(337, 157)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(124, 15)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "前年度の実績数量"
        '
        'ZEN_UKENO_1
        '
        Me.ZEN_UKENO_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_1.Location = New System.Drawing.Point(14, 313)
        Me.ZEN_UKENO_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_1.MaxLength = 1
        Me.ZEN_UKENO_1.Multiline = True
        Me.ZEN_UKENO_1.Name = "ZEN_UKENO_1"
        Me.ZEN_UKENO_1.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_1.TabIndex = 81
        Me.ZEN_UKENO_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_2
        '
        Me.ZEN_UKENO_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_2.Location = New System.Drawing.Point(38, 313)
        Me.ZEN_UKENO_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_2.MaxLength = 1
        Me.ZEN_UKENO_2.Multiline = True
        Me.ZEN_UKENO_2.Name = "ZEN_UKENO_2"
        Me.ZEN_UKENO_2.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_2.TabIndex = 82
        Me.ZEN_UKENO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(11, 287)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(307, 15)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "前年度又は直近の確認を受けた年度の受付コード"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(514, 287)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(233, 15)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "確認を受けようとする年度の受付コード"
        '
        'ZEN_UKENO_3
        '
        Me.ZEN_UKENO_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_3.Location = New System.Drawing.Point(62, 313)
        Me.ZEN_UKENO_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_3.MaxLength = 1
        Me.ZEN_UKENO_3.Multiline = True
        Me.ZEN_UKENO_3.Name = "ZEN_UKENO_3"
        Me.ZEN_UKENO_3.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_3.TabIndex = 83
        Me.ZEN_UKENO_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_4
        '
        Me.ZEN_UKENO_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_4.Location = New System.Drawing.Point(86, 313)
        Me.ZEN_UKENO_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_4.MaxLength = 1
        Me.ZEN_UKENO_4.Multiline = True
        Me.ZEN_UKENO_4.Name = "ZEN_UKENO_4"
        Me.ZEN_UKENO_4.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_4.TabIndex = 84
        Me.ZEN_UKENO_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_5
        '
        Me.ZEN_UKENO_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_5.Location = New System.Drawing.Point(110, 313)
        Me.ZEN_UKENO_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_5.MaxLength = 1
        Me.ZEN_UKENO_5.Multiline = True
        Me.ZEN_UKENO_5.Name = "ZEN_UKENO_5"
        Me.ZEN_UKENO_5.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_5.TabIndex = 85
        Me.ZEN_UKENO_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_6
        '
        Me.ZEN_UKENO_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_6.Location = New System.Drawing.Point(134, 313)
        Me.ZEN_UKENO_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_6.MaxLength = 1
        Me.ZEN_UKENO_6.Multiline = True
        Me.ZEN_UKENO_6.Name = "ZEN_UKENO_6"
        Me.ZEN_UKENO_6.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_6.TabIndex = 86
        Me.ZEN_UKENO_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOSRYO_T
        '
        Me.MOSRYO_T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOSRYO_T.Location = New System.Drawing.Point(799, 44)
        Me.MOSRYO_T.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MOSRYO_T.MaxLength = 1
        Me.MOSRYO_T.Multiline = True
        Me.MOSRYO_T.Name = "MOSRYO_T"
        Me.MOSRYO_T.ReadOnly = True
        Me.MOSRYO_T.Size = New System.Drawing.Size(22, 36)
        Me.MOSRYO_T.TabIndex = 29
        Me.MOSRYO_T.TabStop = False
        Me.MOSRYO_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MOSRYO_T.Visible = False
        '
        'ZEN_KAKUNIN_T
        '
        Me.ZEN_KAKUNIN_T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN_T.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN_T.Location = New System.Drawing.Point(112, 185)
        Me.ZEN_KAKUNIN_T.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN_T.MaxLength = 1
        Me.ZEN_KAKUNIN_T.Multiline = True
        Me.ZEN_KAKUNIN_T.Name = "ZEN_KAKUNIN_T"
        Me.ZEN_KAKUNIN_T.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KAKUNIN_T.TabIndex = 41
        Me.ZEN_KAKUNIN_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZEN_KAKUNIN_T.Visible = False
        '
        'ZEN_JISSEKI_T
        '
        Me.ZEN_JISSEKI_T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_JISSEKI_T.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_JISSEKI_T.Location = New System.Drawing.Point(338, 185)
        Me.ZEN_JISSEKI_T.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_JISSEKI_T.MaxLength = 1
        Me.ZEN_JISSEKI_T.Multiline = True
        Me.ZEN_JISSEKI_T.Name = "ZEN_JISSEKI_T"
        Me.ZEN_JISSEKI_T.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_JISSEKI_T.TabIndex = 51
        Me.ZEN_JISSEKI_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZEN_JISSEKI_T.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(895, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "小数点"
        '
        'YOTOCODE2_3
        '
        Me.YOTOCODE2_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE2_3.Location = New System.Drawing.Point(395, 44)
        Me.YOTOCODE2_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE2_3.MaxLength = 1
        Me.YOTOCODE2_3.Multiline = True
        Me.YOTOCODE2_3.Name = "YOTOCODE2_3"
        Me.YOTOCODE2_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE2_3.TabIndex = 16
        Me.YOTOCODE2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE2_2
        '
        Me.YOTOCODE2_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE2_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE2_2.Location = New System.Drawing.Point(371, 44)
        Me.YOTOCODE2_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE2_2.MaxLength = 1
        Me.YOTOCODE2_2.Multiline = True
        Me.YOTOCODE2_2.Name = "YOTOCODE2_2"
        Me.YOTOCODE2_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE2_2.TabIndex = 15
        Me.YOTOCODE2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE2_1
        '
        Me.YOTOCODE2_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE2_1.Location = New System.Drawing.Point(347, 44)
        Me.YOTOCODE2_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE2_1.MaxLength = 1
        Me.YOTOCODE2_1.Multiline = True
        Me.YOTOCODE2_1.Name = "YOTOCODE2_1"
        Me.YOTOCODE2_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE2_1.TabIndex = 14
        Me.YOTOCODE2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE3_3
        '
        Me.YOTOCODE3_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE3_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE3_3.Location = New System.Drawing.Point(480, 44)
        Me.YOTOCODE3_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE3_3.MaxLength = 1
        Me.YOTOCODE3_3.Multiline = True
        Me.YOTOCODE3_3.Name = "YOTOCODE3_3"
        Me.YOTOCODE3_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE3_3.TabIndex = 19
        Me.YOTOCODE3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE3_2
        '
        Me.YOTOCODE3_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE3_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE3_2.Location = New System.Drawing.Point(456, 44)
        Me.YOTOCODE3_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE3_2.MaxLength = 1
        Me.YOTOCODE3_2.Multiline = True
        Me.YOTOCODE3_2.Name = "YOTOCODE3_2"
        Me.YOTOCODE3_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE3_2.TabIndex = 18
        Me.YOTOCODE3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE3_1
        '
        Me.YOTOCODE3_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE3_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE3_1.Location = New System.Drawing.Point(432, 44)
        Me.YOTOCODE3_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE3_1.MaxLength = 1
        Me.YOTOCODE3_1.Multiline = True
        Me.YOTOCODE3_1.Name = "YOTOCODE3_1"
        Me.YOTOCODE3_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE3_1.TabIndex = 17
        Me.YOTOCODE3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE4_3
        '
        Me.YOTOCODE4_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE4_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE4_3.Location = New System.Drawing.Point(565, 44)
        Me.YOTOCODE4_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE4_3.MaxLength = 1
        Me.YOTOCODE4_3.Multiline = True
        Me.YOTOCODE4_3.Name = "YOTOCODE4_3"
        Me.YOTOCODE4_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE4_3.TabIndex = 22
        Me.YOTOCODE4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE4_2
        '
        Me.YOTOCODE4_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE4_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE4_2.Location = New System.Drawing.Point(541, 44)
        Me.YOTOCODE4_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE4_2.MaxLength = 1
        Me.YOTOCODE4_2.Multiline = True
        Me.YOTOCODE4_2.Name = "YOTOCODE4_2"
        Me.YOTOCODE4_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE4_2.TabIndex = 21
        Me.YOTOCODE4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE4_1
        '
        Me.YOTOCODE4_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE4_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE4_1.Location = New System.Drawing.Point(517, 44)
        Me.YOTOCODE4_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE4_1.MaxLength = 1
        Me.YOTOCODE4_1.Multiline = True
        Me.YOTOCODE4_1.Name = "YOTOCODE4_1"
        Me.YOTOCODE4_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE4_1.TabIndex = 20
        Me.YOTOCODE4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE5_3
        '
        Me.YOTOCODE5_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE5_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE5_3.Location = New System.Drawing.Point(650, 44)
        Me.YOTOCODE5_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE5_3.MaxLength = 1
        Me.YOTOCODE5_3.Multiline = True
        Me.YOTOCODE5_3.Name = "YOTOCODE5_3"
        Me.YOTOCODE5_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE5_3.TabIndex = 25
        Me.YOTOCODE5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE5_2
        '
        Me.YOTOCODE5_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE5_2.Location = New System.Drawing.Point(626, 44)
        Me.YOTOCODE5_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE5_2.MaxLength = 1
        Me.YOTOCODE5_2.Multiline = True
        Me.YOTOCODE5_2.Name = "YOTOCODE5_2"
        Me.YOTOCODE5_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE5_2.TabIndex = 24
        Me.YOTOCODE5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE5_1
        '
        Me.YOTOCODE5_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE5_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE5_1.Location = New System.Drawing.Point(602, 44)
        Me.YOTOCODE5_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE5_1.MaxLength = 1
        Me.YOTOCODE5_1.Multiline = True
        Me.YOTOCODE5_1.Name = "YOTOCODE5_1"
        Me.YOTOCODE5_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE5_1.TabIndex = 23
        Me.YOTOCODE5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE6_3
        '
        Me.YOTOCODE6_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE6_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE6_3.Location = New System.Drawing.Point(735, 44)
        Me.YOTOCODE6_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE6_3.MaxLength = 1
        Me.YOTOCODE6_3.Multiline = True
        Me.YOTOCODE6_3.Name = "YOTOCODE6_3"
        Me.YOTOCODE6_3.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE6_3.TabIndex = 28
        Me.YOTOCODE6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE6_2
        '
        Me.YOTOCODE6_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE6_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE6_2.Location = New System.Drawing.Point(711, 44)
        Me.YOTOCODE6_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE6_2.MaxLength = 1
        Me.YOTOCODE6_2.Multiline = True
        Me.YOTOCODE6_2.Name = "YOTOCODE6_2"
        Me.YOTOCODE6_2.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE6_2.TabIndex = 27
        Me.YOTOCODE6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YOTOCODE6_1
        '
        Me.YOTOCODE6_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE6_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.YOTOCODE6_1.Location = New System.Drawing.Point(687, 44)
        Me.YOTOCODE6_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.YOTOCODE6_1.MaxLength = 1
        Me.YOTOCODE6_1.Multiline = True
        Me.YOTOCODE6_1.Name = "YOTOCODE6_1"
        Me.YOTOCODE6_1.Size = New System.Drawing.Size(24, 36)
        Me.YOTOCODE6_1.TabIndex = 26
        Me.YOTOCODE6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PNL_PROCESSNO
        '
        Me.PNL_PROCESSNO.Controls.Add(Me.Label5)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_3)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_1)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_2)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_4)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_5)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_6)
        Me.PNL_PROCESSNO.Controls.Add(Me.PROCESSNO_7)
        Me.PNL_PROCESSNO.Location = New System.Drawing.Point(3, 3)
        Me.PNL_PROCESSNO.Name = "PNL_PROCESSNO"
        Me.PNL_PROCESSNO.Size = New System.Drawing.Size(240, 100)
        Me.PNL_PROCESSNO.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "処理番号"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(100, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 34)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "主成分を記載"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(181, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 34)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "原料の記載"
        '
        'PNL_RECORD
        '
        Me.PNL_RECORD.Controls.Add(Me.Label10)
        Me.PNL_RECORD.Controls.Add(Me.Label9)
        Me.PNL_RECORD.Controls.Add(Me.Label8)
        Me.PNL_RECORD.Controls.Add(Me.Label1)
        Me.PNL_RECORD.Controls.Add(Me.Label7)
        Me.PNL_RECORD.Controls.Add(Me.Label6)
        Me.PNL_RECORD.Controls.Add(Me.POLYMER)
        Me.PNL_RECORD.Controls.Add(Me.PRINCIPAL)
        Me.PNL_RECORD.Controls.Add(Me.MATERIAL)
        Me.PNL_RECORD.Location = New System.Drawing.Point(3, 3)
        Me.PNL_RECORD.Name = "PNL_RECORD"
        Me.PNL_RECORD.Size = New System.Drawing.Size(240, 130)
        Me.PNL_RECORD.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(181, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 34)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "有→1無→2"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(100, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 34)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = "有→1無→2"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(19, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 34)
        Me.Label8.TabIndex = 137
        Me.Label8.Text = "有→1無→2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(995, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 17)
        Me.Label11.TabIndex = 138
        Me.Label11.Text = "kg"
        '
        'ZEN_KAKUNIN
        '
        Me.ZEN_KAKUNIN.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KAKUNIN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KAKUNIN.Location = New System.Drawing.Point(33, 185)
        Me.ZEN_KAKUNIN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KAKUNIN.MaxLength = 1
        Me.ZEN_KAKUNIN.Multiline = True
        Me.ZEN_KAKUNIN.Name = "ZEN_KAKUNIN"
        Me.ZEN_KAKUNIN.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_KAKUNIN.TabIndex = 40
        Me.ZEN_KAKUNIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(22, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 34)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "有→1無→2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(207, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 15)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "小数点"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(433, 223)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 15)
        Me.Label14.TabIndex = 142
        Me.Label14.Text = "小数点"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(308, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 17)
        Me.Label15.TabIndex = 143
        Me.Label15.Text = "kg"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(534, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 17)
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "kg"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(762, 193)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.TabIndex = 156
        Me.Label17.Text = "kg"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(661, 223)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 15)
        Me.Label18.TabIndex = 155
        Me.Label18.Text = "小数点"
        '
        'ZEN_KANKYO_KAKUNIN_1
        '
        Me.ZEN_KANKYO_KAKUNIN_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_1.Location = New System.Drawing.Point(588, 185)
        Me.ZEN_KANKYO_KAKUNIN_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_1.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_1.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_1.Name = "ZEN_KANKYO_KAKUNIN_1"
        Me.ZEN_KANKYO_KAKUNIN_1.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_1.TabIndex = 62
        Me.ZEN_KANKYO_KAKUNIN_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(563, 157)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(184, 15)
        Me.Label19.TabIndex = 146
        Me.Label19.Text = "前年度の確認環境排出数量"
        '
        'ZEN_KANKYO_KAKUNIN_7
        '
        Me.ZEN_KANKYO_KAKUNIN_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_7.Location = New System.Drawing.Point(738, 185)
        Me.ZEN_KANKYO_KAKUNIN_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_7.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_7.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_7.Name = "ZEN_KANKYO_KAKUNIN_7"
        Me.ZEN_KANKYO_KAKUNIN_7.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_7.TabIndex = 69
        Me.ZEN_KANKYO_KAKUNIN_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_6
        '
        Me.ZEN_KANKYO_KAKUNIN_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_6.Location = New System.Drawing.Point(716, 185)
        Me.ZEN_KANKYO_KAKUNIN_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_6.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_6.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_6.Name = "ZEN_KANKYO_KAKUNIN_6"
        Me.ZEN_KANKYO_KAKUNIN_6.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_6.TabIndex = 68
        Me.ZEN_KANKYO_KAKUNIN_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_5
        '
        Me.ZEN_KANKYO_KAKUNIN_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_5.Location = New System.Drawing.Point(694, 185)
        Me.ZEN_KANKYO_KAKUNIN_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_5.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_5.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_5.Name = "ZEN_KANKYO_KAKUNIN_5"
        Me.ZEN_KANKYO_KAKUNIN_5.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_5.TabIndex = 67
        Me.ZEN_KANKYO_KAKUNIN_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_DOD
        '
        Me.ZEN_KANKYO_KAKUNIN_DOD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_DOD.Location = New System.Drawing.Point(676, 185)
        Me.ZEN_KANKYO_KAKUNIN_DOD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_DOD.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_DOD.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_DOD.Name = "ZEN_KANKYO_KAKUNIN_DOD"
        Me.ZEN_KANKYO_KAKUNIN_DOD.ReadOnly = True
        Me.ZEN_KANKYO_KAKUNIN_DOD.Size = New System.Drawing.Size(18, 36)
        Me.ZEN_KANKYO_KAKUNIN_DOD.TabIndex = 66
        Me.ZEN_KANKYO_KAKUNIN_DOD.TabStop = False
        Me.ZEN_KANKYO_KAKUNIN_DOD.Text = "."
        Me.ZEN_KANKYO_KAKUNIN_DOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_4
        '
        Me.ZEN_KANKYO_KAKUNIN_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_4.Location = New System.Drawing.Point(654, 185)
        Me.ZEN_KANKYO_KAKUNIN_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_4.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_4.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_4.Name = "ZEN_KANKYO_KAKUNIN_4"
        Me.ZEN_KANKYO_KAKUNIN_4.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_4.TabIndex = 65
        Me.ZEN_KANKYO_KAKUNIN_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(654, 185)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.MaxLength = 1
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(22, 36)
        Me.TextBox7.TabIndex = 149
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_3
        '
        Me.ZEN_KANKYO_KAKUNIN_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_3.Location = New System.Drawing.Point(632, 185)
        Me.ZEN_KANKYO_KAKUNIN_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_3.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_3.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_3.Name = "ZEN_KANKYO_KAKUNIN_3"
        Me.ZEN_KANKYO_KAKUNIN_3.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_3.TabIndex = 64
        Me.ZEN_KANKYO_KAKUNIN_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_2
        '
        Me.ZEN_KANKYO_KAKUNIN_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_2.Location = New System.Drawing.Point(610, 185)
        Me.ZEN_KANKYO_KAKUNIN_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_2.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_2.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_2.Name = "ZEN_KANKYO_KAKUNIN_2"
        Me.ZEN_KANKYO_KAKUNIN_2.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_2.TabIndex = 63
        Me.ZEN_KANKYO_KAKUNIN_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(995, 193)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 17)
        Me.Label20.TabIndex = 168
        Me.Label20.Text = "kg"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(894, 223)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 15)
        Me.Label21.TabIndex = 167
        Me.Label21.Text = "小数点"
        '
        'ZEN_KANKYO_JISSEKI_T
        '
        Me.ZEN_KANKYO_JISSEKI_T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_T.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_T.Location = New System.Drawing.Point(799, 185)
        Me.ZEN_KANKYO_JISSEKI_T.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_T.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_T.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_T.Name = "ZEN_KANKYO_JISSEKI_T"
        Me.ZEN_KANKYO_JISSEKI_T.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_T.TabIndex = 71
        Me.ZEN_KANKYO_JISSEKI_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZEN_KANKYO_JISSEKI_T.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(796, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(184, 15)
        Me.Label22.TabIndex = 158
        Me.Label22.Text = "前年度の実績環境排出数量"
        '
        'ZEN_KANKYO_JISSEKI_7
        '
        Me.ZEN_KANKYO_JISSEKI_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_7.Location = New System.Drawing.Point(971, 185)
        Me.ZEN_KANKYO_JISSEKI_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_7.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_7.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_7.Name = "ZEN_KANKYO_JISSEKI_7"
        Me.ZEN_KANKYO_JISSEKI_7.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_7.TabIndex = 79
        Me.ZEN_KANKYO_JISSEKI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_6
        '
        Me.ZEN_KANKYO_JISSEKI_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_6.Location = New System.Drawing.Point(949, 185)
        Me.ZEN_KANKYO_JISSEKI_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_6.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_6.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_6.Name = "ZEN_KANKYO_JISSEKI_6"
        Me.ZEN_KANKYO_JISSEKI_6.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_6.TabIndex = 78
        Me.ZEN_KANKYO_JISSEKI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_5
        '
        Me.ZEN_KANKYO_JISSEKI_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_5.Location = New System.Drawing.Point(927, 185)
        Me.ZEN_KANKYO_JISSEKI_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_5.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_5.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_5.Name = "ZEN_KANKYO_JISSEKI_5"
        Me.ZEN_KANKYO_JISSEKI_5.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_5.TabIndex = 77
        Me.ZEN_KANKYO_JISSEKI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_DOD
        '
        Me.ZEN_KANKYO_JISSEKI_DOD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_DOD.Location = New System.Drawing.Point(909, 185)
        Me.ZEN_KANKYO_JISSEKI_DOD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_DOD.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_DOD.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_DOD.Name = "ZEN_KANKYO_JISSEKI_DOD"
        Me.ZEN_KANKYO_JISSEKI_DOD.ReadOnly = True
        Me.ZEN_KANKYO_JISSEKI_DOD.Size = New System.Drawing.Size(18, 36)
        Me.ZEN_KANKYO_JISSEKI_DOD.TabIndex = 76
        Me.ZEN_KANKYO_JISSEKI_DOD.TabStop = False
        Me.ZEN_KANKYO_JISSEKI_DOD.Text = "."
        Me.ZEN_KANKYO_JISSEKI_DOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_4
        '
        Me.ZEN_KANKYO_JISSEKI_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_4.Location = New System.Drawing.Point(887, 185)
        Me.ZEN_KANKYO_JISSEKI_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_4.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_4.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_4.Name = "ZEN_KANKYO_JISSEKI_4"
        Me.ZEN_KANKYO_JISSEKI_4.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_4.TabIndex = 75
        Me.ZEN_KANKYO_JISSEKI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_3
        '
        Me.ZEN_KANKYO_JISSEKI_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_3.Location = New System.Drawing.Point(865, 185)
        Me.ZEN_KANKYO_JISSEKI_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_3.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_3.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_3.Name = "ZEN_KANKYO_JISSEKI_3"
        Me.ZEN_KANKYO_JISSEKI_3.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_3.TabIndex = 74
        Me.ZEN_KANKYO_JISSEKI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_2
        '
        Me.ZEN_KANKYO_JISSEKI_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_2.Location = New System.Drawing.Point(843, 185)
        Me.ZEN_KANKYO_JISSEKI_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_2.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_2.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_2.Name = "ZEN_KANKYO_JISSEKI_2"
        Me.ZEN_KANKYO_JISSEKI_2.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_2.TabIndex = 73
        Me.ZEN_KANKYO_JISSEKI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_JISSEKI_1
        '
        Me.ZEN_KANKYO_JISSEKI_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_JISSEKI_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_JISSEKI_1.Location = New System.Drawing.Point(821, 185)
        Me.ZEN_KANKYO_JISSEKI_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_JISSEKI_1.MaxLength = 1
        Me.ZEN_KANKYO_JISSEKI_1.Multiline = True
        Me.ZEN_KANKYO_JISSEKI_1.Name = "ZEN_KANKYO_JISSEKI_1"
        Me.ZEN_KANKYO_JISSEKI_1.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_JISSEKI_1.TabIndex = 72
        Me.ZEN_KANKYO_JISSEKI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_KANKYO_KAKUNIN_T
        '
        Me.ZEN_KANKYO_KAKUNIN_T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_KANKYO_KAKUNIN_T.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_KANKYO_KAKUNIN_T.Location = New System.Drawing.Point(566, 185)
        Me.ZEN_KANKYO_KAKUNIN_T.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_KANKYO_KAKUNIN_T.MaxLength = 1
        Me.ZEN_KANKYO_KAKUNIN_T.Multiline = True
        Me.ZEN_KANKYO_KAKUNIN_T.Name = "ZEN_KANKYO_KAKUNIN_T"
        Me.ZEN_KANKYO_KAKUNIN_T.Size = New System.Drawing.Size(22, 36)
        Me.ZEN_KANKYO_KAKUNIN_T.TabIndex = 61
        Me.ZEN_KANKYO_KAKUNIN_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZEN_KANKYO_KAKUNIN_T.Visible = False
        '
        'ZEN_UKENO_7
        '
        Me.ZEN_UKENO_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_7.Location = New System.Drawing.Point(158, 313)
        Me.ZEN_UKENO_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_7.MaxLength = 1
        Me.ZEN_UKENO_7.Multiline = True
        Me.ZEN_UKENO_7.Name = "ZEN_UKENO_7"
        Me.ZEN_UKENO_7.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_7.TabIndex = 87
        Me.ZEN_UKENO_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_8
        '
        Me.ZEN_UKENO_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_8.Location = New System.Drawing.Point(182, 313)
        Me.ZEN_UKENO_8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_8.MaxLength = 1
        Me.ZEN_UKENO_8.Multiline = True
        Me.ZEN_UKENO_8.Name = "ZEN_UKENO_8"
        Me.ZEN_UKENO_8.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_8.TabIndex = 88
        Me.ZEN_UKENO_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_9
        '
        Me.ZEN_UKENO_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_9.Location = New System.Drawing.Point(206, 313)
        Me.ZEN_UKENO_9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_9.MaxLength = 1
        Me.ZEN_UKENO_9.Multiline = True
        Me.ZEN_UKENO_9.Name = "ZEN_UKENO_9"
        Me.ZEN_UKENO_9.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_9.TabIndex = 89
        Me.ZEN_UKENO_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_10
        '
        Me.ZEN_UKENO_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_10.Location = New System.Drawing.Point(230, 313)
        Me.ZEN_UKENO_10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_10.MaxLength = 1
        Me.ZEN_UKENO_10.Multiline = True
        Me.ZEN_UKENO_10.Name = "ZEN_UKENO_10"
        Me.ZEN_UKENO_10.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_10.TabIndex = 90
        Me.ZEN_UKENO_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_11
        '
        Me.ZEN_UKENO_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_11.Location = New System.Drawing.Point(254, 313)
        Me.ZEN_UKENO_11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_11.MaxLength = 1
        Me.ZEN_UKENO_11.Multiline = True
        Me.ZEN_UKENO_11.Name = "ZEN_UKENO_11"
        Me.ZEN_UKENO_11.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_11.TabIndex = 91
        Me.ZEN_UKENO_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_12
        '
        Me.ZEN_UKENO_12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_12.Location = New System.Drawing.Point(278, 313)
        Me.ZEN_UKENO_12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_12.MaxLength = 1
        Me.ZEN_UKENO_12.Multiline = True
        Me.ZEN_UKENO_12.Name = "ZEN_UKENO_12"
        Me.ZEN_UKENO_12.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_12.TabIndex = 92
        Me.ZEN_UKENO_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_13
        '
        Me.ZEN_UKENO_13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_13.Location = New System.Drawing.Point(302, 313)
        Me.ZEN_UKENO_13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_13.MaxLength = 1
        Me.ZEN_UKENO_13.Multiline = True
        Me.ZEN_UKENO_13.Name = "ZEN_UKENO_13"
        Me.ZEN_UKENO_13.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_13.TabIndex = 93
        Me.ZEN_UKENO_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_14
        '
        Me.ZEN_UKENO_14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_14.Location = New System.Drawing.Point(326, 313)
        Me.ZEN_UKENO_14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_14.MaxLength = 1
        Me.ZEN_UKENO_14.Multiline = True
        Me.ZEN_UKENO_14.Name = "ZEN_UKENO_14"
        Me.ZEN_UKENO_14.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_14.TabIndex = 94
        Me.ZEN_UKENO_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_15
        '
        Me.ZEN_UKENO_15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_15.Location = New System.Drawing.Point(350, 313)
        Me.ZEN_UKENO_15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_15.MaxLength = 1
        Me.ZEN_UKENO_15.Multiline = True
        Me.ZEN_UKENO_15.Name = "ZEN_UKENO_15"
        Me.ZEN_UKENO_15.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_15.TabIndex = 95
        Me.ZEN_UKENO_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_16
        '
        Me.ZEN_UKENO_16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_16.Location = New System.Drawing.Point(374, 313)
        Me.ZEN_UKENO_16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_16.MaxLength = 1
        Me.ZEN_UKENO_16.Multiline = True
        Me.ZEN_UKENO_16.Name = "ZEN_UKENO_16"
        Me.ZEN_UKENO_16.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_16.TabIndex = 96
        Me.ZEN_UKENO_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_17
        '
        Me.ZEN_UKENO_17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_17.Location = New System.Drawing.Point(398, 313)
        Me.ZEN_UKENO_17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_17.MaxLength = 1
        Me.ZEN_UKENO_17.Multiline = True
        Me.ZEN_UKENO_17.Name = "ZEN_UKENO_17"
        Me.ZEN_UKENO_17.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_17.TabIndex = 97
        Me.ZEN_UKENO_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_18
        '
        Me.ZEN_UKENO_18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_18.Location = New System.Drawing.Point(422, 313)
        Me.ZEN_UKENO_18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_18.MaxLength = 1
        Me.ZEN_UKENO_18.Multiline = True
        Me.ZEN_UKENO_18.Name = "ZEN_UKENO_18"
        Me.ZEN_UKENO_18.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_18.TabIndex = 98
        Me.ZEN_UKENO_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZEN_UKENO_19
        '
        Me.ZEN_UKENO_19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZEN_UKENO_19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ZEN_UKENO_19.Location = New System.Drawing.Point(446, 313)
        Me.ZEN_UKENO_19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ZEN_UKENO_19.MaxLength = 1
        Me.ZEN_UKENO_19.Multiline = True
        Me.ZEN_UKENO_19.Name = "ZEN_UKENO_19"
        Me.ZEN_UKENO_19.Size = New System.Drawing.Size(24, 36)
        Me.ZEN_UKENO_19.TabIndex = 99
        Me.ZEN_UKENO_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_19
        '
        Me.UKENO_19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_19.Location = New System.Drawing.Point(949, 313)
        Me.UKENO_19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_19.MaxLength = 1
        Me.UKENO_19.Multiline = True
        Me.UKENO_19.Name = "UKENO_19"
        Me.UKENO_19.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_19.TabIndex = 119
        Me.UKENO_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_18
        '
        Me.UKENO_18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_18.Location = New System.Drawing.Point(925, 313)
        Me.UKENO_18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_18.MaxLength = 1
        Me.UKENO_18.Multiline = True
        Me.UKENO_18.Name = "UKENO_18"
        Me.UKENO_18.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_18.TabIndex = 118
        Me.UKENO_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_17
        '
        Me.UKENO_17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_17.Location = New System.Drawing.Point(901, 313)
        Me.UKENO_17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_17.MaxLength = 1
        Me.UKENO_17.Multiline = True
        Me.UKENO_17.Name = "UKENO_17"
        Me.UKENO_17.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_17.TabIndex = 117
        Me.UKENO_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_16
        '
        Me.UKENO_16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_16.Location = New System.Drawing.Point(877, 313)
        Me.UKENO_16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_16.MaxLength = 1
        Me.UKENO_16.Multiline = True
        Me.UKENO_16.Name = "UKENO_16"
        Me.UKENO_16.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_16.TabIndex = 116
        Me.UKENO_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_15
        '
        Me.UKENO_15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_15.Location = New System.Drawing.Point(853, 313)
        Me.UKENO_15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_15.MaxLength = 1
        Me.UKENO_15.Multiline = True
        Me.UKENO_15.Name = "UKENO_15"
        Me.UKENO_15.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_15.TabIndex = 115
        Me.UKENO_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_14
        '
        Me.UKENO_14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_14.Location = New System.Drawing.Point(829, 313)
        Me.UKENO_14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_14.MaxLength = 1
        Me.UKENO_14.Multiline = True
        Me.UKENO_14.Name = "UKENO_14"
        Me.UKENO_14.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_14.TabIndex = 114
        Me.UKENO_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_13
        '
        Me.UKENO_13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_13.Location = New System.Drawing.Point(805, 313)
        Me.UKENO_13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_13.MaxLength = 1
        Me.UKENO_13.Multiline = True
        Me.UKENO_13.Name = "UKENO_13"
        Me.UKENO_13.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_13.TabIndex = 113
        Me.UKENO_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_12
        '
        Me.UKENO_12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_12.Location = New System.Drawing.Point(781, 313)
        Me.UKENO_12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_12.MaxLength = 1
        Me.UKENO_12.Multiline = True
        Me.UKENO_12.Name = "UKENO_12"
        Me.UKENO_12.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_12.TabIndex = 112
        Me.UKENO_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_11
        '
        Me.UKENO_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_11.Location = New System.Drawing.Point(757, 313)
        Me.UKENO_11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_11.MaxLength = 1
        Me.UKENO_11.Multiline = True
        Me.UKENO_11.Name = "UKENO_11"
        Me.UKENO_11.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_11.TabIndex = 111
        Me.UKENO_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_10
        '
        Me.UKENO_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_10.Location = New System.Drawing.Point(733, 313)
        Me.UKENO_10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_10.MaxLength = 1
        Me.UKENO_10.Multiline = True
        Me.UKENO_10.Name = "UKENO_10"
        Me.UKENO_10.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_10.TabIndex = 110
        Me.UKENO_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_9
        '
        Me.UKENO_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_9.Location = New System.Drawing.Point(709, 313)
        Me.UKENO_9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_9.MaxLength = 1
        Me.UKENO_9.Multiline = True
        Me.UKENO_9.Name = "UKENO_9"
        Me.UKENO_9.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_9.TabIndex = 109
        Me.UKENO_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_8
        '
        Me.UKENO_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_8.Location = New System.Drawing.Point(685, 313)
        Me.UKENO_8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_8.MaxLength = 1
        Me.UKENO_8.Multiline = True
        Me.UKENO_8.Name = "UKENO_8"
        Me.UKENO_8.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_8.TabIndex = 108
        Me.UKENO_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_7
        '
        Me.UKENO_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_7.Location = New System.Drawing.Point(661, 313)
        Me.UKENO_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_7.MaxLength = 1
        Me.UKENO_7.Multiline = True
        Me.UKENO_7.Name = "UKENO_7"
        Me.UKENO_7.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_7.TabIndex = 107
        Me.UKENO_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_6
        '
        Me.UKENO_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_6.Location = New System.Drawing.Point(637, 313)
        Me.UKENO_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_6.MaxLength = 1
        Me.UKENO_6.Multiline = True
        Me.UKENO_6.Name = "UKENO_6"
        Me.UKENO_6.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_6.TabIndex = 106
        Me.UKENO_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_5
        '
        Me.UKENO_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_5.Location = New System.Drawing.Point(613, 313)
        Me.UKENO_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_5.MaxLength = 1
        Me.UKENO_5.Multiline = True
        Me.UKENO_5.Name = "UKENO_5"
        Me.UKENO_5.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_5.TabIndex = 105
        Me.UKENO_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_4
        '
        Me.UKENO_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_4.Location = New System.Drawing.Point(589, 313)
        Me.UKENO_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_4.MaxLength = 1
        Me.UKENO_4.Multiline = True
        Me.UKENO_4.Name = "UKENO_4"
        Me.UKENO_4.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_4.TabIndex = 104
        Me.UKENO_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_3
        '
        Me.UKENO_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_3.Location = New System.Drawing.Point(565, 313)
        Me.UKENO_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_3.MaxLength = 1
        Me.UKENO_3.Multiline = True
        Me.UKENO_3.Name = "UKENO_3"
        Me.UKENO_3.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_3.TabIndex = 103
        Me.UKENO_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_2
        '
        Me.UKENO_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_2.Location = New System.Drawing.Point(541, 313)
        Me.UKENO_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_2.MaxLength = 1
        Me.UKENO_2.Multiline = True
        Me.UKENO_2.Name = "UKENO_2"
        Me.UKENO_2.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_2.TabIndex = 102
        Me.UKENO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UKENO_1
        '
        Me.UKENO_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UKENO_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UKENO_1.Location = New System.Drawing.Point(517, 313)
        Me.UKENO_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UKENO_1.MaxLength = 1
        Me.UKENO_1.Multiline = True
        Me.UKENO_1.Name = "UKENO_1"
        Me.UKENO_1.Size = New System.Drawing.Size(24, 36)
        Me.UKENO_1.TabIndex = 101
        Me.UKENO_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(15, 349)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(311, 24)
        Me.Label36.TabIndex = 203
        Me.Label36.Text = "法人番号"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(326, 349)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 24)
        Me.Label23.TabIndex = 204
        Me.Label23.Text = "年度"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(374, 349)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 24)
        Me.Label24.TabIndex = 205
        Me.Label24.Text = "申出番号"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(876, 349)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 24)
        Me.Label25.TabIndex = 208
        Me.Label25.Text = "申出番号"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(828, 349)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 24)
        Me.Label26.TabIndex = 207
        Me.Label26.Text = "年度"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(517, 349)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(311, 24)
        Me.Label27.TabIndex = 206
        Me.Label27.Text = "法人番号"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComputerProcessingH30Control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PNL_RECORD)
        Me.Controls.Add(Me.PNL_PROCESSNO)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.UKENO_19)
        Me.Controls.Add(Me.UKENO_18)
        Me.Controls.Add(Me.UKENO_17)
        Me.Controls.Add(Me.UKENO_16)
        Me.Controls.Add(Me.UKENO_15)
        Me.Controls.Add(Me.UKENO_14)
        Me.Controls.Add(Me.UKENO_13)
        Me.Controls.Add(Me.UKENO_12)
        Me.Controls.Add(Me.UKENO_11)
        Me.Controls.Add(Me.UKENO_10)
        Me.Controls.Add(Me.UKENO_9)
        Me.Controls.Add(Me.UKENO_8)
        Me.Controls.Add(Me.UKENO_7)
        Me.Controls.Add(Me.UKENO_6)
        Me.Controls.Add(Me.UKENO_5)
        Me.Controls.Add(Me.UKENO_4)
        Me.Controls.Add(Me.UKENO_3)
        Me.Controls.Add(Me.UKENO_2)
        Me.Controls.Add(Me.UKENO_1)
        Me.Controls.Add(Me.ZEN_UKENO_19)
        Me.Controls.Add(Me.ZEN_UKENO_18)
        Me.Controls.Add(Me.ZEN_UKENO_17)
        Me.Controls.Add(Me.ZEN_UKENO_16)
        Me.Controls.Add(Me.ZEN_UKENO_15)
        Me.Controls.Add(Me.ZEN_UKENO_14)
        Me.Controls.Add(Me.ZEN_UKENO_13)
        Me.Controls.Add(Me.ZEN_UKENO_12)
        Me.Controls.Add(Me.ZEN_UKENO_11)
        Me.Controls.Add(Me.ZEN_UKENO_10)
        Me.Controls.Add(Me.ZEN_UKENO_9)
        Me.Controls.Add(Me.ZEN_UKENO_8)
        Me.Controls.Add(Me.ZEN_UKENO_7)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_T)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_T)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_7)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_6)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_5)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_DOD)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_4)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_3)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_2)
        Me.Controls.Add(Me.ZEN_KANKYO_JISSEKI_1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_7)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_6)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_5)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_DOD)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_4)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_3)
        Me.Controls.Add(Me.ZEN_KANKYO_KAKUNIN_2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ZEN_KAKUNIN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.YOTOCODE6_3)
        Me.Controls.Add(Me.YOTOCODE6_2)
        Me.Controls.Add(Me.YOTOCODE6_1)
        Me.Controls.Add(Me.YOTOCODE5_3)
        Me.Controls.Add(Me.YOTOCODE5_2)
        Me.Controls.Add(Me.YOTOCODE5_1)
        Me.Controls.Add(Me.YOTOCODE4_3)
        Me.Controls.Add(Me.YOTOCODE4_2)
        Me.Controls.Add(Me.YOTOCODE4_1)
        Me.Controls.Add(Me.YOTOCODE3_3)
        Me.Controls.Add(Me.YOTOCODE3_2)
        Me.Controls.Add(Me.YOTOCODE3_1)
        Me.Controls.Add(Me.YOTOCODE2_3)
        Me.Controls.Add(Me.YOTOCODE2_2)
        Me.Controls.Add(Me.YOTOCODE2_1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ZEN_JISSEKI_T)
        Me.Controls.Add(Me.ZEN_KAKUNIN_T)
        Me.Controls.Add(Me.MOSRYO_T)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ZEN_UKENO_6)
        Me.Controls.Add(Me.ZEN_UKENO_5)
        Me.Controls.Add(Me.ZEN_UKENO_4)
        Me.Controls.Add(Me.ZEN_UKENO_3)
        Me.Controls.Add(Me.ZEN_UKENO_2)
        Me.Controls.Add(Me.ZEN_UKENO_1)
        Me.Controls.Add(Me.YOTOCODE1_3)
        Me.Controls.Add(Me.YOTOCODE1_2)
        Me.Controls.Add(Me.YOTOCODE1_1)
        Me.Controls.Add(Me.ZEN_JISSEKI_7)
        Me.Controls.Add(Me.ZEN_KAKUNIN_7)
        Me.Controls.Add(Me.MOSRYO_7)
        Me.Controls.Add(Me.ZEN_JISSEKI_6)
        Me.Controls.Add(Me.ZEN_KAKUNIN_6)
        Me.Controls.Add(Me.MOSRYO_6)
        Me.Controls.Add(Me.ZEN_JISSEKI_5)
        Me.Controls.Add(Me.ZEN_KAKUNIN_5)
        Me.Controls.Add(Me.MOSRYO_5)
        Me.Controls.Add(Me.ZEN_JISSEKI_DOD)
        Me.Controls.Add(Me.ZEN_KAKUNIN_DOD)
        Me.Controls.Add(Me.ZEN_JISSEKI_4)
        Me.Controls.Add(Me.MOSRYO_DOD)
        Me.Controls.Add(Me.ZEN_KAKUNIN_4)
        Me.Controls.Add(Me.ZEN_JISSEKI_3)
        Me.Controls.Add(Me.MOSRYO_4)
        Me.Controls.Add(Me.ZEN_KAKUNIN_3)
        Me.Controls.Add(Me.ZEN_JISSEKI_2)
        Me.Controls.Add(Me.MOSRYO_3)
        Me.Controls.Add(Me.ZEN_KAKUNIN_2)
        Me.Controls.Add(Me.ZEN_JISSEKI_1)
        Me.Controls.Add(Me.MOSRYO_2)
        Me.Controls.Add(Me.ZEN_KAKUNIN_1)
        Me.Controls.Add(Me.MOSRYO_1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "ComputerProcessingH30Control"
        Me.Size = New System.Drawing.Size(1027, 398)
        Me.PNL_PROCESSNO.ResumeLayout(False)
        Me.PNL_PROCESSNO.PerformLayout()
        Me.PNL_RECORD.ResumeLayout(False)
        Me.PNL_RECORD.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
