' Produces a SMILES string for a mol file by copying the file into a new temp folder, running a
' command script on that folder and the copy, and then reading the copy back as CSV. The result is
' the second field of the last row of smiles.csv after the script has run. Deleting the folder is
' handed to a background task, so the function returns without waiting for it.
Imports System.IO

Public Class SmilesTrance

    ''' <summary>
    ''' SmilesTrancefile path
    ''' </summary>
    Private Const FILE_PATH As String = ".\SmilesTrance.cmd"

    ''' <summary>
    ''' smiles文字列をファイル保存する
    ''' </summary>
    Public Shared Function SmilesTranceForMol(ByVal molFilePath As String) As String

        Dim _smilesStr As String = String.Empty
        Dim _outputFilePath As String
        Dim FoulderPath As String = String.Empty

        Try
            ' The time and a new GUID in the folder name give each call its own folder under the
            ' temp path.
            FoulderPath = System.IO.Path.Combine(System.IO.Path.GetTempPath, "FSM" + DateTime.Now.ToString("yyyyMMddHHmmss") + Guid.NewGuid().ToString("N"))
            System.IO.Directory.CreateDirectory(FoulderPath)

            _outputFilePath = System.IO.Path.Combine(FoulderPath, "smiles.csv")

            System.IO.File.Copy(molFilePath, _outputFilePath)

            'smiles文字列トレース
            Trance(FoulderPath, _outputFilePath)

            Using tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser(_outputFilePath)
                tfp.Delimiters = New String() {","}

                While Not tfp.EndOfData
                    ' Each row overwrites the value from the row before, so only the last row's
                    ' second field (index 1) is kept, and an empty file leaves String.Empty.
                    _smilesStr = tfp.ReadFields(1)
                End While
            End Using

        Finally
            ' The folder is deleted on a thread-pool task so the caller is not held up by the
            ' retry pauses.
            Task.Run(Sub() DeleteFolder(FoulderPath))

        End Try

        Return _smilesStr

    End Function

    ''' <summary>
    ''' smiles文字列トレース
    ''' </summary>
    Private Shared Sub Trance(moFolderPath As String, outputFilePath As String)

        'Trace実行
        Dim p As Process
        p = System.Diagnostics.Process.Start(New ProcessStartInfo() With {
                                                .FileName = FILE_PATH,
                                                .Arguments = """" + moFolderPath + """ """ + outputFilePath + """",
                                                .CreateNoWindow = True,
                                                .UseShellExecute = False})
        ' プロセスの終了を待つ
        p.WaitForExit()
        p.Close()

    End Sub

    ''' <summary>
    ''' フォルダ削除 最大10回
    ''' </summary>
    ''' <param name="path">削除するフォルダ(サブフォルダは内包している必要あり)</param>
    Private Shared Sub DeleteFolder(path As String, Optional count As Integer = 1)
        Try
            My.Computer.FileSystem.DeleteDirectory(path, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch
            ' Calls with count from 1 to 11 are made, which gives up to eleven attempts with a
            ' one-second pause between them, after which the error is dropped.
            If count <= 10 Then
                Threading.Thread.Sleep(1000)
                DeleteFolder(path, count + 1)
            End If
        End Try

    End Sub
End Class
