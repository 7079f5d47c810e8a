<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferBaseLargeForm
    Inherits OfferBaseForm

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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OfferHeaderLinkLargeControl = New Common.OfferHeaderControl1()
        Me.OfferFooterLargeControl = New Common.OfferFooterLargeControl()
        Me.OfferHeaderLargeControl = New Common.OfferHeaderLargeControl()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(-1, 666)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(984, 1)
        Me.Label3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(-1, 78)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(984, 1)
        Me.Label4.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(0, 37)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(984, 1)
        Me.Label5.TabIndex = 11
        '
        'OfferHeaderLinkLargeControl
        '
        Me.OfferHeaderLinkLargeControl.Location = New System.Drawing.Point(2, 6)
        Me.OfferHeaderLinkLargeControl.Name = "OfferHeaderLinkLargeControl"
        Me.OfferHeaderLinkLargeControl.Size = New System.Drawing.Size(984, 28)
        Me.OfferHeaderLinkLargeControl.TabIndex = 1
        '
        'OfferFooterLargeControl
        '
        Me.OfferFooterLargeControl.Location = New System.Drawing.Point(-1, 670)
        Me.OfferFooterLargeControl.Name = "OfferFooterLargeControl"
        Me.OfferFooterLargeControl.Size = New System.Drawing.Size(984, 40)
        Me.OfferFooterLargeControl.TabIndex = 3
        '
        'OfferHeaderLargeControl
        '
        Me.OfferHeaderLargeControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OfferHeaderLargeControl.Location = New System.Drawing.Point(0, 45)
        Me.OfferHeaderLargeControl.Name = "OfferHeaderLargeControl"
        Me.OfferHeaderLargeControl.Size = New System.Drawing.Size(984, 28)
        Me.OfferHeaderLargeControl.TabIndex = 2
        '
        'OfferBaseLargeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 712)
        Me.ControlBox = False
        Me.Controls.Add(Me.OfferHeaderLinkLargeControl)
        Me.Controls.Add(Me.OfferFooterLargeControl)
        Me.Controls.Add(Me.OfferHeaderLargeControl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximumSize = New System.Drawing.Size(1000, 750)
        Me.MinimumSize = New System.Drawing.Size(1000, 750)
        Me.Name = "OfferBaseLargeForm"
        Me.Text = "OfferBaseLargeForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OfferHeaderLargeControl As Common.OfferHeaderLargeControl
    Friend WithEvents OfferFooterLargeControl As Common.OfferFooterLargeControl
    Friend WithEvents OfferHeaderLinkLargeControl As Common.OfferHeaderControl1


End Class
