Partial Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_KAKUNIN_3 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_KAKUNIN_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ZEN_KANKYO_JISSEKI_T As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ZEN_KANKYO_JISSEKI_7 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_6 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_5 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_DOD As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_4 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_3 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_2 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_JISSEKI_1 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_KANKYO_KAKUNIN_T As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_7 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_8 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_9 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_10 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_11 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_12 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_13 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_14 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_15 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_16 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_17 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_18 As System.Windows.Forms.TextBox
    Friend WithEvents ZEN_UKENO_19 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_19 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_18 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_17 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_16 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_15 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_14 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_13 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_12 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_11 As System.Windows.Forms.TextBox
    Friend WithEvents UKENO_10 As System.Windows.Forms.TextBox
End Class
