' Runs form event handlers under one shared error trap: a derived form hands DoProc a delegate for
' its handler, the event's sender and args, and a name used in the log. Overloads cover plain,
' paint, DataGridView cell, cell painting, key press, cell mouse and editing-control-showing
' events. The compiler picks one by the type of the event args, and each matches a delegate type
' declared at the end of the class. Business errors are logged and shown as a shortened warning;
' any other exception is logged with its stack trace and replaced on screen by a fixed message.
' The class also declares Win32 window-menu functions and command constants.
#Region "Import"

Imports System.Windows.Forms

Imports log4net

#End Region

Public Class ZalvonoBaseForm
#Region "Constant"

    ''' <summary>
    ''' Shown for every non-business exception instead of ex.Message; the message and stack trace go
    ''' only to the log.
    ''' </summary>
    Private Const ERR_MESSAGE As String = "処理が異常終了しました。詳細はログを確認してください。"
    ''' <summary>
    ''' Same title as ERR_MSGBOX_TITLE, so the two boxes are told apart by icon (Exclamation vs
    ''' Error) and by text.
    ''' </summary>
    Private Const WARN_MSGBOX_TITLE As String = "エラー"
    Private Const ERR_MSGBOX_TITLE As String = "エラー"

#End Region

#Region "Event"

    ''' <summary>
    ''' The entry is logged at Info before the handler runs, so the log shows which handler started
    ''' ahead of any failure line for it.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcDelegate, ByVal sender As Object, ByVal e As System.EventArgs, ByVal methodName As String)
        Try

            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            ' Catch order matters: VB uses the first Catch whose type matches, so
            ' BusinessException must be tested before the Exception clause below. Only the
            ' displayed text is trimmed by Utils.CutOverLines with Constants.DISP_MESSAGE_LINES;
            ' the log line keeps the full resultMessage.
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            ' Multi-line record: "{0} Message：{1}", a newline, "StackTrace：", a newline, then the
            ' trace as {2}.
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other overloads, the two paint variants write no Info entry; only failures reach
    ''' the log.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcPaintDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal methodName As String)
        Try
            procDgt.Invoke(sender, e)

        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Protected Sub DoProc(ByVal procDgt As ProcDataGridViewCellDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs, ByVal methodName As String)
        Try
            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Protected Sub DoProc(ByVal procDgt As ProcDataGridViewCellPaintingDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs, ByVal methodName As String)
        Try
            procDgt.Invoke(sender, e)

        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Logs at Info on every key press routed through it, so each typed character adds a log line.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcKeyPressDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal methodName As String)
        Try
            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Takes DataGridViewCellMouseEventArgs, so it fits any grid cell mouse event with that args
    ''' type, not only column header clicks.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcDataGridViewColumnHeaderMouseClickDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs, ByVal methodName As String)
        Try
            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Wraps the grid's EditingControlShowing event, raised when a cell's editing control is about
    ''' to be shown, in the same log-and-trap pattern.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcDataGridViewEditingControlShowingDelegate, ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs, ByVal methodName As String)
        Try
            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            LogManager._logger.ErrorFormat("{0} Message：{1}", methodName, ex.resultMessage)
            MessageBox.Show(Utils.CutOverLines(ex.resultMessage, Constants.DISP_MESSAGE_LINES), WARN_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            LogManager._logger.ErrorFormat("{0} Message：{1}" & ControlChars.NewLine &
                                           "StackTrace：" & ControlChars.NewLine &
                                           "{2}", methodName, ex.Message, ex.StackTrace)
            MessageBox.Show(ERR_MESSAGE, ERR_MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Delegate"
    ''' <summary>
    ''' Each delegate has the (sender, e) shape of the matching WinForms event handler, so overload
    ''' resolution on DoProc picks the version by the type of e.
    ''' </summary>
    Protected Delegate Sub ProcDelegate(ByVal sender As Object, ByVal e As EventArgs)
    Protected Delegate Sub ProcPaintDelegate(ByVal sender As Object, ByVal e As PaintEventArgs)
    Protected Delegate Sub ProcDataGridViewCellDelegate(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
    Protected Delegate Sub ProcDataGridViewCellPaintingDelegate(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
    Protected Delegate Sub ProcKeyPressDelegate(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Protected Delegate Sub ProcDataGridViewColumnHeaderMouseClickDelegate(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
    Protected Delegate Sub ProcDataGridViewEditingControlShowingDelegate(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
#End Region


#Region "ウインドウのクローズボタン使用不可"

    ''' <summary>
    ''' Win32 GetSystemMenu: with bRevert 0 it returns a handle to the window's system menu that can
    ''' then be changed; a nonzero value resets the menu to the default.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("USER32.DLL")> Private Shared Function GetSystemMenu(ByVal hWnd As IntPtr,
                     ByVal bRevert As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Win32 RemoveMenu: deletes an item from a menu. wFlags says whether nPosition is a command ID
    ''' or a zero-based position, and a nonzero return means success.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("USER32.DLL")> Private Shared Function RemoveMenu(ByVal hMenu As IntPtr,
                     ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    End Function

    ''' <summary>
    ''' SC_CLOSE is the system-menu command ID for Close. Passed as nPosition together with
    ''' MF_BYCOMMAND (0), RemoveMenu treats it as a command ID rather than a position.
    ''' </summary>
    Private Shared SC_CLOSE As Integer = &HF060
    Private Shared MF_BYCOMMAND As Integer = &H0

#End Region
End Class
