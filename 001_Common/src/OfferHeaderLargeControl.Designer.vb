<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfferHeaderLargeControl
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
        Me.Lbl_syoriYM = New System.Windows.Forms.Label()
        Me.Lbl_syoriYMDisp = New System.Windows.Forms.Label()
        Me.Lbl_Offer = New System.Windows.Forms.Label()
        Me.Lbl_OfferDisp = New System.Windows.Forms.Label()
        Me.Lbl_Tanto = New System.Windows.Forms.Label()
        Me.Lbl_TantoDisp = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_syoriYM
        '
        Me.Lbl_syoriYM.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_syoriYM.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_syoriYM.Location = New System.Drawing.Point(3, 0)
        Me.Lbl_syoriYM.Name = "Lbl_syoriYM"
        Me.Lbl_syoriYM.Size = New System.Drawing.Size(74, 28)
        Me.Lbl_syoriYM.TabIndex = 7
        Me.Lbl_syoriYM.Text = "申出年月："
        Me.Lbl_syoriYM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_syoriYMDisp
        '
        Me.Lbl_syoriYMDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_syoriYMDisp.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_syoriYMDisp.Location = New System.Drawing.Point(83, 0)
        Me.Lbl_syoriYMDisp.Name = "Lbl_syoriYMDisp"
        Me.Lbl_syoriYMDisp.Size = New System.Drawing.Size(105, 28)
        Me.Lbl_syoriYMDisp.TabIndex = 8
        Me.Lbl_syoriYMDisp.Text = "YYYY年MM月度"
        Me.Lbl_syoriYMDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Offer
        '
        Me.Lbl_Offer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_Offer.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Offer.Location = New System.Drawing.Point(209, 0)
        Me.Lbl_Offer.Name = "Lbl_Offer"
        Me.Lbl_Offer.Size = New System.Drawing.Size(110, 28)
        Me.Lbl_Offer.TabIndex = 9
        Me.Lbl_Offer.Text = "申出者(事業者)："
        Me.Lbl_Offer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_OfferDisp
        '
        Me.Lbl_OfferDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_OfferDisp.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_OfferDisp.Location = New System.Drawing.Point(325, 0)
        Me.Lbl_OfferDisp.Name = "Lbl_OfferDisp"
        Me.Lbl_OfferDisp.Size = New System.Drawing.Size(321, 28)
        Me.Lbl_OfferDisp.TabIndex = 10
        Me.Lbl_OfferDisp.Text = "88888ＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷ"
        Me.Lbl_OfferDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tanto
        '
        Me.Lbl_Tanto.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_Tanto.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_Tanto.Location = New System.Drawing.Point(661, 0)
        Me.Lbl_Tanto.Name = "Lbl_Tanto"
        Me.Lbl_Tanto.Size = New System.Drawing.Size(67, 28)
        Me.Lbl_Tanto.TabIndex = 11
        Me.Lbl_Tanto.Text = "担当者："
        Me.Lbl_Tanto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_TantoDisp
        '
        Me.Lbl_TantoDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_TantoDisp.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Lbl_TantoDisp.Location = New System.Drawing.Point(734, 0)
        Me.Lbl_TantoDisp.Name = "Lbl_TantoDisp"
        Me.Lbl_TantoDisp.Size = New System.Drawing.Size(247, 28)
        Me.Lbl_TantoDisp.TabIndex = 12
        Me.Lbl_TantoDisp.Text = "8888ＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷ"
        Me.Lbl_TantoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OfferHeaderLargeControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_TantoDisp)
        Me.Controls.Add(Me.Lbl_Tanto)
        Me.Controls.Add(Me.Lbl_OfferDisp)
        Me.Controls.Add(Me.Lbl_Offer)
        Me.Controls.Add(Me.Lbl_syoriYMDisp)
        Me.Controls.Add(Me.Lbl_syoriYM)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "OfferHeaderLargeControl"
        Me.Size = New System.Drawing.Size(984, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_syoriYM As System.Windows.Forms.Label
    Friend WithEvents Lbl_syoriYMDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_Offer As System.Windows.Forms.Label
    Friend WithEvents Lbl_OfferDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tanto As System.Windows.Forms.Label
    Friend WithEvents Lbl_TantoDisp As System.Windows.Forms.Label

End Class
