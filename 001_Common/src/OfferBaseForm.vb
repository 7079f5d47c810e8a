' Wraps form event handlers in one error trap: a derived form passes its handler as a delegate,
' with the event's sender, event args and a name for the log, and DoProc invokes it. The overload
' is chosen by the type of the event args, and each overload pairs with one of the delegate types
' at the end of the class. A BusinessException is logged with its resultMessage and shown
' shortened in a warning box. Any other exception is logged with its stack trace, while the user
' sees only a fixed message.
#Region "Import"

Imports System.Windows.Forms
Imports log4net

#End Region

''' <summary>
''' Same error handling as ZalvonoBaseForm, with only the EventArgs, paint and DataGridView cell
''' overloads; no exception from the action ever reaches the caller.
''' </summary>
Public Class OfferBaseForm

#Region "Constant"

    ''' <summary>
    ''' Fixed text shown for unexpected exceptions in place of ex.Message; it sends the user to the
    ''' log, where the real message and stack trace are written.
    ''' </summary>
    Private Const ERR_MESSAGE As String = "処理が異常終了しました。詳細はログを確認してください。"
    ''' <summary>
    ''' Both box titles hold the same text, so a business error and an unexpected one differ on
    ''' screen only by icon and message.
    ''' </summary>
    Private Const WARN_MSGBOX_TITLE As String = "エラー"
    Private Const ERR_MSGBOX_TITLE As String = "エラー"

#End Region

#Region "Event"

    ''' <summary>
    ''' Logs methodName at Info level before the handler runs, so a call leaves an entry even when
    ''' it succeeds.
    ''' </summary>
    Protected Sub DoProc(ByVal procDgt As ProcDelegate, ByVal sender As Object, ByVal e As System.EventArgs, ByVal methodName As String)
        Try

            LogManager._logger.InfoFormat("{0}", methodName)
            procDgt.Invoke(sender, e)
        Catch ex As BusinessException
            ' The BusinessException clause must stay ahead of the Exception clause, because VB
            ' takes the first Catch whose type matches. The log keeps the full resultMessage:
            ' methodName "Save" with message "X" writes "Save Message：X". Only the box text goes
            ' through Utils.CutOverLines.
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
    ''' The paint overloads write no Info entry; they log only on failure.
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
#End Region

#Region "Delegate"
    ''' <summary>
    ''' Signatures mirror the WinForms handler shapes, so an existing handler method can be passed
    ''' to DoProc with AddressOf.
    ''' </summary>
    Protected Delegate Sub ProcDelegate(ByVal sender As Object, ByVal e As EventArgs)
    Protected Delegate Sub ProcPaintDelegate(ByVal sender As Object, ByVal e As PaintEventArgs)
    Protected Delegate Sub ProcDataGridViewCellDelegate(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
    Protected Delegate Sub ProcDataGridViewCellPaintingDelegate(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
#End Region

End Class
