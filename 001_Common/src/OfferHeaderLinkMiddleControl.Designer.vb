<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferHeaderLinkMiddleControl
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
        Me.Lbl_Window2 = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Window1 = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_Window2
        '
        Me.Lbl_Window2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Window2.Location = New System.Drawing.Point(138, 0)
        Me.Lbl_Window2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Window2.Name = "Lbl_Window2"
        Me.Lbl_Window2.Size = New System.Drawing.Size(324, 28)
        Me.Lbl_Window2.TabIndex = 12
        Me.Lbl_Window2.TabStop = True
        Me.Lbl_Window2.Text = "LinkLabel2"
        Me.Lbl_Window2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window1
        '
        Me.Lbl_Window1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Window1.Location = New System.Drawing.Point(12, 0)
        Me.Lbl_Window1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Window1.Name = "Lbl_Window1"
        Me.Lbl_Window1.Size = New System.Drawing.Size(146, 28)
        Me.Lbl_Window1.TabIndex = 11
        Me.Lbl_Window1.TabStop = True
        Me.Lbl_Window1.Text = "LinkLabel1"
        Me.Lbl_Window1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Version
        '
        Me.Lbl_Version.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Version.Location = New System.Drawing.Point(640, 0)
        Me.Lbl_Version.Name = "Lbl_Version"
        Me.Lbl_Version.Size = New System.Drawing.Size(141, 28)
        Me.Lbl_Version.TabIndex = 15
        Me.Lbl_Version.Text = "申出システム" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "のバージョン"
        Me.Lbl_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OfferHeaderLinkMiddleControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Version)
        Me.Controls.Add(Me.Lbl_Window2)
        Me.Controls.Add(Me.Lbl_Window1)
        Me.Name = "OfferHeaderLinkMiddleControl"
        Me.Size = New System.Drawing.Size(784, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Window2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Window1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Version As System.Windows.Forms.Label

End Class
