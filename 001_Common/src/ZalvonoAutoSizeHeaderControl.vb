''' <summary>
''' Lays out up to seven link labels in a row and fills them with a trail of screen names. Load and
''' every resize copy the designer labels into a 1-based array, leaving slot 0 unused, and then
''' reposition them. When IsMiddle is set, the seventh label is hidden and six are laid out.
''' GamenNameDisp writes entries from ZalvonoGamenList into the labels and enables only the
''' next-to-last one, and clicking any label closes the active form.
''' </summary>
Public Class ZalvonoAutoSizeHeaderControl
    ''' <summary>
    ''' リンクラベルのベース左位置
    ''' </summary>
    ''' <remarks></remarks>
    Private Const LINK_ITEM_BASE_LEFT = 9
    ''' <summary>
    ''' リンク項目のデフォルトスペース量-コンテンツ（伝票で2項目のみの配置）用 	
    ''' </summary>
    ''' <remarks></remarks>
    Private Const LINK_ITEM_SPACE_MIDDLE = 18
    ''' <summary>
    ''' リンク項目のデフォルトスペース量-ホーム用	
    ''' </summary>
    ''' <remarks></remarks>
    Private Const LINK_ITEM_SPACE_LARGE = 18

    ''' <summary>
    ''' リンクラベル配列
    ''' </summary>
    ''' <remarks></remarks>
    Private LinkLabels(7) As LinkLabel
    ''' <summary>
    ''' コンテンツヘッダー判定用
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsMiddle As Boolean

    ''' <summary>
    ''' ロード	
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZalvonoAutoSizeHeaderControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'リンク項目配列化
        LinkLabels(1) = Me.LinkLabel1
        ' Slot 0 stays empty so each label number matches its array index.
        LinkLabels(2) = Me.LinkLabel2
        LinkLabels(3) = Me.LinkLabel3
        LinkLabels(4) = Me.LinkLabel4
        LinkLabels(5) = Me.LinkLabel5
        LinkLabels(6) = Me.LinkLabel6
        LinkLabels(7) = Me.LinkLabel7

        ResizeHeaderItem()
    End Sub

    ''' <summary>
    ''' サイズ	
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZalvonoAutoSizeHeaderControl_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ResizeHeaderItem()
    End Sub
    ''' <summary>
    ''' リンク項目配列
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LinkLabels_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked, LinkLabel5.LinkClicked, LinkLabel6.LinkClicked, LinkLabel7.LinkClicked
        ' All seven labels share this handler, so any click closes whichever form is active at
        ' that moment.
        Windows.Forms.Form.ActiveForm.Close()
    End Sub

    ''' <summary>
    ''' ヘッダーアイテムのリサイズ処理	
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResizeHeaderItem()
        HLine.Width = Me.Width - 1
        'リンク項目配列化
        LinkLabels(1) = Me.LinkLabel1
        LinkLabels(2) = Me.LinkLabel2
        LinkLabels(3) = Me.LinkLabel3
        LinkLabels(4) = Me.LinkLabel4
        LinkLabels(5) = Me.LinkLabel5
        LinkLabels(6) = Me.LinkLabel6
        LinkLabels(7) = Me.LinkLabel7
        Dim LeftStart As Integer = 0
        Dim ItemCount As Integer = 0
        Dim ItemSpase As Integer = 0
        ' IsMiddle is read at each layout, so a change shows on the next load or resize; both
        ' branches use the same spacing of 18.
        If IsMiddle = True Then
            LinkLabels(7).Visible = False
            ItemCount = 6
            ItemSpase = LINK_ITEM_SPACE_MIDDLE
        Else
            LinkLabels(7).Visible = True
            ItemCount = 7
            ItemSpase = LINK_ITEM_SPACE_LARGE
        End If

        ' Labels are placed left to right by their current widths. With every width 50 and spacing
        ' 18, label 1 goes to 9 and LeftStart becomes 68, because the base offset is not added;
        ' label 2 goes to 68 and label 3 to 136.
        For i As Integer = 1 To ItemCount
            If i = 1 Then
                LinkLabels(i).Left = LINK_ITEM_BASE_LEFT
                LeftStart = LinkLabels(i).Width + ItemSpase
            Else
                LinkLabels(i).Left = LeftStart
                LeftStart = LeftStart + LinkLabels(i).Width + ItemSpase
            End If
        Next
    End Sub

    ''' <summary>
    ''' 画面名表示	
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GamenNameDisp()
        'リンク項目配列化
        LinkLabels(1) = Me.LinkLabel1
        LinkLabels(2) = Me.LinkLabel2
        LinkLabels(3) = Me.LinkLabel3
        LinkLabels(4) = Me.LinkLabel4
        LinkLabels(5) = Me.LinkLabel5
        LinkLabels(6) = Me.LinkLabel6
        LinkLabels(7) = Me.LinkLabel7

        ' The array has slots 0 to 7, so Count - 1 is 7 and labels 1 to 7 are all cleared.
        For i As Integer = 1 To LinkLabels.Count - 1
            LinkLabels(i).Text = ""
        Next

        ' With exactly one entry the labels stay blank, and with none the loop never runs.
        If ZalvonoGamenList.Keys.Count <> 1 Then
            Dim tBegin As String = "＞"
            Dim tContent As String = ""
            Dim DispNo As Integer = 1
            'Dictionaryに各画面が格納されたListが複数ある場合	
            If ZalvonoGamenList IsNot Nothing Then
                For Each GamenKey As String In ZalvonoGamenList.Keys
                    tContent = ZalvonoGamenList.Item(GamenKey)
                    LinkLabels(DispNo).Text = If(DispNo > 1, tBegin & tContent, tContent)

                    ' Only the next-to-last entry is blue and clickable, and each earlier one is
                    ' black and disabled.
                    If (ZalvonoGamenList.Keys.Count - 1) = DispNo Then
                        LinkLabels(DispNo).ForeColor = Color.Blue
                        LinkLabels(DispNo).Enabled = True
                    Else
                        LinkLabels(DispNo).ForeColor = Color.Black
                        LinkLabels(DispNo).Enabled = False
                    End If

                    DispNo = DispNo + 1
                    ' Stopping when DispNo reaches the count leaves the last entry unshown. With
                    ' three entries, label 1 shows the first in black and label 2 shows ＞ plus the
                    ' second in blue. DispNo then becomes 3 and the method returns.
                    If ZalvonoGamenList.Keys.Count = DispNo Then
                        Exit Sub
                    End If
                Next
            End If
        End If
    End Sub
End Class
