''' <summary>
''' Presents a structural formula code as twenty-four one-character slots, each kept in the Text of
''' one KOZOCODE_n control, and lets callers read or write the slots singly or as one joined string.
''' KozoCode1 to KozoCode24 map one to one onto KOZOCODE_1 to KOZOCODE_24 with no checks or
''' conversion. The combined KozoCode property joins the slots in order 1 to 24 when read, and cuts
''' a string into slots by position when written. The control text is the only state, so a value
''' written through one property is seen at once through the others. Writing KozoCode and then
''' reading it back returns the same first 24 characters, because the setter leaves exactly one
''' character in each slot.
''' </summary>
Public Class StructuralFormulaLblControl

    ''' <summary>
    ''' 構造式コード1
    ''' </summary>
    Public Property KozoCode1() As String
        Get
            ' Returns the control text as it is, so an empty slot reads here as an empty string,
            ' while the joined KozoCode reports the same slot as a single space.
            Return KOZOCODE_1.Text
        End Get
        Set(value As String)
            ' No length check is made here: text of several characters is stored whole and later
            ' lengthens the joined KozoCode string. This moves every later slot to a higher index
            ' in that string, for example a two-character slot 1 puts slot 2 at index 2 instead of
            ' 1.
            KOZOCODE_1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード2
    ''' </summary>
    Public Property KozoCode2() As String
        Get
            ' Slot 2 sits at index 1 of the joined string and is filled from value.Substring(1, 1)
            ' by the KozoCode setter.
            Return KOZOCODE_2.Text
        End Get
        Set(value As String)
            KOZOCODE_2.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード3
    ''' </summary>
    Public Property KozoCode3() As String
        Get
            Return KOZOCODE_3.Text
        End Get
        Set(value As String)
            KOZOCODE_3.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード4
    ''' </summary>
    Public Property KozoCode4() As String
        Get
            Return KOZOCODE_4.Text
        End Get
        Set(value As String)
            KOZOCODE_4.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード5
    ''' </summary>
    Public Property KozoCode5() As String
        Get
            Return KOZOCODE_5.Text
        End Get
        Set(value As String)
            KOZOCODE_5.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード6
    ''' </summary>
    Public Property KozoCode6() As String
        Get
            Return KOZOCODE_6.Text
        End Get
        Set(value As String)
            KOZOCODE_6.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード7
    ''' </summary>
    Public Property KozoCode7() As String
        Get
            Return KOZOCODE_7.Text
        End Get
        Set(value As String)
            KOZOCODE_7.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード8
    ''' </summary>
    Public Property KozoCode8() As String
        Get
            Return KOZOCODE_8.Text
        End Get
        Set(value As String)
            KOZOCODE_8.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード9
    ''' </summary>
    Public Property KozoCode9() As String
        Get
            Return KOZOCODE_9.Text
        End Get
        Set(value As String)
            KOZOCODE_9.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード10
    ''' </summary>
    Public Property KozoCode10() As String
        Get
            Return KOZOCODE_10.Text
        End Get
        Set(value As String)
            KOZOCODE_10.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード11
    ''' </summary>
    Public Property KozoCode11() As String
        Get
            Return KOZOCODE_11.Text
        End Get
        Set(value As String)
            KOZOCODE_11.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード12
    ''' </summary>
    Public Property KozoCode12() As String
        Get
            ' Slot n appears at index n - 1 in the joined KozoCode string while every earlier slot
            ' holds exactly one character, so slot 12 is at index 11.
            Return KOZOCODE_12.Text
        End Get
        Set(value As String)
            KOZOCODE_12.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード13
    ''' </summary>
    Public Property KozoCode13() As String
        Get
            Return KOZOCODE_13.Text
        End Get
        Set(value As String)
            KOZOCODE_13.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード14
    ''' </summary>
    Public Property KozoCode14() As String
        Get
            Return KOZOCODE_14.Text
        End Get
        Set(value As String)
            KOZOCODE_14.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード15
    ''' </summary>
    Public Property KozoCode15() As String
        Get
            Return KOZOCODE_15.Text
        End Get
        Set(value As String)
            KOZOCODE_15.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード16
    ''' </summary>
    Public Property KozoCode16() As String
        Get
            Return KOZOCODE_16.Text
        End Get
        Set(value As String)
            KOZOCODE_16.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード17
    ''' </summary>
    Public Property KozoCode17() As String
        Get
            Return KOZOCODE_17.Text
        End Get
        Set(value As String)
            KOZOCODE_17.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード18
    ''' </summary>
    Public Property KozoCode18() As String
        Get
            ' Slot 18 corresponds to index 17, both when KozoCode joins the slots and when it
            ' splits a value.
            Return KOZOCODE_18.Text
        End Get
        Set(value As String)
            KOZOCODE_18.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード19
    ''' </summary>
    Public Property KozoCode19() As String
        Get
            Return KOZOCODE_19.Text
        End Get
        Set(value As String)
            KOZOCODE_19.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード20
    ''' </summary>
    Public Property KozoCode20() As String
        Get
            Return KOZOCODE_20.Text
        End Get
        Set(value As String)
            KOZOCODE_20.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード21
    ''' </summary>
    Public Property KozoCode21() As String
        Get
            Return KOZOCODE_21.Text
        End Get
        Set(value As String)
            KOZOCODE_21.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード22
    ''' </summary>
    Public Property KozoCode22() As String
        Get
            Return KOZOCODE_22.Text
        End Get
        Set(value As String)
            KOZOCODE_22.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード23
    ''' </summary>
    Public Property KozoCode23() As String
        Get
            Return KOZOCODE_23.Text
        End Get
        Set(value As String)
            KOZOCODE_23.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード24
    ''' </summary>
    Public Property KozoCode24() As String
        Get
            ' Slot 24 is the last position the KozoCode setter fills, from index 23, so nothing
            ' past the twenty-fourth character of a value is kept anywhere.
            Return KOZOCODE_24.Text
        End Get
        Set(value As String)
            KOZOCODE_24.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 構造式コード
    ''' </summary>
    Public Property KozoCode() As String
        Get
            ' PadLeft(1) only pads text shorter than one character and never shortens longer text.
            ' An empty slot therefore adds one space and a one-character slot adds itself
            ' unchanged. Example: slots 1 to 3 holding "A", "" and "B", with the rest holding one
            ' character each, give a 24-character string that starts "A B". The joined length is
            ' 24 only while no slot holds more than one character.
            Return KOZOCODE_1.Text.PadLeft(1) _
            + KOZOCODE_2.Text.PadLeft(1) _
            + KOZOCODE_3.Text.PadLeft(1) _
            + KOZOCODE_4.Text.PadLeft(1) _
            + KOZOCODE_5.Text.PadLeft(1) _
            + KOZOCODE_6.Text.PadLeft(1) _
            + KOZOCODE_7.Text.PadLeft(1) _
            + KOZOCODE_8.Text.PadLeft(1) _
            + KOZOCODE_9.Text.PadLeft(1) _
            + KOZOCODE_10.Text.PadLeft(1) _
            + KOZOCODE_11.Text.PadLeft(1) _
            + KOZOCODE_12.Text.PadLeft(1) _
            + KOZOCODE_13.Text.PadLeft(1) _
            + KOZOCODE_14.Text.PadLeft(1) _
            + KOZOCODE_15.Text.PadLeft(1) _
            + KOZOCODE_16.Text.PadLeft(1) _
            + KOZOCODE_17.Text.PadLeft(1) _
            + KOZOCODE_18.Text.PadLeft(1) _
            + KOZOCODE_19.Text.PadLeft(1) _
            + KOZOCODE_20.Text.PadLeft(1) _
            + KOZOCODE_21.Text.PadLeft(1) _
            + KOZOCODE_22.Text.PadLeft(1) _
            + KOZOCODE_23.Text.PadLeft(1) _
            + KOZOCODE_24.Text.PadLeft(1)
        End Get
        Set(value As String)
            ' The value must be at least 24 characters long, and a value of Nothing fails here
            ' with a NullReferenceException. Characters after index 23 are ignored. Assignments
            ' run in slot order, so a 10-character value fills slots 1 to 10, then Substring(10,
            ' 1) throws ArgumentOutOfRangeException and slots 11 to 24 keep their previous text.
            KOZOCODE_1.Text = value.Substring(0, 1)
            KOZOCODE_2.Text = value.Substring(1, 1)
            KOZOCODE_3.Text = value.Substring(2, 1)
            KOZOCODE_4.Text = value.Substring(3, 1)
            KOZOCODE_5.Text = value.Substring(4, 1)
            KOZOCODE_6.Text = value.Substring(5, 1)
            KOZOCODE_7.Text = value.Substring(6, 1)
            KOZOCODE_8.Text = value.Substring(7, 1)
            KOZOCODE_9.Text = value.Substring(8, 1)
            KOZOCODE_10.Text = value.Substring(9, 1)
            KOZOCODE_11.Text = value.Substring(10, 1)
            KOZOCODE_12.Text = value.Substring(11, 1)
            ' Index 12 goes to slot 13, following the same rule that slot n takes the character at
            ' index n - 1.
            KOZOCODE_13.Text = value.Substring(12, 1)
            KOZOCODE_14.Text = value.Substring(13, 1)
            KOZOCODE_15.Text = value.Substring(14, 1)
            KOZOCODE_16.Text = value.Substring(15, 1)
            KOZOCODE_17.Text = value.Substring(16, 1)
            KOZOCODE_18.Text = value.Substring(17, 1)
            KOZOCODE_19.Text = value.Substring(18, 1)
            KOZOCODE_20.Text = value.Substring(19, 1)
            KOZOCODE_21.Text = value.Substring(20, 1)
            KOZOCODE_22.Text = value.Substring(21, 1)
            KOZOCODE_23.Text = value.Substring(22, 1)
            ' Slot 24 is written last. Once this line runs, every slot holds exactly one character
            ' of the new value, so a following read of KozoCode returns those 24 characters
            ' unchanged.
            KOZOCODE_24.Text = value.Substring(23, 1)
        End Set
    End Property


End Class
