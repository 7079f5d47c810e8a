' Looks up a company by its corporate number on a public SPARQL endpoint and copies the result
' into a HojinInfoModel. GetHonjinInfo sends two GET queries in turn, and each returns CSV. The
' first fills name and address and decides success; the second adds the representative's title and
' name when present. Each query embeds the number through EscapeSparqlLiteral and is URL-encoded
' onto the base URL, which comes from the caller's configuration when set.
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Web

Public Class HojinInfo

    ' 法人インフォデータ取得URL（呼出し元プログラムの設定 HojinInfoUrl があればその値）
    Private Shared ReadOnly URL As String = If(System.Configuration.ConfigurationManager.AppSettings("HojinInfoUrl"), "https://api.hojin-info.go.jp/sparql?default-graph-uri=&query=")
    ' 法人インフォデータ取得URL後半部分
    Private Const FORMAT_AND_TIMEOUT As String = "&format=text%2Fcsv &timeout=0"

    ' SPARQLクエリの全体の長さは約1024バイト以下に制限されている。

    ''' <summary>
    ''' 法人インフォデータを取得
    ''' </summary>
    ''' <param name="hojinNo">
    ''' 法人番号
    ''' </param>
    ''' <param name="hojinInfo">
    ''' 取得した法人インフォデータを格納するオブジェクト
    ''' </param>
    ''' <returns>
    ''' 0：取得成功
    ''' 1：ネットワークなし
    ''' 2：法人インフォデータなし
    ''' </returns>
    ''' <remarks></remarks>
    Public Shared Function GetHonjinInfo(ByVal hojinNo As String, hojinInfo As HojinInfoModel, Optional connectFlg As Boolean = True) As GET_INFO_RESULT

        ' ネットワークに接続していない場合は処理終了
        If Not connectFlg Then
            Return GET_INFO_RESULT.NO_NETWORK
        End If

        ' TLSバージョンの指定
        System.Net.ServicePointManager.SecurityProtocol =
             CInt(SecurityProtocolType.Tls) Or
             CInt(SecurityProtocolType.Tls11) Or
             CInt(SecurityProtocolType.Tls12)

        Try
            ' A failure while checking the interfaces is treated the same as having no network.
            If Not System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                Return GET_INFO_RESULT.NO_NETWORK
            End If
        Catch ex As Exception
            Return GET_INFO_RESULT.NO_NETWORK
        End Try

        Dim TEMP As String
        Dim RES As Net.WebResponse
        Dim sparql As String
        Dim request As Net.WebRequest
        Dim keyStr() As String

        ' 法人番号をキーとした法人基本情報の取得
        Dim sb = New StringBuilder()
        sb.AppendLine("PREFIX hj: <http://hojin-info.go.jp/ns/domain/biz/1#>")
        sb.AppendLine("PREFIX ic: <http://imi.go.jp/ns/core/rdf#>").AppendLine("")
        sb.AppendLine("SELECT DISTINCT ?b ?c ")
        sb.AppendLine("FROM <http://hojin-info.go.jp/graph/hojin>")
        sb.AppendLine("WHERE {")
        sb.AppendLine("?s hj:法人基本情報 ?o .")
        ' The number sits inside a quoted literal, so it is escaped first to keep quotes or line
        ' breaks in it from ending the literal.
        sb.Append("?o ic:ID/ic:識別値 """).Append(EscapeSparqlLiteral(hojinNo)).AppendLine(""".")
        sb.AppendLine("?o ic:名称/ic:表記 ?b .")
        sb.AppendLine("?o ic:住所/ic:表記 ?c .")
        sb.AppendLine("}")

        ' URL用のエンコード（タブ＆改行はスペースに変換される　※スペースは%20に変換される）
        sparql = System.Web.HttpUtility.UrlEncode(sb.ToString())

        request = System.Net.WebRequest.Create(URL & sparql & FORMAT_AND_TIMEOUT)

        Try
            RES = request.GetResponse
        Catch ex As Exception
            ' URLへアクセスできない場合はネットワーク接続エラー
            Return GET_INFO_RESULT.NO_NETWORK
        End Try

        ' 変数指定が４つの場合は１行目にヘッダーが来ます。
        ' 変数指定が２つの場合は１行目に変数値が来ます。
        ' レスポンスの１行目はヘッダー（変数名）
        ' レスポンスの２行目が変数値
        TEMP = String.Empty
        Using stream As Stream = RES.GetResponseStream
            Using sr As StreamReader = New StreamReader(stream, Encoding.GetEncoding("UTF-8"))
                ' １行目はヘッダー、２行目が値
                sr.ReadLine()
                TEMP = sr.ReadLine
            End Using
        End Using

        ' ※ファイル中にLFや"区切り文字"等を含む場合は"で括られるのでファイルの内容をそのまま表示すると
        '    "ファイル中に含まれる文字列"と表示されます。ファイル出力は一度読み込んでから出力して下さい

        If TEMP Is Nothing Then
            ' データが取得できない場合は、法人インフォデータなし
            Return GET_INFO_RESULT.NO_HOJIN_DATA
        End If

        ' Quotes are stripped and the line is split on commas; fewer than two fields means no
        ' usable record.
        TEMP = TEMP.Replace("""", "")
        keyStr = TEMP.Split(","c)

        If keyStr.Length < 2 Then
            Return GET_INFO_RESULT.NO_HOJIN_DATA
        End If

        ' 法人番号
        hojinInfo.HojinNo = hojinNo
        ' 法人名
        hojinInfo.HojinName = keyStr(0)
        ' 本社所在地
        hojinInfo.Address = keyStr(1)

        ' 代表者検索
        ' 主キーを取得
        sb = New StringBuilder()
        sb.AppendLine("PREFIX hj: <http://hojin-info.go.jp/ns/domain/biz/1#>")
        sb.AppendLine("PREFIX ic: <http://imi.go.jp/ns/core/rdf#>").AppendLine("")
        sb.AppendLine("SELECT DISTINCT ?b ")
        sb.AppendLine("FROM <http://hojin-info.go.jp/graph/todokede>")
        sb.AppendLine("WHERE {")
        sb.AppendLine("?s hj:法人活動情報 ?o .")
        sb.Append("?o ic:ID/ic:識別値 """).Append(EscapeSparqlLiteral(hojinNo)).AppendLine(""".")
        sb.AppendLine("?o ic:代表者/ic:構成員/ic:氏名 _:keyName.")
        sb.AppendLine("_:keyName ic:種別 ""表示用"".")
        sb.AppendLine("_:keyName ic:姓名 ?b.")
        sb.AppendLine("}")

        ' URL用のエンコード（タブ＆改行はスペースに変換される　※スペースは%20に変換される）
        sparql = System.Web.HttpUtility.UrlEncode(sb.ToString())

        request = System.Net.WebRequest.Create(URL & sparql & FORMAT_AND_TIMEOUT)

        Try
            RES = request.GetResponse
        Catch ex As Exception
            ' URLへアクセスできない場合はネットワーク接続エラー
            Return GET_INFO_RESULT.NO_NETWORK
        End Try

        ' 変数指定が４つの場合は１行目にヘッダーが来ます。
        ' 変数指定が２つの場合は１行目に変数値が来ます。
        ' レスポンスの１行目はヘッダー（変数名）
        ' レスポンスの２行目が変数値
        Using stream As Stream = RES.GetResponseStream
            Using sr As StreamReader = New StreamReader(stream, Encoding.GetEncoding("UTF-8"))
                ' １行目はヘッダー、２行目が値
                sr.ReadLine()
                TEMP = sr.ReadLine
            End Using
        End Using

        If TEMP Is Nothing Then
            ' データが取得できない場合は、代表者データなし
            Return GET_INFO_RESULT.OK
        Else
            TEMP = TEMP.Replace("""", "")
            keyStr = TEMP.Split("　"c)

            If keyStr.Length < 2 Then
                ' 苗字＆代表者が分割できない場合は、代表者データなし
                Return GET_INFO_RESULT.OK
            Else
                ' 役職
                hojinInfo.Yakusyoku = keyStr(0)

                For i As Integer = 1 To keyStr.Length - 1
                    ' DaiShimei is extended, not replaced, so a model reused from an earlier call
                    ' keeps its old text in front.
                    hojinInfo.DaiShimei += keyStr(i)
                Next

                Return GET_INFO_RESULT.OK
            End If

        End If


    End Function

    ' SPARQL文字列リテラル用のエスケープ
    Private Shared Function EscapeSparqlLiteral(ByVal value As String) As String
        ' Backslashes are doubled first so the backslashes added for quotes and line breaks are
        ' not doubled again: a"b becomes a\"b.
        If value Is Nothing Then Return value
        Return value.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    ''' <summary>
    ''' Values are 0, 1 and 2, matching the numbers documented on GetHonjinInfo.
    ''' </summary>
    Public Enum GET_INFO_RESULT
        OK = 0
        NO_NETWORK
        NO_HOJIN_DATA
    End Enum

End Class
