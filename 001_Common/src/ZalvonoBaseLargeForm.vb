' Lays out large forms: on load it registers the screen under the runtime class name and sets the
' window and title text from it. It also lays the header and footer across the form's width.
' Resize repeats the layout, and Closed undoes the registration.
#Region "Import"

#End Region

Public Class ZalvonoBaseLargeForm

#Region "Constant"

    Private Const FORM_WINDOW_OUTLINE_WIDTH As Integer = 19 ' ウインドウ枠の幅
    Private Const ITEM_HEIGHT_ADJUST As Integer = 12 ' 高さ微調整

#End Region

#Region "Event"

    Private Sub ZalvonoBaseLargeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Windows Forms designer runs the base Load for derived forms too; this guard keeps
        ' registration and name lookup out of design time, while the layout below still runs.
        If Not Me.DesignMode Then
            ' GetType returns the derived type, so a subclass Form1 registers as "Form1", not as
            ' this base class.
            Call setZalvonoGamen(Me.GetType().Name)
            Me.Text = getZalvonoGamenName(Me.GetType().Name)
            Me.lblFormTitle.Text = getZalvonoGamenName(Me.GetType().Name)
            ' 画面Noを登録
            FormHeader.GamenNameDisp()
        End If

        ' ヘッダフッダの位置とサイズ調整
        ResizeHeader()
        ' Footer Top = Height − frame width − footer height − adjustment, so Height 768 with a
        ' footer 40 high gives 768−19−40−12 = 697.
        ResizeFooter()
    End Sub

    ''' <summary>
    ''' Paired with setZalvonoGamen in Load.
    ''' </summary>
    Private Sub ZalvonoBaseLargeForm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Call delZalvonoGamen()
    End Sub

    Private Sub ZalvonoBaseLargeForm_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' ヘッダフッダの位置とサイズ調整
        ResizeHeader()
        ResizeFooter()
    End Sub

#End Region

#Region "Method"

    ''' <summary>
    ''' ヘッダー調整
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResizeHeader()
        FormHeader.Top = 10
        FormHeader.Left = 1
        ' Form Width includes the window frame, so Width 1024 gives a header 1005 wide.
        FormHeader.Width = Me.Width - FORM_WINDOW_OUTLINE_WIDTH
    End Sub

    ''' <summary>
    ''' フッター調整
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResizeFooter()
        ' フッター
        FormFooter.Top = Me.Height - FORM_WINDOW_OUTLINE_WIDTH - FormFooter.Height - ITEM_HEIGHT_ADJUST
        FormFooter.Left = 1
        FormFooter.Width = Me.Width - FORM_WINDOW_OUTLINE_WIDTH
    End Sub

    ''' <summary>
    ''' メッセージ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MessageDispFooter(ByVal message As String)
        FormFooter.MessaegeDisp(message)
    End Sub

    Protected Sub ReplaceHeaderName(ByVal gamenName As String)

        ' The name is replaced before the header display call, the same order Load uses with
        ' setZalvonoGamen.
        Call replaceGamenName(gamenName)
        FormHeader.GamenNameDisp()

    End Sub
#End Region

End Class
