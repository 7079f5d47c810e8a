<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Nine text boxes, numbered 1 to 9, are declared here; WithEvents lets methods attach to their
    ''' events with Handles clauses, and Friend access lets other code in the same assembly read or
    ''' set their contents.
    ''' </summary>
    Friend WithEvents UKENO_9 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_8 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_7 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_6 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_5 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_4 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_3 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_2 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These six labels are also WithEvents and Friend, and their numbers are not consecutive (36,
    ''' then 23 through 27), so a loop over one numeric name range would not reach all of them.
    ''' </summary>
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label

End Class
