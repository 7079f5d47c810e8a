<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvonoAutoSizeFooterControl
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
        Me.MsgInfo = New System.Windows.Forms.ListBox()
        Me.HLine = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MsgInfo
        '
        Me.MsgInfo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MsgInfo.FormattingEnabled = True
        Me.MsgInfo.ItemHeight = 12
        Me.MsgInfo.Location = New System.Drawing.Point(8, 11)
        Me.MsgInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.MsgInfo.Name = "MsgInfo"
        Me.MsgInfo.Size = New System.Drawing.Size(373, 40)
        Me.MsgInfo.TabIndex = 0
        '
        'HLine
        '
        Me.HLine.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.HLine.Location = New System.Drawing.Point(0, 5)
        Me.HLine.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.HLine.Name = "HLine"
        Me.HLine.Size = New System.Drawing.Size(388, 1)
        Me.HLine.TabIndex = 15
        '
        'ZalvonoAutoSizeFooterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.HLine)
        Me.Controls.Add(Me.MsgInfo)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "ZalvonoAutoSizeFooterControl"
        Me.Size = New System.Drawing.Size(388, 54)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MsgInfo As System.Windows.Forms.ListBox
    Friend WithEvents HLine As System.Windows.Forms.Label

End Class
