Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

#Region " プロパティ "
#Region " 前工程確認 "
    ''' <summary>
    ''' ZenKankyoKakunin_1 passes straight through to the Text of ZEN_KANKYO_KAKUNIN_1 and keeps no
    ''' copy of its own. A read returns whatever the box shows at that moment, including anything
    ''' typed since the last write. A write replaces the shown text at once. The field is looked up
    ''' on every call, so a box swapped in through ZenKankyoKakunin_1_Field is the one read and
    ''' written afterwards.
    ''' </summary>
    Public Property ZenKankyoKakunin_1() As String
        Get
            ' Reading Text touches a Windows Forms control, so callers should stay on the UI
            ' thread that owns the control. The getter does no marshalling of its own.
            Return ZEN_KANKYO_KAKUNIN_1.Text
        End Get
        Set(ByVal value As String)
            ' Assigning Text on a text box can raise its TextChanged event when the value differs.
            ' Any handlers wired to this box therefore run synchronously inside this setter,
            ' before the caller continues.
            ZEN_KANKYO_KAKUNIN_1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ZenKankyoKakunin_2 follows the same pattern as ZenKankyoKakunin_1, bound to
    ''' ZEN_KANKYO_KAKUNIN_2. In this group the digit in each property name matches the digit in its
    ''' field name, e.g. ZenKankyoKakunin_3 reads ZEN_KANKYO_KAKUNIN_3.
    ''' </summary>
    Public Property ZenKankyoKakunin_2() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_2.Text
        End Get
        Set(ByVal value As String)
            ' The setter does no trimming, conversion or validation and stores the value exactly
            ' as given. Any formatting of numbers must be done by the caller before assignment.
            ZEN_KANKYO_KAKUNIN_2.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoKakunin_3 has no side state, so the order in which callers set the eight properties
    ''' of this group does not matter to this class.
    ''' </summary>
    Public Property ZenKankyoKakunin_3() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_3.Text
        End Get
        Set(ByVal value As String)
            ' If ZEN_KANKYO_KAKUNIN_3 has been replaced with Nothing through
            ' ZenKankyoKakunin_3_Field, this line throws NullReferenceException. The same holds
            ' for the getter above it.
            ZEN_KANKYO_KAKUNIN_3.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoKakunin_4 is the last numbered entry before the Dod entry in this group's
    ''' declaration order.
    ''' </summary>
    Public Property ZenKankyoKakunin_4() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_4.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_KAKUNIN_4.Text = value
        End Set
    End Property


    ''' <summary>
    ''' In this group, and in the ZenKankyoJisseki, Mosryo, ZenKakunin and ZenJisseki groups below,
    ''' the Dod entry sits between the 4 and 5 entries. Code that walks these boxes in declaration
    ''' order must expect it there, not at the end.
    ''' </summary>
    Public Property ZenKankyoKakunin_Dod() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_DOD.Text
        End Get
        Set(ByVal value As String)
            ' The setter writes the Text of ZEN_KANKYO_KAKUNIN_DOD only. Neighbouring boxes are
            ' not updated, so keeping related boxes consistent is left to the caller.
            ZEN_KANKYO_KAKUNIN_DOD.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Numbering resumes at 5 after the Dod entry. This group has no String property for
    ''' ZEN_KANKYO_KAKUNIN_T; that box's text is only reachable through
    ''' ZenKankyoKakunin_T_Field().Text.
    ''' </summary>
    Public Property ZenKankyoKakunin_5() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_5.Text
        End Get
        Set(ByVal value As String)
            ' A read straight after this write returns the same string only if no TextChanged
            ' handler changes the box in between.
            ZEN_KANKYO_KAKUNIN_5.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoKakunin_6 is a plain pass-through to ZEN_KANKYO_KAKUNIN_6, with the same thread and
    ''' null-field rules as ZenKankyoKakunin_1.
    ''' </summary>
    Public Property ZenKankyoKakunin_6() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_6.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_KAKUNIN_6.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoKakunin_7 closes the group. It has eight String properties in this order: 1, 2, 3,
    ''' 4, Dod, 5, 6, 7.
    ''' </summary>
    Public Property ZenKankyoKakunin_7() As String
        Get
            Return ZEN_KANKYO_KAKUNIN_7.Text
        End Get
        Set(ByVal value As String)
            ' Writing the empty string clears the box. Nothing here distinguishes a cleared box
            ' from one never written.
            ZEN_KANKYO_KAKUNIN_7.Text = value
        End Set
    End Property

#End Region

#Region " 前工程実績 "
    ''' <summary>
    ''' Unlike the ZenKankyoKakunin group, this group starts with a T entry. It therefore exposes
    ''' nine String properties in this order: T, 1, 2, 3, 4, Dod, 5, 6, 7.
    ''' </summary>
    Public Property ZenKankyoJisseki_T() As String
        Get
            ' The getter returns the live Text of ZEN_KANKYO_JISSEKI_T, so two reads can differ if
            ' the user edits the box between them.
            Return ZEN_KANKYO_JISSEKI_T.Text
        End Get
        Set(ByVal value As String)
            ' The value goes into the T box only. Nothing in this class adds up or copies values
            ' from the numbered boxes into it, so any relation between them is kept by other code.
            ZEN_KANKYO_JISSEKI_T.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ZenKankyoJisseki_1 pairs by number with ZenKankyoKakunin_1, but the two properties touch
    ''' different boxes. Writing one never changes the other.
    ''' </summary>
    Public Property ZenKankyoJisseki_1() As String
        Get
            Return ZEN_KANKYO_JISSEKI_1.Text
        End Get
        Set(ByVal value As String)
            ' Assigning Text here can run TextChanged handlers of ZEN_KANKYO_JISSEKI_1 before this
            ' setter returns.
            ZEN_KANKYO_JISSEKI_1.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoJisseki_2 is a pass-through to ZEN_KANKYO_JISSEKI_2, with the digit in the property
    ''' name matching the field name.
    ''' </summary>
    Public Property ZenKankyoJisseki_2() As String
        Get
            Return ZEN_KANKYO_JISSEKI_2.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_JISSEKI_2.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoJisseki_3 is read afresh from the field on each call. Replacing the box via
    ''' ZenKankyoJisseki_3_Field redirects this property too.
    ''' </summary>
    Public Property ZenKankyoJisseki_3() As String
        Get
            Return ZEN_KANKYO_JISSEKI_3.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_JISSEKI_3.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ZenKankyoJisseki_4 is the last entry before Dod, matching the Dod placement in the other
    ''' groups.
    ''' </summary>
    Public Property ZenKankyoJisseki_4() As String
        Get
            Return ZEN_KANKYO_JISSEKI_4.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_JISSEKI_4.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoJisseki_Dod binds to ZEN_KANKYO_JISSEKI_DOD. The property uses mixed case Dod while
    ''' the field uses DOD, as in every Dod pair in this class.
    ''' </summary>
    Public Property ZenKankyoJisseki_Dod() As String
        Get
            Return ZEN_KANKYO_JISSEKI_DOD.Text
        End Get
        Set(ByVal value As String)
            ' No conversion is applied. A caller passing a number must turn it into a string
            ' first, in whatever format the screen expects.
            ZEN_KANKYO_JISSEKI_DOD.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Numbering resumes at 5 after Dod, as in ZenKankyoKakunin_5.
    ''' </summary>
    Public Property ZenKankyoJisseki_5() As String
        Get
            Return ZEN_KANKYO_JISSEKI_5.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_JISSEKI_5.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoJisseki_6 is a pass-through to ZEN_KANKYO_JISSEKI_6, with no caching or validation.
    ''' </summary>
    Public Property ZenKankyoJisseki_6() As String
        Get
            Return ZEN_KANKYO_JISSEKI_6.Text
        End Get
        Set(ByVal value As String)
            ZEN_KANKYO_JISSEKI_6.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenKankyoJisseki_7 ends this group. Its matching TextBox accessor is
    ''' ZenKankyoJisseki_7_Field further down.
    ''' </summary>
    Public Property ZenKankyoJisseki_7() As String
        Get
            Return ZEN_KANKYO_JISSEKI_7.Text
        End Get
        Set(ByVal value As String)
            ' If the field was set to Nothing through ZenKankyoJisseki_7_Field, this assignment
            ' throws NullReferenceException.
            ZEN_KANKYO_JISSEKI_7.Text = value
        End Set
    End Property

#End Region

#Region " 前工程排気口 "
    ''' <summary>
    ''' ZenUkeno1 through ZenUkeno19 are nineteen pass-throughs to ZEN_UKENO_1 through ZEN_UKENO_19.
    ''' Numbering starts at 1, so a caller looping with a zero-based index i must pick the property
    ''' numbered i + 1. For example, i = 6 picks ZenUkeno7 and thus ZEN_UKENO_7.
    ''' </summary>
    Public Property ZenUkeno1() As String
        Get
            ' The getter returns the current text of ZEN_UKENO_1, not a value remembered from the
            ' last write.
            Return ZEN_UKENO_1.Text
        End Get
        Set(ByVal value As String)
            ' Assigning Text can raise TextChanged on ZEN_UKENO_1, so handlers run inside this
            ' setter.
            ZEN_UKENO_1.Text = value
        End Set
    End Property


    Public Property ZenUkeno2() As String
        Get
            Return ZEN_UKENO_2.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_2.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno3 binds to ZEN_UKENO_3. Unlike the Kakunin and Jisseki groups, the property name has
    ''' no underscore before the digit while the field name does.
    ''' </summary>
    Public Property ZenUkeno3() As String
        Get
            Return ZEN_UKENO_3.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_3.Text = value
        End Set
    End Property


    Public Property ZenUkeno4() As String
        Get
            Return ZEN_UKENO_4.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_4.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno5 is separate from Ukeno5 further down. The two read and write different boxes.
    ''' </summary>
    Public Property ZenUkeno5() As String
        Get
            Return ZEN_UKENO_5.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_5.Text = value
        End Set
    End Property


    Public Property ZenUkeno6() As String
        Get
            Return ZEN_UKENO_6.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_6.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno7 is read from the field on every call, so a replacement box set through
    ''' ZenUkeno7_Field takes effect immediately.
    ''' </summary>
    Public Property ZenUkeno7() As String
        Get
            Return ZEN_UKENO_7.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_7.Text = value
        End Set
    End Property


    Public Property ZenUkeno8() As String
        Get
            Return ZEN_UKENO_8.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_8.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno9 is a plain pass-through to ZEN_UKENO_9, with no range or format checks.
    ''' </summary>
    Public Property ZenUkeno9() As String
        Get
            Return ZEN_UKENO_9.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_9.Text = value
        End Set
    End Property


    ''' <summary>
    ''' From ZenUkeno10 on, the number has two digits, and the field names follow suit: ZenUkeno10
    ''' maps to ZEN_UKENO_10, with no zero padding on ZenUkeno1 through ZenUkeno9.
    ''' </summary>
    Public Property ZenUkeno10() As String
        Get
            Return ZEN_UKENO_10.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_10.Text = value
        End Set
    End Property


    Public Property ZenUkeno11() As String
        Get
            Return ZEN_UKENO_11.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_11.Text = value
        End Set
    End Property


    Public Property ZenUkeno12() As String
        Get
            Return ZEN_UKENO_12.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_12.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno13 binds to ZEN_UKENO_13, with the same thread rule as every accessor here: call
    ''' from the UI thread.
    ''' </summary>
    Public Property ZenUkeno13() As String
        Get
            Return ZEN_UKENO_13.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_13.Text = value
        End Set
    End Property


    Public Property ZenUkeno14() As String
        Get
            Return ZEN_UKENO_14.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_14.Text = value
        End Set
    End Property


    Public Property ZenUkeno15() As String
        Get
            Return ZEN_UKENO_15.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_15.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno16 is a pass-through to ZEN_UKENO_16. A write with an unchanged value does not raise
    ''' TextChanged.
    ''' </summary>
    Public Property ZenUkeno16() As String
        Get
            Return ZEN_UKENO_16.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_16.Text = value
        End Set
    End Property


    Public Property ZenUkeno17() As String
        Get
            Return ZEN_UKENO_17.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_17.Text = value
        End Set
    End Property


    Public Property ZenUkeno18() As String
        Get
            Return ZEN_UKENO_18.Text
        End Get
        Set(ByVal value As String)
            ZEN_UKENO_18.Text = value
        End Set
    End Property


    ''' <summary>
    ''' ZenUkeno19 is the highest number in this group. No property exists for a twentieth box, so
    ''' callers indexing past 19 have nothing to reach.
    ''' </summary>
    Public Property ZenUkeno19() As String
        Get
            Return ZEN_UKENO_19.Text
        End Get
        Set(ByVal value As String)
            ' If ZEN_UKENO_19 was set to Nothing through ZenUkeno19_Field, this line throws
            ' NullReferenceException.
            ZEN_UKENO_19.Text = value
        End Set
    End Property

#End Region
#Region " 排気口コメント "

    ''' <summary>
    ''' Ukeno1 through Ukeno19 mirror ZenUkeno1 through ZenUkeno19 number for number but bind to the
    ''' UKENO_ boxes. Writing Ukeno5 therefore leaves ZenUkeno5 untouched; the two sets share no
    ''' state beyond living on the same control.
    ''' </summary>
    Public Property Ukeno1() As String
        Get
            ' The getter returns the live text of UKENO_1, including unsaved user edits.
            Return UKENO_1.Text
        End Get
        Set(ByVal value As String)
            ' Assigning Text stores the value exactly as passed and can trigger TextChanged
            ' handlers on UKENO_1.
            UKENO_1.Text = value
        End Set
    End Property


    Public Property Ukeno2() As String
        Get
            Return UKENO_2.Text
        End Get
        Set(ByVal value As String)
            UKENO_2.Text = value
        End Set
    End Property


    Public Property Ukeno3() As String
        Get
            Return UKENO_3.Text
        End Get
        Set(ByVal value As String)
            UKENO_3.Text = value
        End Set
    End Property


    Public Property Ukeno4() As String
        Get
            Return UKENO_4.Text
        End Get
        Set(ByVal value As String)
            UKENO_4.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Ukeno5 maps to UKENO_5. Copying the whole set means calling nineteen setters, e.g. Ukeno1 =
    ''' ZenUkeno1 and so on up to 19.
    ''' </summary>
    Public Property Ukeno5() As String
        Get
            Return UKENO_5.Text
        End Get
        Set(ByVal value As String)
            UKENO_5.Text = value
        End Set
    End Property


    Public Property Ukeno6() As String
        Get
            Return UKENO_6.Text
        End Get
        Set(ByVal value As String)
            UKENO_6.Text = value
        End Set
    End Property


    Public Property Ukeno7() As String
        Get
            Return UKENO_7.Text
        End Get
        Set(ByVal value As String)
            UKENO_7.Text = value
        End Set
    End Property


    Public Property Ukeno8() As String
        Get
            Return UKENO_8.Text
        End Get
        Set(ByVal value As String)
            UKENO_8.Text = value
        End Set
    End Property


    Public Property Ukeno9() As String
        Get
            Return UKENO_9.Text
        End Get
        Set(ByVal value As String)
            UKENO_9.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Ukeno10 is the first two-digit entry and maps to UKENO_10, with no padding.
    ''' </summary>
    Public Property Ukeno10() As String
        Get
            Return UKENO_10.Text
        End Get
        Set(ByVal value As String)
            UKENO_10.Text = value
        End Set
    End Property


    Public Property Ukeno11() As String
        Get
            Return UKENO_11.Text
        End Get
        Set(ByVal value As String)
            UKENO_11.Text = value
        End Set
    End Property


    Public Property Ukeno12() As String
        Get
            Return UKENO_12.Text
        End Get
        Set(ByVal value As String)
            UKENO_12.Text = value
        End Set
    End Property


    Public Property Ukeno13() As String
        Get
            Return UKENO_13.Text
        End Get
        Set(ByVal value As String)
            UKENO_13.Text = value
        End Set
    End Property


    Public Property Ukeno14() As String
        Get
            Return UKENO_14.Text
        End Get
        Set(ByVal value As String)
            UKENO_14.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Ukeno15 is a pass-through to UKENO_15. Swapping that box through Ukeno15_Field redirects
    ''' this property as well.
    ''' </summary>
    Public Property Ukeno15() As String
        Get
            Return UKENO_15.Text
        End Get
        Set(ByVal value As String)
            UKENO_15.Text = value
        End Set
    End Property


    Public Property Ukeno16() As String
        Get
            Return UKENO_16.Text
        End Get
        Set(ByVal value As String)
            UKENO_16.Text = value
        End Set
    End Property


    Public Property Ukeno17() As String
        Get
            Return UKENO_17.Text
        End Get
        Set(ByVal value As String)
            UKENO_17.Text = value
        End Set
    End Property


    Public Property Ukeno18() As String
        Get
            Return UKENO_18.Text
        End Get
        Set(ByVal value As String)
            UKENO_18.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Ukeno19 closes the String properties. Every String property in this class is a direct Text
    ''' pass-through with no logic of its own.
    ''' </summary>
    Public Property Ukeno19() As String
        Get
            Return UKENO_19.Text
        End Get
        Set(ByVal value As String)
            ' If UKENO_19 was set to Nothing via Ukeno19_Field, this write throws
            ' NullReferenceException.
            UKENO_19.Text = value
        End Set
    End Property

#End Region

#Region " コンポーネントプロパティ "

    ''' <summary>
    ''' From here on, properties hand out the TextBox objects themselves instead of their text. A
    ''' caller receiving ProcessNo1_Field holds a reference to the same object the field points to,
    ''' so changing its Text, Enabled or colours acts on that box directly.
    ''' </summary>
    Public Property ProcessNo1_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' The setter only rebinds the private field to another TextBox reference. It neither
            ' adds the new box to any Controls collection nor removes or disposes the old one.
            ' Assigning Nothing leaves the field empty, and later member access on PROCESSNO_1
            ' then throws NullReferenceException.
            PROCESSNO_1 = value
        End Set
    End Property

    ''' <summary>
    ''' ProcessNo1_Field through ProcessNo7_Field cover seven boxes, numbered 1 to 7, with no T or
    ''' Dod entry in this group.
    ''' </summary>
    Public Property ProcessNo2_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_2 = value
        End Set
    End Property

    Public Property ProcessNo3_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_3 = value
        End Set
    End Property

    Public Property ProcessNo4_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_4 = value
        End Set
    End Property

    Public Property ProcessNo5_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_5 = value
        End Set
    End Property

    Public Property ProcessNo6_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_6 = value
        End Set
    End Property

    ''' <summary>
    ''' ProcessNo7_Field is the last entry of this group. None of the ProcessNo boxes has a String
    ''' wrapper in this class, so their text is read as ProcessNo7_Field.Text and so on.
    ''' </summary>
    Public Property ProcessNo7_Field() As System.Windows.Forms.TextBox
        Get
            Return PROCESSNO_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PROCESSNO_7 = value
        End Set
    End Property

    ''' <summary>
    ''' RecordPolymer_Field, RecordPrincipal_Field and RecordMaterial_Field carry a Record prefix
    ''' that the fields POLYMER, PRINCIPAL and MATERIAL lack. Search by field name when tracing
    ''' their use.
    ''' </summary>
    Public Property RecordPolymer_Field() As System.Windows.Forms.TextBox
        Get
            Return POLYMER
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' Rebinding POLYMER here changes which box later code in this class sees. The box
            ' previously held in the field is not touched.
            POLYMER = value
        End Set
    End Property

    Public Property RecordPrincipal_Field() As System.Windows.Forms.TextBox
        Get
            Return PRINCIPAL
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            PRINCIPAL = value
        End Set
    End Property

    Public Property RecordMaterial_Field() As System.Windows.Forms.TextBox
        Get
            Return MATERIAL
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MATERIAL = value
        End Set
    End Property

    ''' <summary>
    ''' The YotoCode accessors use two indices, the first from 1 to 6 and the second from 1 to 3,
    ''' giving 18 properties. The property inserts underscores the field omits: YotoCode_4_2_Field
    ''' returns YOTOCODE4_2.
    ''' </summary>
    Public Property YotoCode_1_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE1_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' Like every _Field setter, this one only replaces the reference held in YOTOCODE1_1.
            YOTOCODE1_1 = value
        End Set
    End Property

    Public Property YotoCode_1_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE1_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE1_2 = value
        End Set
    End Property

    Public Property YotoCode_1_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE1_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE1_3 = value
        End Set
    End Property

    Public Property YotoCode_2_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE2_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE2_1 = value
        End Set
    End Property

    Public Property YotoCode_2_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE2_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE2_2 = value
        End Set
    End Property

    Public Property YotoCode_2_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE2_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE2_3 = value
        End Set
    End Property

    Public Property YotoCode_3_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE3_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE3_1 = value
        End Set
    End Property

    Public Property YotoCode_3_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE3_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE3_2 = value
        End Set
    End Property

    Public Property YotoCode_3_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE3_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE3_3 = value
        End Set
    End Property

    ''' <summary>
    ''' YotoCode_4_1_Field starts the fourth triple, YOTOCODE4_1 through YOTOCODE4_3. The first
    ''' index changes every three properties.
    ''' </summary>
    Public Property YotoCode_4_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE4_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE4_1 = value
        End Set
    End Property

    Public Property YotoCode_4_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE4_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE4_2 = value
        End Set
    End Property

    Public Property YotoCode_4_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE4_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE4_3 = value
        End Set
    End Property

    Public Property YotoCode_5_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE5_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE5_1 = value
        End Set
    End Property

    Public Property YotoCode_5_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE5_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE5_2 = value
        End Set
    End Property

    Public Property YotoCode_5_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE5_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE5_3 = value
        End Set
    End Property

    Public Property YotoCode_6_1_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE6_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE6_1 = value
        End Set
    End Property

    Public Property YotoCode_6_2_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE6_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE6_2 = value
        End Set
    End Property

    ''' <summary>
    ''' YotoCode_6_3_Field is the last of the 6 by 3 set. A loop over both indices must end at first
    ''' index 6 and second index 3.
    ''' </summary>
    Public Property YotoCode_6_3_Field() As System.Windows.Forms.TextBox
        Get
            Return YOTOCODE6_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            YOTOCODE6_3 = value
        End Set
    End Property

    ''' <summary>
    ''' The Mosryo group runs T, 1, 2, 3, 4, Dod, 5, 6, 7, with nine accessors. None has a String
    ''' wrapper, so text access goes through e.g. Mosryo3_Field.Text.
    ''' </summary>
    Public Property MosryoT_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_T
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_T = value
        End Set
    End Property

    Public Property Mosryo1_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_1 = value
        End Set
    End Property

    Public Property Mosryo2_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_2 = value
        End Set
    End Property

    Public Property Mosryo3_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_3 = value
        End Set
    End Property

    Public Property Mosryo4_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_4 = value
        End Set
    End Property

    ''' <summary>
    ''' MosryoDod_Field drops the underscore before Dod that the ZenKakunin and ZenJisseki accessors
    ''' keep, e.g. ZenKakunin_Dod_Field. Match names exactly when calling.
    ''' </summary>
    Public Property MosryoDod_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_DOD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_DOD = value
        End Set
    End Property

    Public Property Mosryo5_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_5 = value
        End Set
    End Property

    Public Property Mosryo6_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_6 = value
        End Set
    End Property

    Public Property Mosryo7_Field() As System.Windows.Forms.TextBox
        Get
            Return MOSRYO_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            MOSRYO_7 = value
        End Set
    End Property

    ''' <summary>
    ''' The ZenKakunin group has one more member than its neighbours: a bare ZEN_KAKUNIN with no
    ''' suffix ahead of T. That makes ten accessors: plain, T, 1, 2, 3, 4, Dod, 5, 6, 7.
    ''' </summary>
    Public Property ZenKakunin_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' Replacing ZEN_KAKUNIN does not affect ZEN_KAKUNIN_T or the numbered boxes. Each
            ' field is rebound on its own.
            ZEN_KAKUNIN = value
        End Set
    End Property

    Public Property ZenKakunin_T_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_T
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_T = value
        End Set
    End Property

    Public Property ZenKakunin_1_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_1 = value
        End Set
    End Property

    Public Property ZenKakunin_2_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_2 = value
        End Set
    End Property

    Public Property ZenKakunin_3_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_3 = value
        End Set
    End Property

    Public Property ZenKakunin_4_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_4 = value
        End Set
    End Property

    Public Property ZenKakunin_Dod_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_DOD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_DOD = value
        End Set
    End Property

    Public Property ZenKakunin_5_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_5 = value
        End Set
    End Property

    Public Property ZenKakunin_6_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_6 = value
        End Set
    End Property

    Public Property ZenKakunin_7_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KAKUNIN_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KAKUNIN_7 = value
        End Set
    End Property

    ''' <summary>
    ''' The ZenJisseki group has nine accessors, T, 1, 2, 3, 4, Dod, 5, 6, 7, and no unsuffixed
    ''' entry, unlike ZenKakunin.
    ''' </summary>
    Public Property ZenJisseki_T_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_T
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_T = value
        End Set
    End Property

    Public Property ZenJisseki_1_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_1 = value
        End Set
    End Property

    Public Property ZenJisseki_2_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_2 = value
        End Set
    End Property

    Public Property ZenJisseki_3_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_3 = value
        End Set
    End Property

    Public Property ZenJisseki_4_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_4 = value
        End Set
    End Property

    Public Property ZenJisseki_Dod_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_DOD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_DOD = value
        End Set
    End Property

    Public Property ZenJisseki_5_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_5 = value
        End Set
    End Property

    Public Property ZenJisseki_6_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_6 = value
        End Set
    End Property

    Public Property ZenJisseki_7_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_JISSEKI_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_JISSEKI_7 = value
        End Set
    End Property

    ''' <summary>
    ''' ZenKankyoKakunin_T_Field is the only accessor for ZEN_KANKYO_KAKUNIN_T, since this class has
    ''' no String property for that box.
    ''' </summary>
    Public Property ZenKankyoKakunin_T_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_T
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_T = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_1_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' Replacing ZEN_KANKYO_KAKUNIN_1 here also redirects the String property
            ' ZenKankyoKakunin_1, which reads the field on each call. After
            ' ZenKankyoKakunin_1_Field = otherBox, a call ZenKankyoKakunin_1 = "A" writes "A" into
            ' otherBox.
            ZEN_KANKYO_KAKUNIN_1 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_2_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_2 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_3_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_3 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_4_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_4 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_Dod_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_DOD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_DOD = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_5_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_5 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_6_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_6 = value
        End Set
    End Property

    Public Property ZenKankyoKakunin_7_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_KAKUNIN_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_KAKUNIN_7 = value
        End Set
    End Property

    ''' <summary>
    ''' The ZenKankyoJisseki boxes have both access paths: this TextBox accessor and the String
    ''' property ZenKankyoJisseki_T. Both resolve through the same field at call time, so they
    ''' always agree on which box is meant.
    ''' </summary>
    Public Property ZenKankyoJisseki_T_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_T
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' After this assignment, ZenKankyoJisseki_T reads and writes the new box.
            ZEN_KANKYO_JISSEKI_T = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_1_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_1 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_2_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_2 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_3_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_3 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_4_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_4 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_Dod_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_DOD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_DOD = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_5_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_5 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_6_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_6 = value
        End Set
    End Property

    Public Property ZenKankyoJisseki_7_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_KANKYO_JISSEKI_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_KANKYO_JISSEKI_7 = value
        End Set
    End Property

    ''' <summary>
    ''' The ZenUkeno TextBox accessors run 1 to 19, matching the String properties ZenUkeno1 to
    ''' ZenUkeno19 number for number.
    ''' </summary>
    Public Property ZenUkeno1_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' Rebinding ZEN_UKENO_1 redirects ZenUkeno1 too. Assigning Nothing makes ZenUkeno1
            ' throw on its next read or write.
            ZEN_UKENO_1 = value
        End Set
    End Property

    Public Property ZenUkeno2_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_2 = value
        End Set
    End Property

    Public Property ZenUkeno3_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_3 = value
        End Set
    End Property

    Public Property ZenUkeno4_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_4 = value
        End Set
    End Property

    Public Property ZenUkeno5_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_5 = value
        End Set
    End Property

    Public Property ZenUkeno6_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_6 = value
        End Set
    End Property

    Public Property ZenUkeno7_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_7 = value
        End Set
    End Property

    Public Property ZenUkeno8_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_8
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_8 = value
        End Set
    End Property

    Public Property ZenUkeno9_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_9
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_9 = value
        End Set
    End Property

    ''' <summary>
    ''' ZenUkeno10_Field returns ZEN_UKENO_10. The number is written without padding in both the
    ''' property and the field.
    ''' </summary>
    Public Property ZenUkeno10_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_10
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_10 = value
        End Set
    End Property

    Public Property ZenUkeno11_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_11
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_11 = value
        End Set
    End Property

    Public Property ZenUkeno12_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_12
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_12 = value
        End Set
    End Property

    Public Property ZenUkeno13_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_13
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_13 = value
        End Set
    End Property

    Public Property ZenUkeno14_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_14
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_14 = value
        End Set
    End Property

    Public Property ZenUkeno15_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_15
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_15 = value
        End Set
    End Property

    Public Property ZenUkeno16_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_16
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_16 = value
        End Set
    End Property

    Public Property ZenUkeno17_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_17
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_17 = value
        End Set
    End Property

    Public Property ZenUkeno18_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_18
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_18 = value
        End Set
    End Property

    Public Property ZenUkeno19_Field() As System.Windows.Forms.TextBox
        Get
            Return ZEN_UKENO_19
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ZEN_UKENO_19 = value
        End Set
    End Property

    ''' <summary>
    ''' The Ukeno TextBox accessors run 1 to 19 and back the String properties Ukeno1 to Ukeno19.
    ''' </summary>
    Public Property Ukeno1_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_1
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' After this assignment, Ukeno1 reads and writes the new UKENO_1. The previous box
            ' stays wherever it was placed, with its text unchanged.
            UKENO_1 = value
        End Set
    End Property

    Public Property Ukeno2_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_2
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_2 = value
        End Set
    End Property

    Public Property Ukeno3_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_3
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_3 = value
        End Set
    End Property

    Public Property Ukeno4_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_4
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_4 = value
        End Set
    End Property

    Public Property Ukeno5_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_5
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_5 = value
        End Set
    End Property

    Public Property Ukeno6_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_6
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_6 = value
        End Set
    End Property

    Public Property Ukeno7_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_7
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_7 = value
        End Set
    End Property

    Public Property Ukeno8_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_8
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_8 = value
        End Set
    End Property

    Public Property Ukeno9_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_9
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_9 = value
        End Set
    End Property

    ''' <summary>
    ''' Ukeno10_Field returns UKENO_10. Every Ukeno accessor returns the field exactly as stored,
    ''' without checking for Nothing.
    ''' </summary>
    Public Property Ukeno10_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_10
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_10 = value
        End Set
    End Property

    Public Property Ukeno11_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_11
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_11 = value
        End Set
    End Property

    Public Property Ukeno12_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_12
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_12 = value
        End Set
    End Property

    Public Property Ukeno13_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_13
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_13 = value
        End Set
    End Property

    Public Property Ukeno14_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_14
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_14 = value
        End Set
    End Property

    Public Property Ukeno15_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_15
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_15 = value
        End Set
    End Property

    Public Property Ukeno16_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_16
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_16 = value
        End Set
    End Property

    Public Property Ukeno17_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_17
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_17 = value
        End Set
    End Property

    Public Property Ukeno18_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_18
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            UKENO_18 = value
        End Set
    End Property

    ''' <summary>
    ''' Ukeno19_Field is the last accessor in the class and pairs with the String property Ukeno19.
    ''' </summary>
    Public Property Ukeno19_Field() As System.Windows.Forms.TextBox
        Get
            Return UKENO_19
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            ' As with every _Field setter, this line swaps only the reference in UKENO_19 and
            ' leaves the old and new boxes otherwise unchanged.
            UKENO_19 = value
        End Set
    End Property

#End Region
#End Region

End Class
