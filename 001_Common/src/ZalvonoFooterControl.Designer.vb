<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvonoFooterControl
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
        Me.Lbl_Footer = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_Footer
        '
        Me.Lbl_Footer.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Lbl_Footer.Location = New System.Drawing.Point(4, 0)
        Me.Lbl_Footer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Footer.Name = "Lbl_Footer"
        Me.Lbl_Footer.Size = New System.Drawing.Size(819, 50)
        Me.Lbl_Footer.TabIndex = 1
        Me.Lbl_Footer.Text = "あいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえお" & _
    "あいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえおあいうえお"
        Me.Lbl_Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZalvonoFooterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Footer)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ZalvonoFooterControl"
        Me.Size = New System.Drawing.Size(823, 60)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Footer As System.Windows.Forms.Label

End Class
