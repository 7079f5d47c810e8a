<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvonoBaseMiddleForm
    Inherits Common.ZalvonoBaseForm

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
        Me.FormFooter = New Common.ZalvonoAutoSizeFooterControl()
        Me.FormHeader = New Common.ZalvonoAutoSizeHeaderControl()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FormFooter
        '
        Me.FormFooter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormFooter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FormFooter.Location = New System.Drawing.Point(1, 548)
        Me.FormFooter.Margin = New System.Windows.Forms.Padding(2)
        Me.FormFooter.Name = "FormFooter"
        Me.FormFooter.Size = New System.Drawing.Size(1008, 65)
        Me.FormFooter.TabIndex = 999
        Me.FormFooter.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormHeader.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FormHeader.IsMiddle = True
        Me.FormHeader.Location = New System.Drawing.Point(1, 23)
        Me.FormHeader.Margin = New System.Windows.Forms.Padding(2)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(960, 33)
        Me.FormHeader.TabIndex = 998
        Me.FormHeader.TabStop = False
        '
        'lblFormTitle
        '
        Me.lblFormTitle.AutoSize = True
        Me.lblFormTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.0!)
        Me.lblFormTitle.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFormTitle.Location = New System.Drawing.Point(26, 60)
        Me.lblFormTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(146, 27)
        Me.lblFormTitle.TabIndex = 997
        Me.lblFormTitle.Text = "画面タイトル"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZalvonoBaseMiddleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = Me.DefaultSize
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.FormFooter)
        Me.Controls.Add(Me.FormHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 650)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 650)
        Me.Name = "ZalvonoBaseMiddleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZalvonoBaseFormMiddle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As Common.ZalvonoAutoSizeHeaderControl
    Friend WithEvents FormFooter As Common.ZalvonoAutoSizeFooterControl
    Protected WithEvents lblFormTitle As System.Windows.Forms.Label
End Class
