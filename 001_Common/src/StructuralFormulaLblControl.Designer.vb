<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StructuralFormulaLblControl
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.KOZOCODE_1 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_2 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_3 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_4 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_5 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_6 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_7 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_8 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_9 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_10 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_11 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_12 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_13 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_14 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_15 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_16 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_17 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_18 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_19 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_20 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_21 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_22 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_23 = New System.Windows.Forms.TextBox()
        Me.KOZOCODE_24 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'KOZOCODE_1
        '
        Me.KOZOCODE_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_1.Location = New System.Drawing.Point(0, 0)
        Me.KOZOCODE_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_1.Multiline = True
        Me.KOZOCODE_1.Name = "KOZOCODE_1"
        Me.KOZOCODE_1.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_1.TabIndex = 0
        Me.KOZOCODE_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_2
        '
        Me.KOZOCODE_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_2.Location = New System.Drawing.Point(24, 0)
        Me.KOZOCODE_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_2.Multiline = True
        Me.KOZOCODE_2.Name = "KOZOCODE_2"
        Me.KOZOCODE_2.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_2.TabIndex = 1
        Me.KOZOCODE_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_3
        '
        Me.KOZOCODE_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_3.Location = New System.Drawing.Point(48, 0)
        Me.KOZOCODE_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_3.Multiline = True
        Me.KOZOCODE_3.Name = "KOZOCODE_3"
        Me.KOZOCODE_3.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_3.TabIndex = 2
        Me.KOZOCODE_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_4
        '
        Me.KOZOCODE_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_4.Location = New System.Drawing.Point(72, 0)
        Me.KOZOCODE_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_4.Multiline = True
        Me.KOZOCODE_4.Name = "KOZOCODE_4"
        Me.KOZOCODE_4.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_4.TabIndex = 3
        Me.KOZOCODE_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_5
        '
        Me.KOZOCODE_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_5.Location = New System.Drawing.Point(96, 0)
        Me.KOZOCODE_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_5.Multiline = True
        Me.KOZOCODE_5.Name = "KOZOCODE_5"
        Me.KOZOCODE_5.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_5.TabIndex = 4
        Me.KOZOCODE_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_6
        '
        Me.KOZOCODE_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_6.Location = New System.Drawing.Point(120, 0)
        Me.KOZOCODE_6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_6.Multiline = True
        Me.KOZOCODE_6.Name = "KOZOCODE_6"
        Me.KOZOCODE_6.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_6.TabIndex = 5
        Me.KOZOCODE_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_7
        '
        Me.KOZOCODE_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_7.Location = New System.Drawing.Point(144, 0)
        Me.KOZOCODE_7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_7.Multiline = True
        Me.KOZOCODE_7.Name = "KOZOCODE_7"
        Me.KOZOCODE_7.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_7.TabIndex = 6
        Me.KOZOCODE_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_8
        '
        Me.KOZOCODE_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_8.Location = New System.Drawing.Point(168, 0)
        Me.KOZOCODE_8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_8.Multiline = True
        Me.KOZOCODE_8.Name = "KOZOCODE_8"
        Me.KOZOCODE_8.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_8.TabIndex = 7
        Me.KOZOCODE_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_9
        '
        Me.KOZOCODE_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_9.Location = New System.Drawing.Point(192, 0)
        Me.KOZOCODE_9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_9.Multiline = True
        Me.KOZOCODE_9.Name = "KOZOCODE_9"
        Me.KOZOCODE_9.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_9.TabIndex = 8
        Me.KOZOCODE_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_10
        '
        Me.KOZOCODE_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_10.Location = New System.Drawing.Point(216, 0)
        Me.KOZOCODE_10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_10.Multiline = True
        Me.KOZOCODE_10.Name = "KOZOCODE_10"
        Me.KOZOCODE_10.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_10.TabIndex = 9
        Me.KOZOCODE_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_11
        '
        Me.KOZOCODE_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_11.Location = New System.Drawing.Point(240, 0)
        Me.KOZOCODE_11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_11.Multiline = True
        Me.KOZOCODE_11.Name = "KOZOCODE_11"
        Me.KOZOCODE_11.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_11.TabIndex = 10
        Me.KOZOCODE_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_12
        '
        Me.KOZOCODE_12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_12.Location = New System.Drawing.Point(264, 0)
        Me.KOZOCODE_12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_12.Multiline = True
        Me.KOZOCODE_12.Name = "KOZOCODE_12"
        Me.KOZOCODE_12.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_12.TabIndex = 11
        Me.KOZOCODE_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_13
        '
        Me.KOZOCODE_13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_13.Location = New System.Drawing.Point(288, 0)
        Me.KOZOCODE_13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_13.Multiline = True
        Me.KOZOCODE_13.Name = "KOZOCODE_13"
        Me.KOZOCODE_13.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_13.TabIndex = 12
        Me.KOZOCODE_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_14
        '
        Me.KOZOCODE_14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_14.Location = New System.Drawing.Point(312, 0)
        Me.KOZOCODE_14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_14.Multiline = True
        Me.KOZOCODE_14.Name = "KOZOCODE_14"
        Me.KOZOCODE_14.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_14.TabIndex = 13
        Me.KOZOCODE_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_15
        '
        Me.KOZOCODE_15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_15.Location = New System.Drawing.Point(336, 0)
        Me.KOZOCODE_15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_15.Multiline = True
        Me.KOZOCODE_15.Name = "KOZOCODE_15"
        Me.KOZOCODE_15.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_15.TabIndex = 14
        Me.KOZOCODE_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_16
        '
        Me.KOZOCODE_16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_16.Location = New System.Drawing.Point(360, 0)
        Me.KOZOCODE_16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_16.Multiline = True
        Me.KOZOCODE_16.Name = "KOZOCODE_16"
        Me.KOZOCODE_16.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_16.TabIndex = 15
        Me.KOZOCODE_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_17
        '
        Me.KOZOCODE_17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_17.Location = New System.Drawing.Point(384, 0)
        Me.KOZOCODE_17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_17.Multiline = True
        Me.KOZOCODE_17.Name = "KOZOCODE_17"
        Me.KOZOCODE_17.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_17.TabIndex = 16
        Me.KOZOCODE_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_18
        '
        Me.KOZOCODE_18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_18.Location = New System.Drawing.Point(408, 0)
        Me.KOZOCODE_18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_18.Multiline = True
        Me.KOZOCODE_18.Name = "KOZOCODE_18"
        Me.KOZOCODE_18.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_18.TabIndex = 17
        Me.KOZOCODE_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_19
        '
        Me.KOZOCODE_19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_19.Location = New System.Drawing.Point(432, 0)
        Me.KOZOCODE_19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_19.Multiline = True
        Me.KOZOCODE_19.Name = "KOZOCODE_19"
        Me.KOZOCODE_19.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_19.TabIndex = 18
        Me.KOZOCODE_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_20
        '
        Me.KOZOCODE_20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_20.Location = New System.Drawing.Point(456, 0)
        Me.KOZOCODE_20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_20.Multiline = True
        Me.KOZOCODE_20.Name = "KOZOCODE_20"
        Me.KOZOCODE_20.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_20.TabIndex = 19
        Me.KOZOCODE_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_21
        '
        Me.KOZOCODE_21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_21.Location = New System.Drawing.Point(480, 0)
        Me.KOZOCODE_21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_21.Multiline = True
        Me.KOZOCODE_21.Name = "KOZOCODE_21"
        Me.KOZOCODE_21.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_21.TabIndex = 20
        Me.KOZOCODE_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_22
        '
        Me.KOZOCODE_22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_22.Location = New System.Drawing.Point(504, 0)
        Me.KOZOCODE_22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_22.Multiline = True
        Me.KOZOCODE_22.Name = "KOZOCODE_22"
        Me.KOZOCODE_22.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_22.TabIndex = 21
        Me.KOZOCODE_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_23
        '
        Me.KOZOCODE_23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_23.Location = New System.Drawing.Point(528, 0)
        Me.KOZOCODE_23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_23.Multiline = True
        Me.KOZOCODE_23.Name = "KOZOCODE_23"
        Me.KOZOCODE_23.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_23.TabIndex = 22
        Me.KOZOCODE_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KOZOCODE_24
        '
        Me.KOZOCODE_24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KOZOCODE_24.Location = New System.Drawing.Point(552, 0)
        Me.KOZOCODE_24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KOZOCODE_24.Multiline = True
        Me.KOZOCODE_24.Name = "KOZOCODE_24"
        Me.KOZOCODE_24.Size = New System.Drawing.Size(24, 36)
        Me.KOZOCODE_24.TabIndex = 23
        Me.KOZOCODE_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StructuralFormulaLblControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KOZOCODE_24)
        Me.Controls.Add(Me.KOZOCODE_23)
        Me.Controls.Add(Me.KOZOCODE_22)
        Me.Controls.Add(Me.KOZOCODE_21)
        Me.Controls.Add(Me.KOZOCODE_20)
        Me.Controls.Add(Me.KOZOCODE_19)
        Me.Controls.Add(Me.KOZOCODE_18)
        Me.Controls.Add(Me.KOZOCODE_17)
        Me.Controls.Add(Me.KOZOCODE_16)
        Me.Controls.Add(Me.KOZOCODE_15)
        Me.Controls.Add(Me.KOZOCODE_14)
        Me.Controls.Add(Me.KOZOCODE_13)
        Me.Controls.Add(Me.KOZOCODE_12)
        Me.Controls.Add(Me.KOZOCODE_11)
        Me.Controls.Add(Me.KOZOCODE_10)
        Me.Controls.Add(Me.KOZOCODE_9)
        Me.Controls.Add(Me.KOZOCODE_8)
        Me.Controls.Add(Me.KOZOCODE_7)
        Me.Controls.Add(Me.KOZOCODE_6)
        Me.Controls.Add(Me.KOZOCODE_5)
        Me.Controls.Add(Me.KOZOCODE_4)
        Me.Controls.Add(Me.KOZOCODE_3)
        Me.Controls.Add(Me.KOZOCODE_2)
        Me.Controls.Add(Me.KOZOCODE_1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "StructuralFormulaLblControl"
        Me.Size = New System.Drawing.Size(577, 48)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KOZOCODE_1 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_2 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_3 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_4 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_5 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_6 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_7 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_8 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_9 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_10 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_11 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_12 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_13 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_14 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_15 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_16 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_17 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_18 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_19 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_20 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_21 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_22 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_23 As System.Windows.Forms.TextBox
    Friend WithEvents KOZOCODE_24 As System.Windows.Forms.TextBox

End Class
