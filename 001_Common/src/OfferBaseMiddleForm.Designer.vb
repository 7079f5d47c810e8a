<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferBaseMiddleForm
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OfferFooterMiddleControl = New Common.OfferFooterMiddleControl()
        Me.OfferHeaderMiddleControl = New Common.OfferHeaderMiddleControl()
        Me.OfferHeaderLinkMiddleControl = New Common.OfferHeaderLinkMiddleControl()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(0, 37)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(784, 1)
        Me.Label5.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(0, 78)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(784, 1)
        Me.Label1.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(0, 518)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 14
        '
        'OfferFooterMiddleControl
        '
        Me.OfferFooterMiddleControl.Location = New System.Drawing.Point(1, 522)
        Me.OfferFooterMiddleControl.Name = "OfferFooterMiddleControl"
        Me.OfferFooterMiddleControl.Size = New System.Drawing.Size(784, 40)
        Me.OfferFooterMiddleControl.TabIndex = 3
        '
        'OfferHeaderMiddleControl
        '
        Me.OfferHeaderMiddleControl.Location = New System.Drawing.Point(0, 45)
        Me.OfferHeaderMiddleControl.Name = "OfferHeaderMiddleControl"
        Me.OfferHeaderMiddleControl.Size = New System.Drawing.Size(784, 28)
        Me.OfferHeaderMiddleControl.TabIndex = 2
        '
        'OfferHeaderLinkMiddleControl
        '
        Me.OfferHeaderLinkMiddleControl.Location = New System.Drawing.Point(2, 6)
        Me.OfferHeaderLinkMiddleControl.Name = "OfferHeaderLinkMiddleControl"
        Me.OfferHeaderLinkMiddleControl.Size = New System.Drawing.Size(784, 28)
        Me.OfferHeaderLinkMiddleControl.TabIndex = 1
        '
        'OfferBaseMiddleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.OfferFooterMiddleControl)
        Me.Controls.Add(Me.OfferHeaderMiddleControl)
        Me.Controls.Add(Me.OfferHeaderLinkMiddleControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "OfferBaseMiddleForm"
        Me.Text = "OfferBaseMiddleForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OfferHeaderLinkMiddleControl As Common.OfferHeaderLinkMiddleControl
    Friend WithEvents OfferHeaderMiddleControl As Common.OfferHeaderMiddleControl
    Friend WithEvents OfferFooterMiddleControl As Common.OfferFooterMiddleControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
