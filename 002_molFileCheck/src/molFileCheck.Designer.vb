<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class molFileCheck
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FILE_PATH = New System.Windows.Forms.TextBox()
        Me.FOLDER_PATH = New System.Windows.Forms.TextBox()
        Me.HOJINNO = New System.Windows.Forms.TextBox()
        Me.FILE_REF_BTN = New System.Windows.Forms.Button()
        Me.FOLDER_REF_BTN = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CHECK_BTN = New System.Windows.Forms.Button()
        Me.LOG = New System.Windows.Forms.RichTextBox()
        Me.ofdMolFile = New System.Windows.Forms.OpenFileDialog()
        Me.fbdOutput = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NENDO = New System.Windows.Forms.TextBox()
        Me.MOSHIDENO = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KOZOUSHIKI_PIC = New System.Windows.Forms.PictureBox()
        Me.PIC_OUTPUT_BTN = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UKENO_LBL = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KOZOUSHIKI_PIC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "molファイル"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "出力先フォルダ"
        '
        'FILE_PATH
        '
        Me.FILE_PATH.AllowDrop = True
        Me.FILE_PATH.Location = New System.Drawing.Point(94, 6)
        Me.FILE_PATH.Name = "FILE_PATH"
        Me.FILE_PATH.Size = New System.Drawing.Size(319, 19)
        Me.FILE_PATH.TabIndex = 0
        '
        'FOLDER_PATH
        '
        Me.FOLDER_PATH.Location = New System.Drawing.Point(94, 31)
        Me.FOLDER_PATH.Name = "FOLDER_PATH"
        Me.FOLDER_PATH.Size = New System.Drawing.Size(319, 19)
        Me.FOLDER_PATH.TabIndex = 2
        '
        'HOJINNO
        '
        Me.HOJINNO.Location = New System.Drawing.Point(126, 22)
        Me.HOJINNO.MaxLength = 13
        Me.HOJINNO.Name = "HOJINNO"
        Me.HOJINNO.Size = New System.Drawing.Size(137, 19)
        Me.HOJINNO.TabIndex = 4
        '
        'FILE_REF_BTN
        '
        Me.FILE_REF_BTN.Location = New System.Drawing.Point(419, 4)
        Me.FILE_REF_BTN.Name = "FILE_REF_BTN"
        Me.FILE_REF_BTN.Size = New System.Drawing.Size(53, 23)
        Me.FILE_REF_BTN.TabIndex = 1
        Me.FILE_REF_BTN.Text = "参照"
        Me.FILE_REF_BTN.UseVisualStyleBackColor = True
        '
        'FOLDER_REF_BTN
        '
        Me.FOLDER_REF_BTN.Location = New System.Drawing.Point(419, 29)
        Me.FOLDER_REF_BTN.Name = "FOLDER_REF_BTN"
        Me.FOLDER_REF_BTN.Size = New System.Drawing.Size(53, 23)
        Me.FOLDER_REF_BTN.TabIndex = 3
        Me.FOLDER_REF_BTN.Text = "参照"
        Me.FOLDER_REF_BTN.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "処理結果"
        '
        'CHECK_BTN
        '
        Me.CHECK_BTN.Location = New System.Drawing.Point(397, 159)
        Me.CHECK_BTN.Name = "CHECK_BTN"
        Me.CHECK_BTN.Size = New System.Drawing.Size(75, 23)
        Me.CHECK_BTN.TabIndex = 7
        Me.CHECK_BTN.Text = "チェック"
        Me.CHECK_BTN.UseVisualStyleBackColor = True
        '
        'LOG
        '
        Me.LOG.Location = New System.Drawing.Point(14, 185)
        Me.LOG.Name = "LOG"
        Me.LOG.ReadOnly = True
        Me.LOG.Size = New System.Drawing.Size(460, 201)
        Me.LOG.TabIndex = 10
        Me.LOG.TabStop = False
        Me.LOG.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "法人番号（13桁）"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "年度（2桁）"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "申出番号（4桁）"
        '
        'NENDO
        '
        Me.NENDO.Location = New System.Drawing.Point(126, 47)
        Me.NENDO.MaxLength = 2
        Me.NENDO.Name = "NENDO"
        Me.NENDO.Size = New System.Drawing.Size(42, 19)
        Me.NENDO.TabIndex = 5
        '
        'MOSHIDENO
        '
        Me.MOSHIDENO.Location = New System.Drawing.Point(126, 72)
        Me.MOSHIDENO.MaxLength = 4
        Me.MOSHIDENO.Name = "MOSHIDENO"
        Me.MOSHIDENO.Size = New System.Drawing.Size(82, 19)
        Me.MOSHIDENO.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.MOSHIDENO)
        Me.GroupBox1.Controls.Add(Me.HOJINNO)
        Me.GroupBox1.Controls.Add(Me.NENDO)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 100)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "受付番号"
        '
        'KOZOUSHIKI_PIC
        '
        Me.KOZOUSHIKI_PIC.Location = New System.Drawing.Point(14, 421)
        Me.KOZOUSHIKI_PIC.Name = "KOZOUSHIKI_PIC"
        Me.KOZOUSHIKI_PIC.Size = New System.Drawing.Size(458, 329)
        Me.KOZOUSHIKI_PIC.TabIndex = 11
        Me.KOZOUSHIKI_PIC.TabStop = False
        '
        'PIC_OUTPUT_BTN
        '
        Me.PIC_OUTPUT_BTN.Location = New System.Drawing.Point(397, 392)
        Me.PIC_OUTPUT_BTN.Name = "PIC_OUTPUT_BTN"
        Me.PIC_OUTPUT_BTN.Size = New System.Drawing.Size(75, 23)
        Me.PIC_OUTPUT_BTN.TabIndex = 8
        Me.PIC_OUTPUT_BTN.Text = "構造式出力"
        Me.PIC_OUTPUT_BTN.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 403)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "構造式"
        '
        'UKENO_LBL
        '
        Me.UKENO_LBL.AutoSize = True
        Me.UKENO_LBL.Location = New System.Drawing.Point(80, 403)
        Me.UKENO_LBL.Name = "UKENO_LBL"
        Me.UKENO_LBL.Size = New System.Drawing.Size(55, 12)
        Me.UKENO_LBL.TabIndex = 14
        Me.UKENO_LBL.Text = "ukeno.mol"
        '
        'molFileCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 762)
        Me.Controls.Add(Me.UKENO_LBL)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PIC_OUTPUT_BTN)
        Me.Controls.Add(Me.KOZOUSHIKI_PIC)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LOG)
        Me.Controls.Add(Me.CHECK_BTN)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FOLDER_REF_BTN)
        Me.Controls.Add(Me.FILE_REF_BTN)
        Me.Controls.Add(Me.FOLDER_PATH)
        Me.Controls.Add(Me.FILE_PATH)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(500, 400)
        Me.Name = "molFileCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "molFileCheck"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KOZOUSHIKI_PIC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FILE_PATH As System.Windows.Forms.TextBox
    Friend WithEvents FOLDER_PATH As System.Windows.Forms.TextBox
    Friend WithEvents HOJINNO As System.Windows.Forms.TextBox
    Friend WithEvents FILE_REF_BTN As System.Windows.Forms.Button
    Friend WithEvents FOLDER_REF_BTN As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CHECK_BTN As System.Windows.Forms.Button
    Friend WithEvents LOG As System.Windows.Forms.RichTextBox
    Friend WithEvents ofdMolFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fbdOutput As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NENDO As System.Windows.Forms.TextBox
    Friend WithEvents MOSHIDENO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KOZOUSHIKI_PIC As System.Windows.Forms.PictureBox
    Friend WithEvents PIC_OUTPUT_BTN As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UKENO_LBL As System.Windows.Forms.Label

End Class
