<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvonoBaseLargeForm
    Inherits Common.ZalvonoBaseForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FormFooter = New Common.ZalvonoAutoSizeFooterControl()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.FormHeader = New Common.ZalvonoAutoSizeHeaderControl()
        Me.SuspendLayout()
        '
        'FormFooter
        '
        Me.FormFooter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormFooter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FormFooter.Location = New System.Drawing.Point(0, 664)
        Me.FormFooter.Margin = New System.Windows.Forms.Padding(2)
        Me.FormFooter.Name = "FormFooter"
        Me.FormFooter.Size = New System.Drawing.Size(1349, 65)
        Me.FormFooter.TabIndex = 999
        Me.FormFooter.TabStop = False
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
        'FormHeader
        '
        Me.FormHeader.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormHeader.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FormHeader.IsMiddle = False
        Me.FormHeader.Location = New System.Drawing.Point(172, 82)
        Me.FormHeader.Margin = New System.Windows.Forms.Padding(2)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(1010, 33)
        Me.FormHeader.TabIndex = 998
        Me.FormHeader.TabStop = False
        '
        'ZalvonoBaseLargeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 730)
        Me.ControlBox = False
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.FormFooter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1366, 768)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1366, 768)
        Me.Name = "ZalvonoBaseLargeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZalvonoBaseFormLarge"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormFooter As Common.ZalvonoAutoSizeFooterControl
    Protected WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents FormHeader As Common.ZalvonoAutoSizeHeaderControl
End Class
