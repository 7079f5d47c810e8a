<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvonoHeaderControl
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
        Me.Lbl_Window1 = New System.Windows.Forms.Label()
        Me.Lbl_Window2 = New System.Windows.Forms.Label()
        Me.Lbl_Window3 = New System.Windows.Forms.Label()
        Me.Lbl_Window4 = New System.Windows.Forms.Label()
        Me.Lbl_Window5 = New System.Windows.Forms.Label()
        Me.Lbl_Window6 = New System.Windows.Forms.Label()
        Me.Lbl_Window7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_Window1
        '
        Me.Lbl_Window1.Location = New System.Drawing.Point(3, 0)
        Me.Lbl_Window1.Name = "Lbl_Window1"
        Me.Lbl_Window1.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window1.TabIndex = 1
        Me.Lbl_Window1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window2
        '
        Me.Lbl_Window2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Window2.Location = New System.Drawing.Point(89, 0)
        Me.Lbl_Window2.Name = "Lbl_Window2"
        Me.Lbl_Window2.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window2.TabIndex = 2
        Me.Lbl_Window2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window3
        '
        Me.Lbl_Window3.Location = New System.Drawing.Point(175, 0)
        Me.Lbl_Window3.Name = "Lbl_Window3"
        Me.Lbl_Window3.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window3.TabIndex = 3
        Me.Lbl_Window3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window4
        '
        Me.Lbl_Window4.Location = New System.Drawing.Point(261, 0)
        Me.Lbl_Window4.Name = "Lbl_Window4"
        Me.Lbl_Window4.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window4.TabIndex = 4
        Me.Lbl_Window4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window5
        '
        Me.Lbl_Window5.Location = New System.Drawing.Point(347, 0)
        Me.Lbl_Window5.Name = "Lbl_Window5"
        Me.Lbl_Window5.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window5.TabIndex = 5
        Me.Lbl_Window5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window6
        '
        Me.Lbl_Window6.Location = New System.Drawing.Point(433, 0)
        Me.Lbl_Window6.Name = "Lbl_Window6"
        Me.Lbl_Window6.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window6.TabIndex = 6
        Me.Lbl_Window6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window7
        '
        Me.Lbl_Window7.Location = New System.Drawing.Point(519, 0)
        Me.Lbl_Window7.Name = "Lbl_Window7"
        Me.Lbl_Window7.Size = New System.Drawing.Size(80, 40)
        Me.Lbl_Window7.TabIndex = 7
        Me.Lbl_Window7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZalvonoHeaderControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Window7)
        Me.Controls.Add(Me.Lbl_Window6)
        Me.Controls.Add(Me.Lbl_Window5)
        Me.Controls.Add(Me.Lbl_Window4)
        Me.Controls.Add(Me.Lbl_Window3)
        Me.Controls.Add(Me.Lbl_Window2)
        Me.Controls.Add(Me.Lbl_Window1)
        Me.Name = "HeaderControl"
        Me.Size = New System.Drawing.Size(617, 48)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Window1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window7 As System.Windows.Forms.Label

End Class
