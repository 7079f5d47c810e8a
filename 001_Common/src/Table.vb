''' <summary>
''' Table holds one nested class per group of field names, and each field name is a Public Const
''' OleDbType that gives the OLE DB type for that field, read as Table.&lt;Class&gt;.&lt;Field&gt;.
''' Nothing here keeps state or runs code: every member is a compile-time constant, reached without
''' creating an instance, and the order of declarations has no effect at runtime. Any field name
''' that appears in more than one class has the same OleDbType in each place, and keeping it that
''' way lets code pass the same value under any class. Because these are Const values, .NET copies
''' them into the code of other assemblies that read them, so a changed type reaches those
''' assemblies only after they are rebuilt.
''' </summary>
Public Class Table
    ''' <summary>
    ''' M1_MOSHIDESYA has 21 constants, and only three of them are not VarWChar: four... rather, its
    ''' text fields split between VarWChar and LongVarWChar, and its two DBTimeStamp fields are
    ''' TOROKUDATE and UPDDATE.
    ''' </summary>
    Public Class M1_MOSHIDESYA
        ''' <summary>
        ''' KAICODE is VarWChar here and in M3, T1, T2, T3, T4 and T6, the other classes that
        ''' declare it, so a value read under one class carries the same type under another.
        ''' </summary>
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' HOJINNAME and ADDRESS use LongVarWChar, the long Unicode string type, while short fields
        ''' such as KAICODE, DAISHIMEI and YAKUSYOKU use VarWChar.
        ''' </summary>
        Public Const HOJINNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const DAISHIMEI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const YAKUSYOKU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const ADDRESS As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        ''' <summary>
        ''' Of the six HEN_ constants, HEN_ADDRESS, HEN_HOJINNAME and HEN_BUSHO are LongVarWChar and
        ''' the other three are VarWChar. HEN_ADDRESS and HEN_HOJINNAME share the type of the
        ''' unprefixed ADDRESS and HOJINNAME above.
        ''' </summary>
        Public Const HEN_YUBINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HEN_ADDRESS As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const HEN_BUKKEN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HEN_HOJINNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const HEN_BUSHO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const HEN_TANTO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' DELFLG is VarWChar, not a Boolean type, so any value passed under it is text. The same
        ''' holds in M2, M3, T1 and T5, the only other classes that declare it.
        ''' </summary>
        Public Const DELFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' TOROKUID through UPDPGID form an eight-constant group that appears with the same types
        ''' in every class except T4_LOGONINFO. Two of them, TOROKUDATE and UPDDATE, are
        ''' DBTimeStamp, and the other six are VarWChar.
        ''' </summary>
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' DBTimeStamp carries the date and the time together, unlike DBDate or DBTime. TOROKUDATE
        ''' and UPDDATE are the only DBTimeStamp constants in the whole file.
        ''' </summary>
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' HOJINNO is VarWChar in all nine classes that declare it, and it is absent from M2_TANTO
        ''' and T5_HANYOU_CODE. Placing it after the TOROKUID–UPDPGID group changes only how the
        ''' class reads.
        ''' </summary>
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' M2_TANTO has 17 constants and, unlike M3_TANTOMOUSHIDE, has no KAICODE or HOJINNO. TANTOCODE
    ''' is the name it shares with M3, T1 and T4, and it is VarWChar in all four.
    ''' </summary>
    Public Class M2_TANTO
        Public Const TANTOCODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const PASSWORD As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' BUSHO is LongVarWChar both here and in T1_MOSHIDESYO, while SHIMEI, TEL, FAXNO and MAIL
        ''' are VarWChar in both classes.
        ''' </summary>
        Public Const BUSHO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const SHIMEI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TEL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const FAXNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MAIL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' KENGEN is typed VarWChar, so a value passed under this type goes to the provider as text
        ''' even when it holds only digits.
        ''' </summary>
        Public Const KENGEN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const DELFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' M3_TANTOMOUSHIDE pairs TANTOCODE with KAICODE and adds HOJINNO. Apart from these three and
    ''' DELFLG, its 12 constants are only the shared TOROKUID–UPDPGID group.
    ''' </summary>
    Public Class M3_TANTOMOUSHIDE
        Public Const TANTOCODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const DELFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class

    ''' <summary>
    ''' T1_MOSHIDESYO is the largest class, with 78 constants, and the only one with LongVarBinary
    ''' fields: KOUZOFILE, URAGAKI, MOLFILE, SUBFILE and YOTOPROOF. These map to byte arrays, not
    ''' strings.
    ''' </summary>
    Public Class T1_MOSHIDESYO
        ''' <summary>
        ''' NENGETSU and MOSHIDENO are VarWChar here and in T7 and T8. T3 also declares MOSHIDENO
        ''' but pairs it with NENGETSUDO instead of NENGETSU.
        ''' </summary>
        Public Const NENGETSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TANTOCODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SYANAINO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOHOUHOU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const BUSHO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const SHIMEI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MAIL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TEL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const FAXNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SHANAINAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const JIGNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const JIGADDRESS As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const BUTSUNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        ''' <summary>
        ''' KOUZOFILE is LongVarBinary, which maps to Byte(). Content passed under this type goes as
        ''' raw bytes, with no text encoding applied.
        ''' </summary>
        Public Const KOUZOFILE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarBinary
        Public Const SEIJYO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const SOSEI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' MOSRYO is Decimal. These constants carry only the OleDbType, so this class sets no
        ''' precision, scale or size for any of the seven Decimal fields of T1.
        ''' </summary>
        Public Const MOSRYO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        Public Const NENDO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const YOTO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const LOCNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' KOZOCODE1 to KOZOCODE19 are nineteen numbered VarWChar constants. Each one is declared
        ''' by hand, so adding a twentieth means adding another line here.
        ''' </summary>
        Public Const KOZOCODE1 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE2 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE3 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE4 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE5 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE6 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE7 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE8 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE9 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE10 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE11 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE12 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE13 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE14 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE15 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE16 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE17 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE18 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KOZOCODE19 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' YOTOCODE1 and YOTOCODE2 are two numbered VarWChar fields. T8_MOSHIDEYOTO instead
        ''' declares a single YOTOCODE next to a Decimal RNBN.
        ''' </summary>
        Public Const YOTOCODE1 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const YOTOCODE2 As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SANKO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        ''' <summary>
        ''' The ZEN_ fields do not share one type: ZEN_MOHOUHOU, ZEN_UKENO and ZEN_KAJISSEKI are
        ''' VarWChar, while ZEN_KAKUNIN, ZEN_JISSEKI and the two ZEN_KANKYO_ fields are Decimal.
        ''' </summary>
        Public Const ZEN_MOHOUHOU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const ZEN_UKENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const ZEN_KAKUNIN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        Public Const ZEN_JISSEKI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' ZEN_KAJISSEKI is VarWChar although ZEN_JISSEKI just above is Decimal, so a value passed
        ''' under ZEN_KAJISSEKI is text.
        ''' </summary>
        Public Const ZEN_KAJISSEKI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' KASRYO is Decimal, the same type as MOSRYO.
        ''' </summary>
        Public Const KASRYO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' JOTAIFLG, SOSHINFLG and ERRFLG are VarWChar like DELFLG. Every constant in the file
        ''' whose name ends in FLG is text-typed.
        ''' </summary>
        Public Const JOTAIFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SOSHINFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const ERRFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' URAGAKI is the second LongVarBinary field. It sits among the text flags but takes a
        ''' Byte(), like KOUZOFILE.
        ''' </summary>
        Public Const URAGAKI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarBinary
        Public Const DELFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' HOJINNO and the fourteen constants after it come after the TOROKUID–UPDPGID group.
        ''' Declaration order has no runtime effect, so new fields can be placed anywhere in the
        ''' class.
        ''' </summary>
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UKENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' ZEN_KANKYO_KAKUNIN and ZEN_KANKYO_JISSEKI are Decimal. KANKYO_KAKUNIN further down is
        ''' Decimal too, matching ZEN_KANKYO_KAKUNIN.
        ''' </summary>
        Public Const ZEN_KANKYO_KAKUNIN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        Public Const ZEN_KANKYO_JISSEKI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' MOLFILE, together with SUBFILE and YOTOPROOF below, makes up the remaining three
        ''' LongVarBinary fields of this class.
        ''' </summary>
        Public Const MOLFILE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarBinary
        ''' <summary>
        ''' MOSHIDEKIND is VarWChar in each of the five classes that declare it: T1, T3, T4, T7 and
        ''' T8.
        ''' </summary>
        Public Const MOSHIDEKIND As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const POLYMER As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const PRINCIPAL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MATERIAL As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const PROCESSNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const VERSION As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SUBFILE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarBinary
        Public Const YOTOPROOF As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarBinary
        Public Const KANKYO_KAKUNIN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' YOTOADD_UKENO is VarWChar, like UKENO and ZEN_UKENO in this class and UKENO in
        ''' T3_JYURI_INFO.
        ''' </summary>
        Public Const YOTOADD_UKENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' T2_JYURI_HEAD holds every constant of T6_SOSHINKANRI with the same types, plus MOSHIDESU and
    ''' JYUSHINTIME.
    ''' </summary>
    Public Class T2_JYURI_HEAD
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const NENGETSUDO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' SOSHINSU and MOSHIDESU are Integer, a 32-bit signed type, so values above 2,147,483,647
        ''' do not fit. SOSHINSU is Integer in T3 and T6 as well.
        ''' </summary>
        Public Const SOSHINSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Integer
        Public Const MOSHIDESU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Integer
        ''' <summary>
        ''' JYUSHINTIME is VarWChar, not DBTimeStamp like TOROKUDATE and UPDDATE. A value passed
        ''' under it is therefore text, which the provider does not treat as a date.
        ''' </summary>
        Public Const JYUSHINTIME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class

    ''' <summary>
    ''' T3_JYURI_INFO declares MOSHIDENO and UKENO, which T1_MOSHIDESYO also declares. It also holds
    ''' the KAICODE, NENGETSUDO and SOSHINSU it shares with T2 and T6, each with the same type.
    ''' </summary>
    Public Class T3_JYURI_INFO
        Public Const MOSHIDENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const NENGETSUDO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SOSHINSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Integer
        ''' <summary>
        ''' SYORIKEKKA is VarWChar, while SEKOU below is LongVarWChar and is the only long text
        ''' field in this class.
        ''' </summary>
        Public Const SYORIKEKKA As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UKENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const SEKOU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' MOSHIDEKIND and HOJINNO here follow the TOROKUID–UPDPGID group, unlike T7 and T8, where
        ''' they come first. The order affects nothing at runtime.
        ''' </summary>
        Public Const MOSHIDEKIND As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' T4_LOGONINFO is the only class without the TOROKUID–UPDPGID group, and it also has no
    ''' DELFLG. All seven of its constants are VarWChar.
    ''' </summary>
    Public Class T4_LOGONINFO
        Public Const TANTOCODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' LOGONTIME is VarWChar, so unlike the DBTimeStamp fields in other classes, a value passed
        ''' under it is text.
        ''' </summary>
        Public Const LOGONTIME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' NEN and TSUKI are two separate VarWChar fields. By contrast, T1, T7 and T8 declare a
        ''' single NENGETSU, and T2, T3 and T6 a single NENGETSUDO.
        ''' </summary>
        Public Const NEN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TSUKI As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDEKIND As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class

    ''' <summary>
    ''' T5_HANYOU_CODE has no KAICODE, HOJINNO or MOSHIDEKIND. Apart from DELFLG and the shared
    ''' group, it holds KBNID, KBNNAME, CODE and HANYOUNAME.
    ''' </summary>
    Public Class T5_HANYOU_CODE
        Public Const KBNID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KBNNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const CODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' HANYOUNAME is the only LongVarWChar field in this class, while KBNID, KBNNAME and CODE
        ''' are VarWChar.
        ''' </summary>
        Public Const HANYOUNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        Public Const DELFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' Every constant of T6_SOSHINKANRI also appears in T2_JYURI_HEAD with the same type. A type
    ''' change made to only one of the two classes would break that match.
    ''' </summary>
    Public Class T6_SOSHINKANRI
        Public Const KAICODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const NENGETSUDO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' SOSHINSU is the only Integer in this class. Apart from the two DBTimeStamp fields,
        ''' everything else here is VarWChar.
        ''' </summary>
        Public Const SOSHINSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Integer
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
    ''' <summary>
    ''' T7_MOSHIDESEIBUN and T8_MOSHIDEYOTO open with the same five constants, NENGETSU, MOSHIDENO,
    ''' HOJINNO, MOSHIDEKIND and RNBN, typed the same way, and neither class has DELFLG.
    ''' </summary>
    Public Class T7_MOSHIDESEIBUN
        Public Const NENGETSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDEKIND As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' RNBN is Decimal in both T7 and T8, not Integer, so whole numbers passed under it still
        ''' go as Decimal.
        ''' </summary>
        Public Const RNBN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' KASHINNO is VarWChar, while KASHINNAME below is LongVarWChar, the only long text field
        ''' in this class.
        ''' </summary>
        Public Const KASHINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const KASHINNAME As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.LongVarWChar
        ''' <summary>
        ''' MINCONTENT and MAXCONTENT are both Decimal, so they accept fractional values such as
        ''' 0.5. This class holds only types, so nothing here keeps MINCONTENT at or below
        ''' MAXCONTENT.
        ''' </summary>
        Public Const MINCONTENT As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        Public Const MAXCONTENT As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class

    ''' <summary>
    ''' T8_MOSHIDEYOTO has 15 constants: the five it shares with T7, then YOTOCODE and OLDFLG, then
    ''' the shared TOROKUID–UPDPGID group.
    ''' </summary>
    Public Class T8_MOSHIDEYOTO
        Public Const NENGETSU As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDENO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const HOJINNO As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const MOSHIDEKIND As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const RNBN As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.Decimal
        ''' <summary>
        ''' YOTOCODE is VarWChar, the same type as YOTOCODE1 and YOTOCODE2 in T1_MOSHIDESYO.
        ''' </summary>
        Public Const YOTOCODE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' OLDFLG is VarWChar, like every other constant in the file whose name ends in FLG.
        ''' </summary>
        Public Const OLDFLG As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const TOROKUPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const TOROKUPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        Public Const UPDDATE As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.DBTimeStamp
        Public Const UPDPCID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
        ''' <summary>
        ''' UPDPGID closes the group here, as in every class that has it. Unlike M1, M3, T1, T2, T3
        ''' and T6, this class declares no HOJINNO after the group.
        ''' </summary>
        Public Const UPDPGID As System.Data.OleDb.OleDbType = System.Data.OleDb.OleDbType.VarWChar
    End Class
End Class
