<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferFooterLargeControl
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
        Me.Lbl_Footer.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Lbl_Footer.CausesValidation = False
        Me.Lbl_Footer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_Footer.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Footer.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Footer.Location = New System.Drawing.Point(12, 6)
        Me.Lbl_Footer.Name = "Lbl_Footer"
        Me.Lbl_Footer.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Footer.Size = New System.Drawing.Size(959, 28)
        Me.Lbl_Footer.TabIndex = 1
        Me.Lbl_Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OfferFooterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Footer)
        Me.Name = "OfferFooterControl"
        Me.Size = New System.Drawing.Size(984, 40)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Lbl_Footer As System.Windows.Forms.Label

End Class
