' Locks or unlocks groups of text boxes on this user control, so callers switch whole sections
' between editable and read-only with one call. SetEnableGroup maps a SETTING_GROUP value to a
' fixed list of text boxes and hands each one to SetEnableItem. Composite groups call
' SetEnableGroup again with narrower groups, so control flows down a shallow tree before any box
' changes. SetEnableItem sets a box's read-only state, tab order and background color together,
' using the EnableColor and DisableColor members, so those three always agree.
Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Passing True makes every box in the group editable and False makes them read-only. Groups
    ''' can overlap through recursion, so a later call wins for any box it touches.
    ''' </summary>
    Public Sub SetEnableGroup(ByVal groupName As SETTING_GROUP, _
                              ByVal value As Boolean)
        Select Case groupName
            Case SETTING_GROUP.COMP_PROCESSNO
                SetEnableItem(PROCESSNO_1, value)
                SetEnableItem(PROCESSNO_2, value)
                SetEnableItem(PROCESSNO_3, value)
                SetEnableItem(PROCESSNO_4, value)
                SetEnableItem(PROCESSNO_5, value)
                SetEnableItem(PROCESSNO_6, value)
                SetEnableItem(PROCESSNO_7, value)

            Case SETTING_GROUP.COMP_RECORD
                SetEnableItem(POLYMER, value)
                SetEnableItem(PRINCIPAL, value)
                SetEnableItem(MATERIAL, value)

            ' This group owns no boxes directly and only fans out to the six numbered subgroups,
            ' so it covers 6 × 3 = 18 boxes. A box added to a YOTOCODE subgroup is picked up here
            ' without changes.
            Case SETTING_GROUP.COMP_YOTOCODE
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE1, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE2, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE3, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE4, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE5, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE6, value)

            Case SETTING_GROUP.COMP_YOTOCODE1
                SetEnableItem(YOTOCODE1_1, value)
                SetEnableItem(YOTOCODE1_2, value)
                SetEnableItem(YOTOCODE1_3, value)

            Case SETTING_GROUP.COMP_YOTOCODE2
                SetEnableItem(YOTOCODE2_1, value)
                SetEnableItem(YOTOCODE2_2, value)
                SetEnableItem(YOTOCODE2_3, value)

            Case SETTING_GROUP.COMP_YOTOCODE3
                SetEnableItem(YOTOCODE3_1, value)
                SetEnableItem(YOTOCODE3_2, value)
                SetEnableItem(YOTOCODE3_3, value)

            Case SETTING_GROUP.COMP_YOTOCODE4
                SetEnableItem(YOTOCODE4_1, value)
                SetEnableItem(YOTOCODE4_2, value)
                SetEnableItem(YOTOCODE4_3, value)

            Case SETTING_GROUP.COMP_YOTOCODE5
                SetEnableItem(YOTOCODE5_1, value)
                SetEnableItem(YOTOCODE5_2, value)
                SetEnableItem(YOTOCODE5_3, value)

            Case SETTING_GROUP.COMP_YOTOCODE6
                SetEnableItem(YOTOCODE6_1, value)
                SetEnableItem(YOTOCODE6_2, value)
                SetEnableItem(YOTOCODE6_3, value)

            ' This group covers the _T box plus boxes 1 to 7. The ZEN_KAKUNIN, ZEN_JISSEKI and
            ' ZEN_KANKYO groups below use the same eight-box shape.
            Case SETTING_GROUP.COMP_MOSRYO
                SetEnableItem(MOSRYO_T, value)
                SetEnableItem(MOSRYO_1, value)
                SetEnableItem(MOSRYO_2, value)
                SetEnableItem(MOSRYO_3, value)
                SetEnableItem(MOSRYO_4, value)
                SetEnableItem(MOSRYO_5, value)
                SetEnableItem(MOSRYO_6, value)
                SetEnableItem(MOSRYO_7, value)

            ' This group covers only the single ZEN_KAKUNIN box. It is separate from the
            ' COMP_ZEN_KAKUNIN group below, which covers ZEN_KAKUNIN_T and _1 to _7 but not this
            ' box.
            Case SETTING_GROUP.COMP_ZEN_BUSSITSU
                SetEnableItem(ZEN_KAKUNIN, value)

            Case SETTING_GROUP.COMP_ZEN_KAKUNIN
                SetEnableItem(ZEN_KAKUNIN_T, value)
                SetEnableItem(ZEN_KAKUNIN_1, value)
                SetEnableItem(ZEN_KAKUNIN_2, value)
                SetEnableItem(ZEN_KAKUNIN_3, value)
                SetEnableItem(ZEN_KAKUNIN_4, value)
                SetEnableItem(ZEN_KAKUNIN_5, value)
                SetEnableItem(ZEN_KAKUNIN_6, value)
                SetEnableItem(ZEN_KAKUNIN_7, value)

            Case SETTING_GROUP.COMP_ZEN_JISSEKI
                SetEnableItem(ZEN_JISSEKI_T, value)
                SetEnableItem(ZEN_JISSEKI_1, value)
                SetEnableItem(ZEN_JISSEKI_2, value)
                SetEnableItem(ZEN_JISSEKI_3, value)
                SetEnableItem(ZEN_JISSEKI_4, value)
                SetEnableItem(ZEN_JISSEKI_5, value)
                SetEnableItem(ZEN_JISSEKI_6, value)
                SetEnableItem(ZEN_JISSEKI_7, value)

            Case SETTING_GROUP.COMP_ZEN_KANKYO_KAKUNIN
                SetEnableItem(ZEN_KANKYO_KAKUNIN_T, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_1, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_2, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_3, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_4, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_5, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_6, value)
                SetEnableItem(ZEN_KANKYO_KAKUNIN_7, value)

            Case SETTING_GROUP.COMP_ZEN_KANKYO_JISSEKI
                SetEnableItem(ZEN_KANKYO_JISSEKI_T, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_1, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_2, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_3, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_4, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_5, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_6, value)
                SetEnableItem(ZEN_KANKYO_JISSEKI_7, value)

            ' This group and COMP_UKENO each cover 19 numbered boxes. To change a count, edit the
            ' list of calls, because no loop or array drives them.
            Case SETTING_GROUP.COMP_ZEN_UKENO
                SetEnableItem(ZEN_UKENO_1, value)
                SetEnableItem(ZEN_UKENO_2, value)
                SetEnableItem(ZEN_UKENO_3, value)
                SetEnableItem(ZEN_UKENO_4, value)
                SetEnableItem(ZEN_UKENO_5, value)
                SetEnableItem(ZEN_UKENO_6, value)
                SetEnableItem(ZEN_UKENO_7, value)
                SetEnableItem(ZEN_UKENO_8, value)
                SetEnableItem(ZEN_UKENO_9, value)
                SetEnableItem(ZEN_UKENO_10, value)
                SetEnableItem(ZEN_UKENO_11, value)
                SetEnableItem(ZEN_UKENO_12, value)
                SetEnableItem(ZEN_UKENO_13, value)
                SetEnableItem(ZEN_UKENO_14, value)
                SetEnableItem(ZEN_UKENO_15, value)
                SetEnableItem(ZEN_UKENO_16, value)
                SetEnableItem(ZEN_UKENO_17, value)
                SetEnableItem(ZEN_UKENO_18, value)
                SetEnableItem(ZEN_UKENO_19, value)

            Case SETTING_GROUP.COMP_UKENO
                SetEnableItem(UKENO_1, value)
                SetEnableItem(UKENO_2, value)
                SetEnableItem(UKENO_3, value)
                SetEnableItem(UKENO_4, value)
                SetEnableItem(UKENO_5, value)
                SetEnableItem(UKENO_6, value)
                SetEnableItem(UKENO_7, value)
                SetEnableItem(UKENO_8, value)
                SetEnableItem(UKENO_9, value)
                SetEnableItem(UKENO_10, value)
                SetEnableItem(UKENO_11, value)
                SetEnableItem(UKENO_12, value)
                SetEnableItem(UKENO_13, value)
                SetEnableItem(UKENO_14, value)
                SetEnableItem(UKENO_15, value)
                SetEnableItem(UKENO_16, value)
                SetEnableItem(UKENO_17, value)
                SetEnableItem(UKENO_18, value)
                SetEnableItem(UKENO_19, value)

            ' COMP_ALL reaches every box in the groups above. For example,
            ' SetEnableGroup(COMP_ALL, False) goes through COMP_YOTOCODE into its six subgroups
            ' and makes 7+3+18+8+1+8+8+8+8+19+19 = 107 SetEnableItem calls. No case calls COMP_ALL
            ' or calls back up to its parent, so the recursion stays two or three levels deep and
            ' always ends.
            Case SETTING_GROUP.COMP_ALL
                SetEnableGroup(SETTING_GROUP.COMP_PROCESSNO, value)
                SetEnableGroup(SETTING_GROUP.COMP_RECORD, value)
                SetEnableGroup(SETTING_GROUP.COMP_YOTOCODE, value)
                SetEnableGroup(SETTING_GROUP.COMP_MOSRYO, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_BUSSITSU, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_KAKUNIN, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_JISSEKI, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_KANKYO_KAKUNIN, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_KANKYO_JISSEKI, value)
                SetEnableGroup(SETTING_GROUP.COMP_ZEN_UKENO, value)
                SetEnableGroup(SETTING_GROUP.COMP_UKENO, value)

            ' Any group without a case, including one added to SETTING_GROUP later, is ignored
            ' with no error. A new group therefore needs its own case before it has any effect.
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' All three properties change together so that a box's look matches whether it can be edited.
    ''' A disabled box stays enabled as a control, so its text is still visible but cannot be typed
    ''' over.
    ''' </summary>
    Public Sub SetEnableItem(ByRef ctrl As TextBox, ByVal value As Boolean)
        ctrl.ReadOnly = (Not value)
        ' This removes locked boxes from the tab order, so keyboard navigation moves only between
        ' editable fields.
        ctrl.TabStop = value
        ' The color is set after ReadOnly, so the explicit EnableColor or DisableColor is what
        ' shows, not the default read-only background of a WinForms TextBox.
        If value Then
            ctrl.BackColor = EnableColor
        Else
            ctrl.BackColor = DisableColor
        End If
    End Sub

End Class
