' Builds the control through the designer-generated InitializeComponent, holds the colour fields
' and flags for the control, and on disposal releases the designer components before the base
' control.
Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl

    'Windows フォーム デザイナーで必要です。

    'フォーカス取得
    Private mouceFlg As Boolean = False
    Private keyClickFlg As Boolean = False
    'マウスクリックの数を制限する為に必要なフラグ

    '初期フォーカス
    Public EnableColor As System.Drawing.Color = SystemColors.Window '入力可能なTextBoxの色
    Public DisableColor As System.Drawing.Color = SystemColors.Control '入力不可なTextBoxの色
    Public HighlightColor As System.Drawing.Color = System.Drawing.Color.LemonChiffon '入力可能でフォーカス時にTextBoxに設定される色

    '部分訂正モード
    Private _teiseisanMode As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is true, and only when the designer
            ' created any.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base control is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
