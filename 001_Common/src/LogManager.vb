' Holds one shared log4net logger and the message formats used with it. It also stores user, PC
' and program IDs as log4net global context properties, which log layouts can read by the key
' constants.
Imports log4net

Public Class LogManager

    '******************************************************
    '  定数定義
    '******************************************************

    'ログフォーマット設定(グローバルコンテキストキー)
    Public Const PROPERTY_USERID As String = "userId"
    Public Const PROPERTY_PCID As String = "pcId"
    Public Const PROPERTY_PROGRAMID As String = "pgId"
    ''' <summary>
    ''' Format strings for ILog's Format methods. The exception format takes method name, message
    ''' and stack trace in that order, as CsvManager passes them.
    ''' </summary>
    Public Const MSG_INFO_FORMAT As String = "{0}"
    Public Const MSG_WARN_FORMAT As String = "{0} Message：{1}"
    Public Const MSG_EXCEPTION_FORMAT As String = "{0} Message：{1}" & vbCrLf & "StackTrace：" & vbCrLf & "{2}"

    ''' <summary>
    ''' Created once when the class is first used, named after LogManager itself, and shared by
    ''' every caller that logs through it.
    ''' </summary>
    Public Shared _logger As ILog = log4net.LogManager.GetLogger(Reflection.MethodBase.GetCurrentMethod().DeclaringType) ' Common.vb用 ロガー宣言

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ログマネージャークラス　userId設定(ELogの形式、ロガー名 + 日付 + メッセージ)
    ''' </summary>
    ''' <param name="userId">
    '''     ユーザーID
    ''' </param>
    ''' --------------------------------------------------------------------------------
    Public Shared Sub SetLogPropertyUserId(ByVal userId As String)
        ' GlobalContext properties are process-wide, so each setter changes the value for all
        ' threads and all later log events until it is set again.
        GlobalContext.Properties(PROPERTY_USERID) = userId
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ログマネージャークラス　pcId設定(ELogの形式、ロガー名 + 日付 + メッセージ)
    ''' </summary>
    ''' <param name="pcId">
    '''     PC ID
    ''' </param>
    ''' --------------------------------------------------------------------------------
    Public Shared Sub SetLogPropertyPcId(ByVal pcId As String)
        GlobalContext.Properties(PROPERTY_PCID) = pcId
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ログマネージャークラス　pgId設定(ELogの形式、ロガー名 + 日付 + メッセージ)
    ''' </summary>
    ''' <param name="pgId">
    '''     プログラムID
    ''' </param>
    ''' --------------------------------------------------------------------------------
    Public Shared Sub SetLogPropertyPgId(ByVal pgId As String)
        GlobalContext.Properties(PROPERTY_PROGRAMID) = pgId
    End Sub

End Class
