' Stand-in for the corporate-info (hojin-info) SPARQL endpoint that Common.HojinInfo queries.
' It serves 127.0.0.1 only, reads the 法人番号 literal and the graph from the query, looks the
' number up in hojin.csv beside it and answers CSV as HojinInfo reads it: a header line, then a
' value line when the number is found.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web

Public Class Server

    Private ReadOnly listener As New HttpListener
    Private ReadOnly rows As New Dictionary(Of String, String())

    ''' <summary>
    ''' Usage: HojinInfoSparql.exe [port]; HojinInfo's setting is then
    ''' http://127.0.0.1:port/sparql?default-graph-uri=&amp;query=
    ''' </summary>
    Public Shared Sub Main(args As String())
        Dim server As New Server(If(args.Length > 0, CInt(args(0)), 8089))
        Console.WriteLine("Listening on " & server.listener.Prefixes.First)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(port As Integer)
        For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hojin.csv")).Skip(1)
            Dim fields() As String = line.Split(","c)
            rows(fields(0)) = fields
        Next
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Answer(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = listener.EndGetContext(result)
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is HttpListenerException
            Return
        End Try
        listener.BeginGetContext(AddressOf Answer, Nothing)

        Dim query As String = HttpUtility.ParseQueryString(context.Request.Url.Query, Encoding.UTF8)("query")
        Dim graph As Match = Regex.Match(If(query, ""), "FROM <http://hojin-info\.go\.jp/graph/(\w+)>")
        Dim number As Match = Regex.Match(If(query, ""), "ic:識別値 ""((?:[^""\\]|\\.)*)""")
        Dim csv As New StringBuilder
        Dim fields() As String = Nothing
        If graph.Groups(1).Value = "hojin" Then
            csv.Append("""b"",""c""" & vbLf)
            If rows.TryGetValue(Regex.Unescape(number.Groups(1).Value), fields) Then
                csv.Append("""" & fields(1) & """,""" & fields(2) & """" & vbLf)
            End If
        ElseIf graph.Groups(1).Value = "todokede" Then
            csv.Append("""b""" & vbLf)
            If rows.TryGetValue(Regex.Unescape(number.Groups(1).Value), fields) Then
                csv.Append("""" & fields(3) & """" & vbLf)
            End If
        Else
            context.Response.StatusCode = 400
        End If

        Dim body() As Byte = Encoding.UTF8.GetBytes(csv.ToString())
        context.Response.ContentType = "text/csv; charset=utf-8"
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

End Class
