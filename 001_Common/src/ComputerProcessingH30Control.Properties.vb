' Exposes the input boxes and two panels of a Windows Forms user control as properties, so a
' hosting form can fill, read back and lock the control without reaching into its child controls.
' The string properties are thin pass-throughs to each box's Text, and that Text is the only state
' they share. AllReadOnly locks or unlocks every listed box at once, pairing ReadOnly with the
' inverse TabStop. TeiseisanMode swaps which of PNL_PROCESSNO and PNL_RECORD is shown, toggles the
' five _T boxes and records the choice in _teiseisanMode. The two write-only settings touch
' different properties (ReadOnly and TabStop versus Visible), so they can be set in either order
' and neither undoes the other.
Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

#Region "設定または取得するプロパティ"
    ''' <summary>
    ''' Write-only, so callers cannot query the current lock state and must track it themselves if
    ''' they need it. Each ReadOnly block below pairs with a TabStop block further down, so a locked
    ''' box is skipped by the Tab key and an unlocked one becomes reachable again. A new input box
    ''' added to the control has to be added to both halves here, or it will stay editable or keep
    ''' its tab stop. Panels and visibility are not touched.
    ''' </summary>
    Public WriteOnly Property AllReadOnly() As Boolean
        Set(ByVal value As Boolean)
            ' The seven PROCESSNO boxes are locked along with the rest even though TeiseisanMode
            ' may hide their panel. ReadOnly does not depend on visibility, so a later mode switch
            ' shows them already in the state set here.
            PROCESSNO_1.ReadOnly = value
            PROCESSNO_2.ReadOnly = value
            PROCESSNO_3.ReadOnly = value
            PROCESSNO_4.ReadOnly = value
            PROCESSNO_5.ReadOnly = value
            PROCESSNO_6.ReadOnly = value
            PROCESSNO_7.ReadOnly = value

            ' The three single boxes come next, then the eighteen YOTOCODE boxes (six groups of
            ' three), then the nine MOSRYO boxes, including MOSRYO_T, which TeiseisanMode can
            ' hide.
            POLYMER.ReadOnly = value
            PRINCIPAL.ReadOnly = value
            MATERIAL.ReadOnly = value
            YOTOCODE1_1.ReadOnly = value
            YOTOCODE1_2.ReadOnly = value
            YOTOCODE1_3.ReadOnly = value
            YOTOCODE2_1.ReadOnly = value
            YOTOCODE2_2.ReadOnly = value
            YOTOCODE2_3.ReadOnly = value
            YOTOCODE3_1.ReadOnly = value
            YOTOCODE3_2.ReadOnly = value
            YOTOCODE3_3.ReadOnly = value
            YOTOCODE4_1.ReadOnly = value
            YOTOCODE4_2.ReadOnly = value
            YOTOCODE4_3.ReadOnly = value
            YOTOCODE5_1.ReadOnly = value
            YOTOCODE5_2.ReadOnly = value
            YOTOCODE5_3.ReadOnly = value
            YOTOCODE6_1.ReadOnly = value
            YOTOCODE6_2.ReadOnly = value
            YOTOCODE6_3.ReadOnly = value
            MOSRYO_T.ReadOnly = value
            MOSRYO_1.ReadOnly = value
            MOSRYO_2.ReadOnly = value
            MOSRYO_3.ReadOnly = value
            MOSRYO_4.ReadOnly = value
            MOSRYO_DOD.ReadOnly = value
            MOSRYO_5.ReadOnly = value
            MOSRYO_6.ReadOnly = value
            MOSRYO_7.ReadOnly = value

            ' ZEN_KAKUNIN without a suffix is locked alongside its nine suffixed boxes. Unlike
            ' ZEN_KAKUNIN_T, it is never hidden by TeiseisanMode.
            ZEN_KAKUNIN.ReadOnly = value
            ZEN_KAKUNIN_T.ReadOnly = value
            ZEN_KAKUNIN_1.ReadOnly = value
            ZEN_KAKUNIN_2.ReadOnly = value
            ZEN_KAKUNIN_3.ReadOnly = value
            ZEN_KAKUNIN_4.ReadOnly = value
            ZEN_KAKUNIN_DOD.ReadOnly = value
            ZEN_KAKUNIN_5.ReadOnly = value
            ZEN_KAKUNIN_6.ReadOnly = value
            ZEN_KAKUNIN_7.ReadOnly = value

            ' The ZEN_JISSEKI, ZEN_KANKYO_KAKUNIN and ZEN_KANKYO_JISSEKI groups use the same
            ' nine-box layout as MOSRYO: a _T box, _1 to _4, _DOD, then _5 to _7.
            ZEN_JISSEKI_T.ReadOnly = value
            ZEN_JISSEKI_1.ReadOnly = value
            ZEN_JISSEKI_2.ReadOnly = value
            ZEN_JISSEKI_3.ReadOnly = value
            ZEN_JISSEKI_4.ReadOnly = value
            ZEN_JISSEKI_DOD.ReadOnly = value
            ZEN_JISSEKI_5.ReadOnly = value
            ZEN_JISSEKI_6.ReadOnly = value
            ZEN_JISSEKI_7.ReadOnly = value

            ZEN_KANKYO_KAKUNIN_T.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_1.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_2.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_3.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_4.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_DOD.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_5.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_6.ReadOnly = value
            ZEN_KANKYO_KAKUNIN_7.ReadOnly = value

            ZEN_KANKYO_JISSEKI_T.ReadOnly = value
            ZEN_KANKYO_JISSEKI_1.ReadOnly = value
            ZEN_KANKYO_JISSEKI_2.ReadOnly = value
            ZEN_KANKYO_JISSEKI_3.ReadOnly = value
            ZEN_KANKYO_JISSEKI_4.ReadOnly = value
            ZEN_KANKYO_JISSEKI_DOD.ReadOnly = value
            ZEN_KANKYO_JISSEKI_5.ReadOnly = value
            ZEN_KANKYO_JISSEKI_6.ReadOnly = value
            ZEN_KANKYO_JISSEKI_7.ReadOnly = value

            ' There are 19 ZEN_UKENO and 19 UKENO boxes.
            ZEN_UKENO_1.ReadOnly = value
            ZEN_UKENO_2.ReadOnly = value
            ZEN_UKENO_3.ReadOnly = value
            ZEN_UKENO_4.ReadOnly = value
            ZEN_UKENO_5.ReadOnly = value
            ZEN_UKENO_6.ReadOnly = value
            ZEN_UKENO_7.ReadOnly = value
            ZEN_UKENO_8.ReadOnly = value
            ZEN_UKENO_9.ReadOnly = value
            ZEN_UKENO_10.ReadOnly = value
            ZEN_UKENO_11.ReadOnly = value
            ZEN_UKENO_12.ReadOnly = value
            ZEN_UKENO_13.ReadOnly = value
            ZEN_UKENO_14.ReadOnly = value
            ZEN_UKENO_15.ReadOnly = value
            ZEN_UKENO_16.ReadOnly = value
            ZEN_UKENO_17.ReadOnly = value
            ZEN_UKENO_18.ReadOnly = value
            ZEN_UKENO_19.ReadOnly = value

            ' The UKENO boxes are locked after the ZEN_UKENO ones. The order of these assignments
            ' has no effect, since each one sets a separate property on a separate control.
            UKENO_1.ReadOnly = value
            UKENO_2.ReadOnly = value
            UKENO_3.ReadOnly = value
            UKENO_4.ReadOnly = value
            UKENO_5.ReadOnly = value
            UKENO_6.ReadOnly = value
            UKENO_7.ReadOnly = value
            UKENO_8.ReadOnly = value
            UKENO_9.ReadOnly = value
            UKENO_10.ReadOnly = value
            UKENO_11.ReadOnly = value
            UKENO_12.ReadOnly = value
            UKENO_13.ReadOnly = value
            UKENO_14.ReadOnly = value
            UKENO_15.ReadOnly = value
            UKENO_16.ReadOnly = value
            UKENO_17.ReadOnly = value
            UKENO_18.ReadOnly = value
            UKENO_19.ReadOnly = value

            ' This second pass covers the same controls in the same order. Worked case:
            ' AllReadOnly = True sets every ReadOnly above to True and every TabStop here to
            ' False. AllReadOnly = False gives ReadOnly False and TabStop True for all of them,
            ' which also replaces any TabStop value set in the designer.
            PROCESSNO_1.TabStop = Not value
            PROCESSNO_2.TabStop = Not value
            PROCESSNO_3.TabStop = Not value
            PROCESSNO_4.TabStop = Not value
            PROCESSNO_5.TabStop = Not value
            PROCESSNO_6.TabStop = Not value
            PROCESSNO_7.TabStop = Not value

            POLYMER.TabStop = Not value
            PRINCIPAL.TabStop = Not value
            MATERIAL.TabStop = Not value
            YOTOCODE1_1.TabStop = Not value
            YOTOCODE1_2.TabStop = Not value
            YOTOCODE1_3.TabStop = Not value
            YOTOCODE2_1.TabStop = Not value
            YOTOCODE2_2.TabStop = Not value
            YOTOCODE2_3.TabStop = Not value
            YOTOCODE3_1.TabStop = Not value
            YOTOCODE3_2.TabStop = Not value
            YOTOCODE3_3.TabStop = Not value
            YOTOCODE4_1.TabStop = Not value
            YOTOCODE4_2.TabStop = Not value
            YOTOCODE4_3.TabStop = Not value
            YOTOCODE5_1.TabStop = Not value
            YOTOCODE5_2.TabStop = Not value
            YOTOCODE5_3.TabStop = Not value
            YOTOCODE6_1.TabStop = Not value
            YOTOCODE6_2.TabStop = Not value
            YOTOCODE6_3.TabStop = Not value
            MOSRYO_T.TabStop = Not value
            MOSRYO_1.TabStop = Not value
            MOSRYO_2.TabStop = Not value
            MOSRYO_3.TabStop = Not value
            MOSRYO_4.TabStop = Not value
            MOSRYO_DOD.TabStop = Not value
            MOSRYO_5.TabStop = Not value
            MOSRYO_6.TabStop = Not value
            MOSRYO_7.TabStop = Not value

            ' ZEN_KAKUNIN gets its tab stop handled here too, so the unsuffixed box behaves like
            ' its suffixed neighbours when locked.
            ZEN_KAKUNIN.TabStop = Not value
            ZEN_KAKUNIN_T.TabStop = Not value
            ZEN_KAKUNIN_1.TabStop = Not value
            ZEN_KAKUNIN_2.TabStop = Not value
            ZEN_KAKUNIN_3.TabStop = Not value
            ZEN_KAKUNIN_4.TabStop = Not value
            ZEN_KAKUNIN_DOD.TabStop = Not value
            ZEN_KAKUNIN_5.TabStop = Not value
            ZEN_KAKUNIN_6.TabStop = Not value
            ZEN_KAKUNIN_7.TabStop = Not value

            ZEN_JISSEKI_T.TabStop = Not value
            ZEN_JISSEKI_1.TabStop = Not value
            ZEN_JISSEKI_2.TabStop = Not value
            ZEN_JISSEKI_3.TabStop = Not value
            ZEN_JISSEKI_4.TabStop = Not value
            ZEN_JISSEKI_DOD.TabStop = Not value
            ZEN_JISSEKI_5.TabStop = Not value
            ZEN_JISSEKI_6.TabStop = Not value
            ZEN_JISSEKI_7.TabStop = Not value

            ZEN_KANKYO_KAKUNIN_T.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_1.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_2.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_3.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_4.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_DOD.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_5.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_6.TabStop = Not value
            ZEN_KANKYO_KAKUNIN_7.TabStop = Not value

            ZEN_KANKYO_JISSEKI_T.TabStop = Not value
            ZEN_KANKYO_JISSEKI_1.TabStop = Not value
            ZEN_KANKYO_JISSEKI_2.TabStop = Not value
            ZEN_KANKYO_JISSEKI_3.TabStop = Not value
            ZEN_KANKYO_JISSEKI_4.TabStop = Not value
            ZEN_KANKYO_JISSEKI_DOD.TabStop = Not value
            ZEN_KANKYO_JISSEKI_5.TabStop = Not value
            ZEN_KANKYO_JISSEKI_6.TabStop = Not value
            ZEN_KANKYO_JISSEKI_7.TabStop = Not value

            ' Both UKENO groups get TabStop = Not value like the rest, so no box listed in the
            ' first half keeps a tab stop while locked.
            ZEN_UKENO_1.TabStop = Not value
            ZEN_UKENO_2.TabStop = Not value
            ZEN_UKENO_3.TabStop = Not value
            ZEN_UKENO_4.TabStop = Not value
            ZEN_UKENO_5.TabStop = Not value
            ZEN_UKENO_6.TabStop = Not value
            ZEN_UKENO_7.TabStop = Not value
            ZEN_UKENO_8.TabStop = Not value
            ZEN_UKENO_9.TabStop = Not value
            ZEN_UKENO_10.TabStop = Not value
            ZEN_UKENO_11.TabStop = Not value
            ZEN_UKENO_12.TabStop = Not value
            ZEN_UKENO_13.TabStop = Not value
            ZEN_UKENO_14.TabStop = Not value
            ZEN_UKENO_15.TabStop = Not value
            ZEN_UKENO_16.TabStop = Not value
            ZEN_UKENO_17.TabStop = Not value
            ZEN_UKENO_18.TabStop = Not value
            ZEN_UKENO_19.TabStop = Not value

            UKENO_1.TabStop = Not value
            UKENO_2.TabStop = Not value
            UKENO_3.TabStop = Not value
            UKENO_4.TabStop = Not value
            UKENO_5.TabStop = Not value
            UKENO_6.TabStop = Not value
            UKENO_7.TabStop = Not value
            UKENO_8.TabStop = Not value
            UKENO_9.TabStop = Not value
            UKENO_10.TabStop = Not value
            UKENO_11.TabStop = Not value
            UKENO_12.TabStop = Not value
            UKENO_13.TabStop = Not value
            UKENO_14.TabStop = Not value
            UKENO_15.TabStop = Not value
            UKENO_16.TabStop = Not value
            UKENO_17.TabStop = Not value
            UKENO_18.TabStop = Not value
            UKENO_19.TabStop = Not value

        End Set
    End Property

    ''' <summary>
    ''' DefaultValue(False) tells the Windows Forms designer that False is the default. The
    ''' attribute itself assigns nothing, so the panels start in whatever state their own designer
    ''' settings give them until this setter runs.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)>
    Public WriteOnly Property TeiseisanMode() As Boolean
        Set(ByVal _value As Boolean)
            ' The mode is kept in _teiseisanMode because the property has no getter; other code in
            ' the class can read the current mode from that field.
            _teiseisanMode = _value
            ' The two panels are always set opposite each other, so exactly one of PNL_PROCESSNO
            ' and PNL_RECORD is visible after each call. Example: True shows PNL_PROCESSNO and
            ' hides PNL_RECORD, and False does the reverse.
            If _value Then
                Me.PNL_PROCESSNO.Visible = True
                Me.PNL_RECORD.Visible = False
            Else
                Me.PNL_PROCESSNO.Visible = False
                Me.PNL_RECORD.Visible = True
            End If

            ' The five _T boxes follow the mode directly: True shows them and False hides them.
            ' ZEN_KAKUNIN and the _1 to _7 and _DOD boxes keep their visibility. Hiding a box does
            ' not clear its Text, so MosryoT and the other _T properties still return the last
            ' value set.
            MOSRYO_T.Visible = _value
            ZEN_JISSEKI_T.Visible = _value
            ZEN_KAKUNIN_T.Visible = _value
            ZEN_KANKYO_JISSEKI_T.Visible = _value
            ZEN_KANKYO_KAKUNIN_T.Visible = _value
        End Set
    End Property

    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo1() As String
        Set(ByVal value As String)
            ' Each property below is a pass-through. The setter writes straight to one box's Text
            ' and the getter reads it back, with no trimming, validation or conversion. A value
            ' typed by the user therefore comes back exactly as entered, and a set from code
            ' overwrites any edit in that box.
            PROCESSNO_1.Text = value
        End Set
        Get
            ' Reading works whatever AllReadOnly is. ReadOnly blocks keyboard edits, not
            ' assignments from code like the setter above, so a locked box can still be filled
            ' programmatically.
            Return PROCESSNO_1.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo2() As String
        Set(ByVal value As String)
            ' ProcessNo2 to ProcessNo7 follow the same pattern, each mapping to the PROCESSNO box
            ' with the same digit; for example, ProcessNo3 reads and writes PROCESSNO_3.
            PROCESSNO_2.Text = value
        End Set
        Get
            Return PROCESSNO_2.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo3() As String
        Set(ByVal value As String)
            PROCESSNO_3.Text = value
        End Set
        Get
            Return PROCESSNO_3.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo4() As String
        Set(ByVal value As String)
            PROCESSNO_4.Text = value
        End Set
        Get
            Return PROCESSNO_4.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo5() As String
        Set(ByVal value As String)
            PROCESSNO_5.Text = value
        End Set
        Get
            Return PROCESSNO_5.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo6() As String
        Set(ByVal value As String)
            PROCESSNO_6.Text = value
        End Set
        Get
            Return PROCESSNO_6.Text
        End Get
    End Property
    ''' <summary>
    ''' プロセス№一括
    ''' </summary>
    Public Property ProcessNo7() As String
        Set(ByVal value As String)
            PROCESSNO_7.Text = value
        End Set
        Get
            Return PROCESSNO_7.Text
        End Get
    End Property

    ''' <summary>
    ''' 主原料名（原材料・添加剤）
    ''' </summary>
    Public Property RecordPolymer() As String
        Set(ByVal value As String)
            ' RecordPolymer, RecordPrincipal and RecordMaterial map to POLYMER, PRINCIPAL and
            ' MATERIAL. TeiseisanMode does not set the Visible property of these boxes directly.
            POLYMER.Text = value
        End Set
        Get
            Return POLYMER.Text
        End Get
    End Property
    ''' <summary>
    ''' 主原料名（原材料・添加剤）
    ''' </summary>
    Public Property RecordPrincipal() As String
        Set(ByVal value As String)
            PRINCIPAL.Text = value
        End Set
        Get
            Return PRINCIPAL.Text
        End Get
    End Property
    ''' <summary>
    ''' 主原料名（原材料・添加剤）
    ''' </summary>
    Public Property RecordMaterial() As String
        Set(ByVal value As String)
            MATERIAL.Text = value
        End Set
        Get
            Return MATERIAL.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_1_1() As String
        Set(ByVal value As String)
            ' The YotoCode_g_n names map group g and position n to YOTOCODEg_n. The property name
            ' has an underscore after YotoCode and the box name does not; for example,
            ' YotoCode_4_2 maps to YOTOCODE4_2.
            YOTOCODE1_1.Text = value
        End Set
        Get
            Return YOTOCODE1_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_1_2() As String
        Set(ByVal value As String)
            YOTOCODE1_2.Text = value
        End Set
        Get
            Return YOTOCODE1_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_1_3() As String
        Set(ByVal value As String)
            YOTOCODE1_3.Text = value
        End Set
        Get
            Return YOTOCODE1_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_2_1() As String
        Set(ByVal value As String)
            YOTOCODE2_1.Text = value
        End Set
        Get
            Return YOTOCODE2_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_2_2() As String
        Set(ByVal value As String)
            YOTOCODE2_2.Text = value
        End Set
        Get
            Return YOTOCODE2_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_2_3() As String
        Set(ByVal value As String)
            YOTOCODE2_3.Text = value
        End Set
        Get
            Return YOTOCODE2_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_3_1() As String
        Set(ByVal value As String)
            YOTOCODE3_1.Text = value
        End Set
        Get
            Return YOTOCODE3_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_3_2() As String
        Set(ByVal value As String)
            YOTOCODE3_2.Text = value
        End Set
        Get
            Return YOTOCODE3_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_3_3() As String
        Set(ByVal value As String)
            YOTOCODE3_3.Text = value
        End Set
        Get
            Return YOTOCODE3_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_4_1() As String
        Set(ByVal value As String)
            YOTOCODE4_1.Text = value
        End Set
        Get
            Return YOTOCODE4_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_4_2() As String
        Set(ByVal value As String)
            YOTOCODE4_2.Text = value
        End Set
        Get
            Return YOTOCODE4_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_4_3() As String
        Set(ByVal value As String)
            YOTOCODE4_3.Text = value
        End Set
        Get
            Return YOTOCODE4_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_5_1() As String
        Set(ByVal value As String)
            YOTOCODE5_1.Text = value
        End Set
        Get
            Return YOTOCODE5_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_5_2() As String
        Set(ByVal value As String)
            YOTOCODE5_2.Text = value
        End Set
        Get
            Return YOTOCODE5_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_5_3() As String
        Set(ByVal value As String)
            YOTOCODE5_3.Text = value
        End Set
        Get
            Return YOTOCODE5_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_6_1() As String
        Set(ByVal value As String)
            YOTOCODE6_1.Text = value
        End Set
        Get
            Return YOTOCODE6_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_6_2() As String
        Set(ByVal value As String)
            YOTOCODE6_2.Text = value
        End Set
        Get
            Return YOTOCODE6_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 用途記号（製品仕込記録）
    ''' </summary>
    Public Property YotoCode_6_3() As String
        Set(ByVal value As String)
            YOTOCODE6_3.Text = value
        End Set
        Get
            Return YOTOCODE6_3.Text
        End Get
    End Property

    ''' <summary>
    ''' 目</summary>
    Public Property MosryoT() As String
        Set(ByVal value As String)
            ' MosryoT is backed by MOSRYO_T, which TeiseisanMode hides when set to False. The
            ' property still reads and writes while the box is hidden.
            MOSRYO_T.Text = value
        End Set
        Get
            Return MOSRYO_T.Text
        End Get
    End Property

    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo1() As String
        Set(ByVal value As String)
            ' Mosryo1 to Mosryo7 and MosryoDod map by suffix to MOSRYO_1 to MOSRYO_7 and
            ' MOSRYO_DOD, and none of them is affected by TeiseisanMode.
            MOSRYO_1.Text = value
        End Set
        Get
            Return MOSRYO_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo2() As String
        Set(ByVal value As String)
            MOSRYO_2.Text = value
        End Set
        Get
            Return MOSRYO_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo3() As String
        Set(ByVal value As String)
            MOSRYO_3.Text = value
        End Set
        Get
            Return MOSRYO_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo4() As String
        Set(ByVal value As String)
            MOSRYO_4.Text = value
        End Set
        Get
            Return MOSRYO_4.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property MosryoDod() As String
        Set(ByVal value As String)
            ' MosryoDod sits between Mosryo4 and Mosryo5, matching the order in which the boxes
            ' are listed in AllReadOnly.
            MOSRYO_DOD.Text = value
        End Set
        Get
            Return MOSRYO_DOD.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo5() As String
        Set(ByVal value As String)
            MOSRYO_5.Text = value
        End Set
        Get
            Return MOSRYO_5.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo6() As String
        Set(ByVal value As String)
            MOSRYO_6.Text = value
        End Set
        Get
            Return MOSRYO_6.Text
        End Get
    End Property
    ''' <summary>
    ''' 目</summary>
    Public Property Mosryo7() As String
        Set(ByVal value As String)
            MOSRYO_7.Text = value
        End Set
        Get
            Return MOSRYO_7.Text
        End Get
    End Property

    ''' <summary>
    ''' 全数確認項目</summary>
    Public Property ZenKakunin() As String
        Set(ByVal value As String)
            ' ZenKakunin is backed by the unsuffixed ZEN_KAKUNIN box, which is a separate control
            ' from ZEN_KAKUNIN_T, so the two hold independent values.
            ZEN_KAKUNIN.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_T() As String
        Set(ByVal value As String)
            ' The ZenKakunin_ properties put an underscore before the suffix: ZenKakunin_T maps to
            ' ZEN_KAKUNIN_T, and ZenKakunin_Dod maps to ZEN_KAKUNIN_DOD.
            ZEN_KAKUNIN_T.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_T.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_1() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_1.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_2() As String
        Set(ByVal value As String)
            ' Zen_KAKUNIN_2 differs from the getter's name only in letter case. Visual Basic
            ' identifiers are case-insensitive, so both lines refer to the same ZEN_KAKUNIN_2 box.
            Zen_KAKUNIN_2.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_3() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_3.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_4() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_4.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_4.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_Dod() As String
        Set(ByVal value As String)
            ' ZenKakunin_Dod sits between _4 and _5, mirroring the MOSRYO ordering.
            ZEN_KAKUNIN_DOD.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_DOD.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_5() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_5.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_5.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_6() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_6.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_6.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数確認目</summary>
    Public Property ZenKakunin_7() As String
        Set(ByVal value As String)
            ZEN_KAKUNIN_7.Text = value
        End Set
        Get
            Return ZEN_KAKUNIN_7.Text
        End Get
    End Property

    ''' <summary>
    ''' 全数実績項目個数</summary>
    Public Property ZenJisseki_T() As String
        Set(ByVal value As String)
            ' ZenJisseki_T writes ZEN_JISSEKI_T, one of the five boxes whose visibility
            ' TeiseisanMode controls.
            ZEN_JISSEKI_T.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_T.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_1() As String
        Set(ByVal value As String)
            ' ZenJisseki_1 to ZenJisseki_7 and ZenJisseki_Dod use the same suffix mapping onto the
            ' ZEN_JISSEKI boxes.
            ZEN_JISSEKI_1.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_1.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_2() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_2.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_2.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_3() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_3.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_3.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_4() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_4.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_4.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_Dod() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_DOD.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_DOD.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_5() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_5.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_5.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_6() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_6.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_6.Text
        End Get
    End Property
    ''' <summary>
    ''' 全数実績目</summary>
    Public Property ZenJisseki_7() As String
        Set(ByVal value As String)
            ZEN_JISSEKI_7.Text = value
        End Set
        Get
            Return ZEN_JISSEKI_7.Text
        End Get
    End Property

    ''' <summary>
    ''' 全環境項目確認項目個数</summary>
    Public Property ZenKankyoKakunin_T() As String
        Set(ByVal value As String)
            ' ZenKankyoKakunin_T maps to ZEN_KANKYO_KAKUNIN_T, which TeiseisanMode also shows or
            ' hides.
            ZEN_KANKYO_KAKUNIN_T.Text = value
        End Set
        Get
            ' Returns the box's current Text, including any edits the user made while AllReadOnly
            ' was False.
            Return ZEN_KANKYO_KAKUNIN_T.Text
        End Get
    End Property

#End Region


End Class
