<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferHeaderControl1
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
        Me.Lbl_Version = New System.Windows.Forms.Label()
        Me.Lbl_Window1 = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Window2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Lbl_Version
        '
        Me.Lbl_Version.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Version.Location = New System.Drawing.Point(836, 0)
        Me.Lbl_Version.Name = "Lbl_Version"
        Me.Lbl_Version.Size = New System.Drawing.Size(145, 28)
        Me.Lbl_Version.TabIndex = 6
        Me.Lbl_Version.Text = "申出システムのバージョン"
        Me.Lbl_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Window1
        '
        Me.Lbl_Window1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Window1.Location = New System.Drawing.Point(9, 0)
        Me.Lbl_Window1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Window1.Name = "Lbl_Window1"
        Me.Lbl_Window1.Size = New System.Drawing.Size(146, 28)
        Me.Lbl_Window1.TabIndex = 8
        Me.Lbl_Window1.TabStop = True
        Me.Lbl_Window1.Text = "LinkLabel1"
        Me.Lbl_Window1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Window2
        '
        Me.Lbl_Window2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Window2.Location = New System.Drawing.Point(145, 0)
        Me.Lbl_Window2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Window2.Name = "Lbl_Window2"
        Me.Lbl_Window2.Size = New System.Drawing.Size(250, 28)
        Me.Lbl_Window2.TabIndex = 9
        Me.Lbl_Window2.TabStop = True
        Me.Lbl_Window2.Text = "LinkLabel2"
        Me.Lbl_Window2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OfferHeaderControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Window2)
        Me.Controls.Add(Me.Lbl_Window1)
        Me.Controls.Add(Me.Lbl_Version)
        Me.Name = "OfferHeaderControl1"
        Me.Size = New System.Drawing.Size(984, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Version As System.Windows.Forms.Label
    Friend WithEvents Lbl_Window1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Window2 As System.Windows.Forms.LinkLabel

End Class
