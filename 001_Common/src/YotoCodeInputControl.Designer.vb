<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YotoCodeInputControl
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.YOTOCODE_3 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE_2 = New System.Windows.Forms.TextBox()
        Me.YOTOCODE_1 = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.YOTOCODE_3)
        Me.Panel3.Controls.Add(Me.YOTOCODE_2)
        Me.Panel3.Controls.Add(Me.YOTOCODE_1)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(77, 40)
        Me.Panel3.TabIndex = 28
        '
        'YOTOCODE_3
        '
        Me.YOTOCODE_3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE_3.Location = New System.Drawing.Point(50, 0)
        Me.YOTOCODE_3.MaxLength = 1
        Me.YOTOCODE_3.Multiline = True
        Me.YOTOCODE_3.Name = "YOTOCODE_3"
        Me.YOTOCODE_3.ShortcutsEnabled = False
        Me.YOTOCODE_3.Size = New System.Drawing.Size(25, 40)
        Me.YOTOCODE_3.TabIndex = 26
        Me.YOTOCODE_3.TabStop = False
        Me.YOTOCODE_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE_2
        '
        Me.YOTOCODE_2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE_2.Location = New System.Drawing.Point(25, 0)
        Me.YOTOCODE_2.MaxLength = 1
        Me.YOTOCODE_2.Multiline = True
        Me.YOTOCODE_2.Name = "YOTOCODE_2"
        Me.YOTOCODE_2.ShortcutsEnabled = False
        Me.YOTOCODE_2.Size = New System.Drawing.Size(25, 40)
        Me.YOTOCODE_2.TabIndex = 25
        Me.YOTOCODE_2.TabStop = False
        Me.YOTOCODE_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOTOCODE_1
        '
        Me.YOTOCODE_1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YOTOCODE_1.Location = New System.Drawing.Point(0, 0)
        Me.YOTOCODE_1.MaxLength = 1
        Me.YOTOCODE_1.Multiline = True
        Me.YOTOCODE_1.Name = "YOTOCODE_1"
        Me.YOTOCODE_1.ShortcutsEnabled = False
        Me.YOTOCODE_1.Size = New System.Drawing.Size(25, 40)
        Me.YOTOCODE_1.TabIndex = 24
        Me.YOTOCODE_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YotoCodeInputControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel3)
        Me.Name = "YotoCodeInputControl"
        Me.Size = New System.Drawing.Size(84, 46)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents YOTOCODE_3 As System.Windows.Forms.TextBox
    Friend WithEvents YOTOCODE_2 As System.Windows.Forms.TextBox
    Friend WithEvents YOTOCODE_1 As System.Windows.Forms.TextBox

End Class
