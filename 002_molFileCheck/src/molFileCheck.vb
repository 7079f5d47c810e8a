' Checks a mol file and three number fields, copies the file into a chosen output folder under a
' name built from those fields, and shows a preview of its structure drawing. CHECK_BTN_Click runs
' ValidateCheck, then the style and InChI checks of the shared Check object, then the copy. Its
' Finally block writes the log and the copy history for the session, moves MOSHIDENO to the next
' number after a clean copy, and redraws the preview into a TMP folder. PIC_OUTPUT_BTN_Click and
' OutputMolPic need the form-level checkResult and the TMP/tmp.png left by that run, so a check
' must come before an image export. Closing the form deletes the TMP folder.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Security.Permissions
Imports System.Text
Imports System.Text.RegularExpressions
Imports MolFileCheckCommon

Public Class molFileCheck
    Private check As New Check
    Private msg As New Messages
    ''' <summary>
    ''' ValidateCheck demands these exact lengths, so the name has a 19-character stem: 13 + 2 + 4
    ''' digits before ".mol".
    ''' </summary>
    Private Const HOJINNO_LENGTH As Integer = 13
    Private Const NENDO_LENGTH As Integer = 2
    Private Const MOSHIDENO_LENGTH As Integer = 4
    ''' <summary>
    ''' Shared by the check button, ValidateCheck and the image button. ValidateCheck and
    ''' PIC_OUTPUT_BTN_Click start it afresh, and the Check methods append their warnings and errors
    ''' to it.
    ''' </summary>
    Private errorMessage As StringBuilder
    ''' <summary>
    ''' Records how the copy step ended. It picks which lines the log gets in the Finally block, and
    ''' only NONE moves MOSHIDENO to the next number.
    ''' </summary>
    Private Enum FileCopyError
        NONE = 0
        ACCESS_ERROR
        USING_ERROR
    End Enum
    ''' <summary>
    ''' %1, %2 and %3 are replaced by the file path, by OK, Warning or Error, and by the collected
    ''' messages. The result replaces the log box text on each check.
    ''' </summary>
    Private LOG_MESSAGE As String = _
        "[molファイル] %1" & Environment.NewLine & _
        "[チェック結果] %2" & Environment.NewLine & _
        "[メッセージ] %3" & Environment.NewLine
    Private HISTORY_SECTION_LABEL As String = "[molファイルのコピー元とコピー先の履歴]" & Environment.NewLine
    ''' <summary>
    ''' Lives as long as the form, so the history section lists every successful copy made in this
    ''' session, oldest first.
    ''' </summary>
    Private historyBuff As New StringBuilder

    ''' <summary>
    ''' Evaluated once when the form is built, so it points at TMP under the current directory of
    ''' that moment. The folder is deleted and recreated on each non-error check and removed on
    ''' close.
    ''' </summary>
    Private exportFolderPath As String = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "TMP"
    Private Const PIC_NAME As String = "tmp.png"
    ''' <summary>
    ''' Holds the result of the last check and stays empty until a check has run, which
    ''' PIC_OUTPUT_BTN_Click reads as "not checked yet". The check handler's local variable of the
    ''' same name hides this field until the end of its Finally.
    ''' </summary>
    Private checkResult As String = ""
    Private Const EXT_PNG As String = ".png"
    Private Sub molFileCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UKENO_LBL.Text = String.Empty
        ofdMolFile.Filter = "Mol File(*.mol)|*.mol"
    End Sub
    Private Sub FILE_REF_BTN_Click(sender As Object, e As EventArgs) Handles FILE_REF_BTN.Click
        If Not ofdMolFile.ShowDialog() = DialogResult.OK Then
            Exit Sub
        End If
        FILE_PATH.Text = ofdMolFile.FileName
    End Sub

    Private Sub FOLDER_REF_BTN_Click(sender As Object, e As EventArgs) Handles FOLDER_REF_BTN.Click
        If Not fbdOutput.ShowDialog() = DialogResult.OK Then
            Exit Sub
        End If
        FOLDER_PATH.Text = fbdOutput.SelectedPath
    End Sub

    ''' <summary>
    ''' An Exit Sub inside the Try still runs the Finally, so every outcome is logged with its
    ''' result, including failed input checks.
    ''' </summary>
    Private Sub CHECK_BTN_Click(sender As Object, e As EventArgs) Handles CHECK_BTN.Click
        Dim checkResult As String = "OK"
        Dim outputFileName As String = String.Empty
        Dim copyError As FileCopyError = FileCopyError.NONE
        Dim orgMolFile As String = FILE_PATH.Text
        UKENO_LBL.Text = String.Empty
        Try
            ' 入力チェック 
            ValidateCheck()
            ' Input errors stop the run here, before any file is touched; the log still shows
            ' Error.
            If errorMessage.Length > 0 Then
                checkResult = "Error"
                MessageBox.Show(errorMessage.ToString)
                Exit Sub
            End If
            ' Starts empty again, so only the messages from the Check calls follow.
            errorMessage = New StringBuilder
            ' A False return is an error. True with messages appended means warnings only: the
            ' result drops from OK to Warning, but the run continues.
            If Not check.MolFileStyleCheck(orgMolFile, errorMessage, True) Then
                checkResult = "Error"
                Exit Sub
            End If
            If errorMessage.Length > 0 Then
                LOG.AppendText(errorMessage.ToString)
                checkResult = "Warning"
            End If
            Dim inchi As String = String.Empty
            ' The InChI string is not used further; only whether the conversion succeeds decides
            ' if the copy goes ahead.
            If Not check.MolFileChengeInChI(orgMolFile, inchi, errorMessage) Then
                checkResult = "Error"
                Exit Sub
            End If

            ' 「法人番号」「年度」「申出番号」を使用して、ファイル名をリネームしコピー処理
            Dim permission As New FileIOPermission( _
                FileIOPermissionAccess.Write, FOLDER_PATH.Text)
            ' If write access to the output folder is refused, this throws SecurityException,
            ' which the outer Catch turns into ACCESS_ERROR while checkResult stays OK.
            permission.Demand()
            ' Example: HOJINNO 1234567890123, NENDO 24 and MOSHIDENO 0007 give
            ' 1234567890123240007.mol in the output folder.
            outputFileName = FOLDER_PATH.Text & Path.DirectorySeparatorChar & _
                    HOJINNO.Text & NENDO.Text & MOSHIDENO.Text & ".mol"
            If File.Exists(outputFileName) Then
                Try
                    ' Opening and at once closing the existing file works as a probe. If the file
                    ' cannot be opened, this throws before the overwrite, and the run is marked
                    ' USING_ERROR rather than Error.
                    Using fs As New FileStream(outputFileName, FileMode.Open)
                    End Using
                    File.Copy(orgMolFile, outputFileName, True)
                Catch ex As Exception
                    MessageBox.Show(Messages.MESSAGES("CGE007"))
                    copyError = FileCopyError.USING_ERROR
                End Try
            Else
                File.Copy(orgMolFile, outputFileName)
            End If

        Catch ex As System.Security.SecurityException
            ' A refused access is reported but not counted as a check error, so the Finally block
            ' still fills in the label, the log and the preview.
            MessageBox.Show(Messages.MESSAGES("CGE007"))
            copyError = FileCopyError.ACCESS_ERROR
        Catch ex As Exception
            ' Any other failure, such as a copy that the output folder refuses, is logged as an error.
            checkResult = "Error"
            errorMessage.Append(ex.Message)
        Finally
            LOG.Text = LOG_MESSAGE.Replace("%1", FILE_PATH.Text).Replace("%2", checkResult).Replace("%3", errorMessage.ToString)
            ' The number label and the copy report are written for OK and Warning, even when the
            ' copy itself failed.
            If Not checkResult = "Error" Then
                UKENO_LBL.Text = HOJINNO.Text & NENDO.Text & MOSHIDENO.Text & ".mol"
                ' コピー成功しているか確認
                LOG.AppendText(Environment.NewLine)
                Select Case copyError
                    Case FileCopyError.NONE
                        LOG.AppendText(Messages.MESSAGES("CGI001").Replace("%1", outputFileName))
                        ' The history records only successful copies, each stamped with the local
                        ' time.
                        historyBuff.AppendLine(DateTime.Now.ToString("--- yyyy/MM/dd HH:mm:ss -------"))
                        historyBuff.Append("  ").AppendLine(FILE_PATH.Text)
                        historyBuff.Append("   →  ").AppendLine(outputFileName)
                        ' 申出番号をインクリメント
                        If Integer.Parse(MOSHIDENO.Text) + 1 > 9999 Then
                            MOSHIDENO.Text = "0001"
                        Else
                            MOSHIDENO.Text = (Integer.Parse(MOSHIDENO.Text) + 1).ToString.PadLeft(MOSHIDENO_LENGTH, "0"c)
                        End If
                    Case FileCopyError.ACCESS_ERROR
                        LOG.AppendText(Messages.MESSAGES("CGE007"))
                        LOG.AppendText(Messages.MESSAGES("CGE004").Replace("%1", outputFileName))

                    Case FileCopyError.USING_ERROR
                        LOG.AppendText(Messages.MESSAGES("CGE007"))
                        LOG.AppendText(Messages.MESSAGES("CGE005").Replace("%1", outputFileName))
                End Select
                LOG.AppendText(Environment.NewLine)
            End If
            LOG.AppendText(Environment.NewLine)
            LOG.AppendText(HISTORY_SECTION_LABEL)
            LOG.AppendText(historyBuff.ToString)

            Try
                ' The preview is drawn from the source file path, not from the copy, so it still
                ' appears when the copy failed without the result being Error.
                If Not checkResult = "Error" Then
                    ' フォルダがあれば削除して再作成
                    If Directory.Exists(exportFolderPath) Then
                        Directory.Delete(exportFolderPath, True)
                        ' 消すだけだとロックがかかるので少し待つ
                        System.Threading.Thread.Sleep(10)
                    End If
                    Directory.CreateDirectory(exportFolderPath)
                    Dim picFullPath As String = exportFolderPath & Path.DirectorySeparatorChar & PIC_NAME
                    ' Renders into the fixed tmp.png that OutputMolPic later reads back.
                    Common.MolDrawing.Drawing(FILE_PATH.Text, picFullPath)
                    KOZOUSHIKI_PIC.SizeMode = PictureBoxSizeMode.Zoom
                    ' ImageLocation loads the picture from this path. Failures while drawing or
                    ' handling the folder are shown in a message box and do not change the check
                    ' result.
                    KOZOUSHIKI_PIC.ImageLocation = picFullPath

                Else
                    ' エラー時は画像非表示
                    KOZOUSHIKI_PIC.ImageLocation = String.Empty
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Copies this run's result into the form field that PIC_OUTPUT_BTN_Click checks; this
            ' happens even after an early exit.
            Me.checkResult = checkResult
        End Try
    End Sub
    ''' <summary>
    ''' Collects every input problem into a fresh errorMessage instead of stopping at the first, so
    ''' one message box can list them all; an empty builder means the inputs passed.
    ''' </summary>
    Private Sub ValidateCheck()
        errorMessage = New StringBuilder
        ' molファイル
        If String.IsNullOrEmpty(FILE_PATH.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "molファイル"))
        Else
            If Not File.Exists(FILE_PATH.Text) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE002").Replace("%1", "molファイル"))
            End If
            ' The extension comparison is case-sensitive, so a name ending in .MOL gets the same
            ' message as an empty path.
            If Not ".mol".Equals(Path.GetExtension(FILE_PATH.Text)) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "molファイル"))
            End If
        End If

        ' 出力先
        If String.IsNullOrEmpty(FOLDER_PATH.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "出力先フォルダ"))
        ElseIf Not Directory.Exists(FOLDER_PATH.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE002").Replace("%1", "出力先フォルダ"))
        End If

        ' 法人番号
        If String.IsNullOrEmpty(HOJINNO.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "法人番号"))
        Else
            ' The length and digit tests are independent. "12345" fails only the length test,
            ' "12345678901AB" fails only the digit test, and "12a" fails both.
            If HOJINNO.Text.Length <> HOJINNO_LENGTH Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE006").Replace("%1", "法人番号").Replace("%2", HOJINNO_LENGTH.ToString))
            End If
            If Not Regex.IsMatch(HOJINNO.Text, "^\d+$") Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE003").Replace("%1", "法人番号"))
            End If
        End If

        ' 年度
        If String.IsNullOrEmpty(NENDO.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "年度"))
        Else
            If NENDO.Text.Length <> NENDO_LENGTH Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE006").Replace("%1", "年度").Replace("%2", NENDO_LENGTH.ToString))
            End If
            If Not Regex.IsMatch(NENDO.Text, "^\d+$") Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE003").Replace("%1", "年度"))
            End If
        End If

        ' 申出番号
        If String.IsNullOrEmpty(MOSHIDENO.Text) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "申出番号"))
        Else
            If MOSHIDENO.Text.Length <> MOSHIDENO_LENGTH Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE006").Replace("%1", "申出番号").Replace("%2", MOSHIDENO_LENGTH.ToString))
            End If
            If Not Regex.IsMatch(MOSHIDENO.Text, "^\d+$") Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE003").Replace("%1", "申出番号"))
            End If
        End If

    End Sub

    Private Sub FILE_PATH_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles FILE_PATH.DragEnter
        ' Only the first dropped file is examined. For any other extension, including an
        ' upper-case .MOL, Effect keeps its default and the drop is refused.
        If e.Data.GetDataPresent(System.Windows.Forms.DataFormats.FileDrop) Then
            Dim fileName() As String = _
                 CType(e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop, False), String())
            If ".mol".Equals(Path.GetExtension(fileName(0))) Then
                e.Effect = DragDropEffects.Copy
            End If
        End If
    End Sub

    Private Sub FILE_PATH_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles FILE_PATH.DragDrop
        Dim fileName() As String = _
             CType(e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop, False), String())
        ' In a drop of several files, only the first is taken.
        FILE_PATH.Text = fileName(0)
    End Sub

    Private Sub PIC_OUTPUT_BTN_Click(sender As Object, e As EventArgs) Handles PIC_OUTPUT_BTN.Click

        Try
            ' Disabling the form blocks further clicks during the export; the Finally block
            ' enables it again on every exit.
            Me.Enabled = False
            ' 入力チェック
            errorMessage = New StringBuilder
            ' 出力先
            If String.IsNullOrEmpty(FOLDER_PATH.Text) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE001").Replace("%1", "出力先フォルダ"))
            ElseIf Not Directory.Exists(FOLDER_PATH.Text) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE002").Replace("%1", "出力先フォルダ"))
            End If
            ' Empty means no check has run since the form opened, and Error means the last check
            ' failed; either one blocks the export.
            If String.IsNullOrEmpty(checkResult) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE008"))
            ElseIf checkResult = "Error" Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE009"))
            End If
            If errorMessage.Length > 0 Then
                MessageBox.Show(errorMessage.ToString)
                Exit Sub
            End If

            ' Removes the extension from the label set by the last non-error check. The result is
            ' the number stamped on the image and also its file name.
            Dim ukeno As String = UKENO_LBL.Text.Replace(".mol", "")
            If OutputMolPic(ukeno) Then
                MessageBox.Show(Messages.MESSAGES("CGI002"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Me.Enabled = True
        End Try

    End Sub
    Private Function OutputMolPic(ukeno As String) As Boolean
        Dim img As Bitmap = Nothing
        Dim g As Graphics = Nothing

        Try
            ' 構造式画像に受付番号を書き込んで出力先に保存
            Dim picFullPath As String = exportFolderPath & Path.DirectorySeparatorChar & PIC_NAME
            ' tmp.png exists only after a non-error check has drawn it; without it, nothing is
            ' saved.
            If Not File.Exists(picFullPath) Then
                MessageBox.Show("構造式画像がありません。")
                Return False
            End If
            ' A Bitmap built from a file keeps that file open until it is disposed, so both
            ' objects are disposed on success and in the Catch.
            img = New Bitmap(picFullPath)
            g = Graphics.FromImage(img)

            Dim mozi As Font = New Font("ＭＳ Ｐゴシック", 12)
            ' The caption is drawn in black at the top-left corner, over the structure drawing.
            g.DrawString("受付番号 " & ukeno, mozi, Brushes.Black, 0, 0)
            mozi.Dispose()
            ' Saved next to the copied mol file with the same stem, for example
            ' 1234567890123240007.png.
            Dim imgFilePath As String = FOLDER_PATH.Text & Path.DirectorySeparatorChar & ukeno & EXT_PNG
            img.Save(imgFilePath)
            g.Dispose()
            img.Dispose()
            Return True
        Catch ex As Exception
            If g IsNot Nothing Then g.Dispose()
            If img IsNot Nothing Then img.Dispose()
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Sub molFileCheck_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed

        ' 画像用のデータがあれば削除する
        '　作業用一時フォルダ削除
        Try
            ' Errors while deleting are caught and ignored, so they do not interrupt closing.
            If Directory.Exists(exportFolderPath) Then
                Directory.Delete(exportFolderPath, True)
                ' 消すだけだとロックがかかるので少し待つ
                System.Threading.Thread.Sleep(10)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
