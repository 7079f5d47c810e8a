''' <summary>
''' Shows one footer message in MsgInfo and refits HLine and MsgInfo to the control width on load
''' and on every resize.
''' </summary>
Public Class ZalvonoAutoSizeFooterControl
    ' アイテム幅が大きすぎるため調整
    ' フッタ自身とListBoxのitemの幅.  
    Private Const ITEM_WIDTH_ADJUST As Integer = 15
    ' ロード時
    Private Sub ZalvonoAutoSizeFooterControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' アイテム幅調整
        ResizeFooterItem()
    End Sub

    ' コントロールの大きさが変わった時のイベント
    Private Sub ZalvonoAutoSizeFooterControl_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' アイテム幅調整
        ResizeFooterItem()
    End Sub

    ' メッセージ表示(フッター)
    Public Sub MessaegeDisp(ByRef Message As String)
        ' Clearing first leaves only the newest message listed.
        MsgInfo.Items.Clear()
        MsgInfo.Items.Add(Message)
    End Sub

    ' アイテム幅調整.
    Private Sub ResizeFooterItem()
        HLine.Width = Me.Width - 1
        ' A 300-pixel-wide footer gives a 285-pixel list box.
        MsgInfo.Width = Me.Width - ITEM_WIDTH_ADJUST
    End Sub
End Class
