''' <summary>
''' Runs the command script at FILE_PATH, relative to the current directory, on the mol file and
''' output paths, and blocks until the script exits.
''' </summary>
Public Class MolDrawing

    ''' <summary>
    ''' MolDrawing file path
    ''' </summary>
    Private Const FILE_PATH As String = ".\MolDrawing.cmd"


    ''' <summary>
    ''' 図面表記化
    ''' </summary>
    Public Shared Sub Drawing(molFilePath As String, outputFilePath As String)

        'Trace実行
        Dim p As Process
        Dim startInfo = New ProcessStartInfo()

        startInfo.FileName = FILE_PATH
        ' Each path is wrapped in double quotes so a path with spaces reaches the script as one
        ' argument.
        startInfo.Arguments = """" & molFilePath & """" & " " & """" & outputFilePath & """"
        startInfo.CreateNoWindow = True
        startInfo.UseShellExecute = False

        p = System.Diagnostics.Process.Start(startInfo)
        ' プロセスの終了を待つ
        p.WaitForExit()
        p.Close()

    End Sub

End Class
