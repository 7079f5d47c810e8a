''' <summary>
''' システム共通定数クラス
''' </summary>
''' <remarks></remarks>
Public Class Constants

    ''' <summary>現在のバージョン数</summary>
    ''' <remarks></remarks>
    Public Const OFFER_VERSION As String = "7.02.00"

    ''' <summary>現在のバージョン数付与</summary>
    ''' <remarks></remarks>
    Public Const OFFER_VERSION_LENGTH As Integer = 7

#Region "画面表示用定数宣言"

    ''' <summary>
    ''' 一覧表示の行数（初期設定出力画面での指定出力数）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_MESSAGE_LINES As Integer = 21

    ''' <summary>
    ''' ログイン
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_001 As String = "MG001"

    ''' <summary>
    ''' 担当者情報変更
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_002 As String = "MG002"

    ''' <summary>
    ''' 申出システムメインメニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_003 As String = "MG003"

    ''' <summary>
    ''' 初期設定メニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_004 As String = "MG004"

    ''' <summary>
    ''' 申出者（事業者）情報設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_005 As String = "MG005"

    ''' <summary>
    ''' 担当者情報設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_006 As String = "MG006"

    ''' <summary>
    ''' 初期設定情報出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_007 As String = "MG007"

    ''' <summary>
    ''' 申出書データ入力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_008 As String = "MG008"

    ''' <summary>
    ''' 構造式表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_009 As String = "MG009"

    ''' <summary>
    ''' 登録済申出書データ選択（継続／転用）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_010 As String = "MG010"

    ''' <summary>
    ''' 申出書データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_011 As String = "MG011"

    ''' <summary>
    ''' 登録済申出書データ選択（修正）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_012 As String = "MG012"

    ''' <summary>
    ''' 申出書データ修正
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_013 As String = "MG013"

    ''' <summary>
    ''' 登録済申出書データ選択（削除）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_014 As String = "MG014"

    ''' <summary>
    ''' 申出書提出状況表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_015 As String = "MG015"

    ''' <summary>
    ''' 統括責任者提出用申出書データ出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_016 As String = "MG016"

    ''' <summary>
    ''' 各連絡担当者作成申出書データ取込
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_017 As String = "MG017"

    ''' <summary>
    ''' e-Gov申請用データ出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_018 As String = "MG018"

    ''' <summary>
    ''' 登録済申出書データ選択（出力）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_019 As String = "MG019"

    ''' <summary>
    ''' 申出書印刷
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_020 As String = "MG020"

    ''' <summary>
    ''' 申出書印刷プレビュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_021 As String = "MG021"

    ''' <summary>
    ''' 申出画面名マップ
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ReadOnly OFFER_GAMEN As New Dictionary(Of String, String) From {
        {DISP_ID_001, "ログイン"},
        {DISP_ID_002, "担当者情報変更"},
        {DISP_ID_003, "申出システムメインメニュー"},
        {DISP_ID_004, "初期設定メニュー"},
        {DISP_ID_005, "申出者（事業者）情報設定"},
        {DISP_ID_006, "担当者情報設定"},
        {DISP_ID_007, "初期設定情報出力"},
        {DISP_ID_008, "申出書データ入力"},
        {DISP_ID_009, "構造式表示"},
        {DISP_ID_010, "登録済申出書データ選択（継続／転用）"},
        {DISP_ID_011, "申出書データ表示"},
        {DISP_ID_012, "登録済申出書データ選択（修正）"},
        {DISP_ID_013, "申出書データ修正"},
        {DISP_ID_014, "登録済申出書データ削除"},
        {DISP_ID_015, "受理状況表示"},
        {DISP_ID_016, "統括責任者提出用申出書データ出力"},
        {DISP_ID_017, "各連絡担当者作成申出書データ取込"},
        {DISP_ID_018, "e-Gov申請用データ出力"},
        {DISP_ID_019, "登録済申出書データ選択（出力）"},
        {DISP_ID_020, "申出書印刷"},
        {DISP_ID_021, "申出書印刷プレビュー"}
        }

#End Region

#Region "審査システム画面定数宣言"

    ''' <summary>
    ''' ログイン
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0001 As String = "SG0001"

    ''' <summary>
    ''' 審査システムメインメニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0002 As String = "SG0002"

    ''' <summary>
    ''' 申出者(事業者)情報一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0003 As String = "SG0003"

    ''' <summary>
    ''' 申出者(事業者)新規登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0004 As String = "SG0004"

    ''' <summary>
    ''' 申出者(事業者)参照
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0005 As String = "SG0005"

    ''' <summary>
    ''' 申出者(事業者)修正
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0006 As String = "SG0006"

    ''' <summary>
    ''' 申出者(事業者)合併
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0007 As String = "SG0007"

    ''' <summary>
    ''' 申出者(事業者)削除
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0008 As String = "SG0008"

    ''' <summary>
    ''' 審査官パスワード変更
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0009 As String = "SG0009"

    ''' <summary>
    ''' 審査官情報一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0010 As String = "SG0010"

    ''' <summary>
    ''' 審査官情報新規登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0011 As String = "SG0011"

    ''' <summary>
    ''' 審査官情報修正
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0012 As String = "SG0012"

    ''' <summary>
    ''' 審査官情報削除
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0013 As String = "SG0013"

    ''' <summary>
    ''' 印刷プリンタ設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0014 As String = "SG0014"

    ''' <summary>
    ''' 元号マスタメンテナンス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0015 As String = "SG0015"

    ''' <summary>
    ''' 不確認物質マスタメンテナンス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0016 As String = "SG0016"

    ''' <summary>
    ''' 申請期間マスタメンテナンス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG0017 As String = "SG0017"

    ''' <summary>
    ''' メインメニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1001 As String = "SG1001"

    ''' <summary>
    ''' 申出受付一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1002 As String = "SG1002"

    ''' <summary>
    ''' 申出書出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1003 As String = "SG1003"

    ''' <summary>
    ''' 会社チェックエラー一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1004 As String = "SG1004"

    ''' <summary>
    ''' 様式チェックエラー一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1005 As String = "SG1005"

    ''' <summary>
    ''' 申出一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1006 As String = "SG1006"

    ''' <summary>
    ''' 申出書データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1007 As String = "SG1007"

    ''' <summary>
    ''' 構造式表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1008 As String = "SG1008"

    ''' <summary>
    ''' 電子申請データ取込
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1009 As String = "SG1009"

    ''' <summary>
    ''' 申出状況データ送信
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1010 As String = "SG1010"

    ''' <summary>
    ''' 申出状況データ送信(詳細)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1011 As String = "SG1011"

    ''' <summary>
    ''' 書面データ取込
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1012 As String = "SG1012"

    ''' <summary>
    ''' 抜け番チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1013 As String = "SG1013"

    ''' <summary>
    ''' 申出書データ検索
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1014 As String = "SG1014"

    ''' <summary>
    ''' 構造コード入力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1015 As String = "SG1015"

    ''' <summary>
    ''' 申出者(事業者)状況検索
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1016 As String = "SG1016"

    ''' <summary>
    ''' 前年度実績数量確認
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1017 As String = "SG1017"

    ''' <summary>
    ''' 継続チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1018 As String = "SG1018"

    ''' <summary>
    ''' 構造式比較
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1019 As String = "SG1019"

    ''' <summary>
    ''' 過去データ検索
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1020 As String = "SG1020"

    ''' <summary>
    ''' 確認通知書作成
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1021 As String = "SG1021"

    ''' <summary>
    ''' 不確認通知書作成
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1022 As String = "SG1022"

    ''' <summary>
    ''' 起案用文書メニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1023 As String = "SG1023"

    ''' <summary>
    ''' 審査結果速報通知
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1024 As String = "SG1024"

    ''' <summary>
    ''' 審査結果速報通知(詳細)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1025 As String = "SG1025"

    ''' <summary>
    ''' 審査処理メニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1026 As String = "SG1026"

    ''' <summary>
    ''' 申出書データ修正・削除
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1027 As String = "SG1027"

    ''' <summary>
    ''' 申出書データ修正
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1028 As String = "SG1028"

    ''' <summary>
    ''' 申出書データ取消
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1029 As String = "SG1029"

    ''' <summary>
    ''' 申出件数表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1030 As String = "SG1030"

    ''' <summary>
    ''' 1トン超InChIコード一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1031 As String = "SG1031"

    ''' <summary>
    ''' 1トン超InChIコード一覧(詳細)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1032 As String = "SG1032"

    ''' <summary>
    ''' 構造式グループ内比較
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1033 As String = "SG1033"

    ''' <summary>
    ''' 数量調整式設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1034 As String = "SG1034"

    ''' <summary>
    ''' 用途・排出係数マスタメンテナンス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1035 As String = "SG1035"

    ''' <summary>
    ''' 取込ログ出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1036 As String = "SG1036"

    ''' <summary>
    ''' 数量調整レイヤ管理
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1037 As String = "SG1037"

    ''' <summary>
    ''' molファイルマスタメンテナンス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1038 As String = "SG1038"

    ''' <summary>
    ''' 情報表示ポップアップ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1039 As String = "SG1039"

    ''' <summary>
    ''' 過去申出書データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1040 As String = "SG1040"

    ''' <summary>
    ''' 申出内容要確認事業者一覧
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG1041 As String = "SG1041"

    ''' <summary>
    ''' 低生産量新規メインメニュー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG2001 As String = "SG2001"

    ''' <summary>
    ''' 申出書印刷
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG2003 As String = "SG2003"

    ''' <summary>
    ''' 申出書データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG2007 As String = "SG2007"

    ''' <summary>
    ''' 申出書データ修正
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG2028 As String = "SG2028"

    ''' <summary>
    ''' 申出書データ取消
    ''' </summary>
    ''' <remarks></remarks>
    Public Const DISP_ID_SG2029 As String = "SG2029"

    ''' <summary>
    ''' 申出画面名マップ（審査）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ReadOnly EXAMINATION_GAMEN As New Dictionary(Of String, String) From {
        {DISP_ID_SG0001, "ログイン"},
        {DISP_ID_SG0002, "審査システムメインメニュー"},
        {DISP_ID_SG0003, "申出者(事業者)情報一覧"},
        {DISP_ID_SG0004, "申出者(事業者)新規登録"},
        {DISP_ID_SG0005, "申出者(事業者)参照"},
        {DISP_ID_SG0006, "申出者(事業者)修正"},
        {DISP_ID_SG0007, "申出者(事業者)合併"},
        {DISP_ID_SG0008, "申出者(事業者)削除"},
        {DISP_ID_SG0009, "審査官パスワード変更"},
        {DISP_ID_SG0010, "審査官情報一覧"},
        {DISP_ID_SG0011, "審査官情報新規登録"},
        {DISP_ID_SG0012, "審査官情報修正"},
        {DISP_ID_SG0013, "審査官情報削除"},
        {DISP_ID_SG0014, "印刷プリンタ設定"},
        {DISP_ID_SG0015, "元号マスタメンテナンス"},
        {DISP_ID_SG0016, "不確認物質マスタメンテナンス"},
        {DISP_ID_SG0017, "申請期間マスタメンテナンス"},
        {DISP_ID_SG1001, "メインメニュー"},
        {DISP_ID_SG1002, "申出受付一覧"},
        {DISP_ID_SG1003, "申出書出力"},
        {DISP_ID_SG1004, "会社チェックエラー一覧"},
        {DISP_ID_SG1005, "様式チェックエラー一覧"},
        {DISP_ID_SG1006, "申出一覧"},
        {DISP_ID_SG1007, "申出書データ表示"},
        {DISP_ID_SG1008, "構造式表示"},
        {DISP_ID_SG1009, "電子申請データ取込"},
        {DISP_ID_SG1010, "申出状況データ送信"},
        {DISP_ID_SG1011, "申出状況データ送信(詳細)"},
        {DISP_ID_SG1012, "書面データ取込"},
        {DISP_ID_SG1013, "抜け番チェック"},
        {DISP_ID_SG1014, "申出書データ検索"},
        {DISP_ID_SG1015, "構造コード入力"},
        {DISP_ID_SG1016, "申出者(事業者)状況検索"},
        {DISP_ID_SG1017, "前年度実績数量確認"},
        {DISP_ID_SG1018, "継続チェック"},
        {DISP_ID_SG1019, "構造式比較"},
        {DISP_ID_SG1020, "過去データ検索"},
        {DISP_ID_SG1021, "確認通知書作成"},
        {DISP_ID_SG1022, "不確認通知書作成"},
        {DISP_ID_SG1023, "起案用文書メニュー"},
        {DISP_ID_SG1024, "審査結果速報通知"},
        {DISP_ID_SG1025, "審査結果速報通知(詳細)"},
        {DISP_ID_SG1026, "審査処理メニュー"},
        {DISP_ID_SG1027, "申出書データ修正・削除"},
        {DISP_ID_SG1028, "申出書データ修正"},
        {DISP_ID_SG1029, "受付済申出書データ取下げ"},
        {DISP_ID_SG1030, "申出件数表示"},
        {DISP_ID_SG1031, "トン超InChIコード一覧"},
        {DISP_ID_SG1032, "トン超InChIコード一覧(詳細)"},
        {DISP_ID_SG1033, "構造式グループ内比較"},
        {DISP_ID_SG1034, "数量調整式設定"},
        {DISP_ID_SG1035, "用途・排出係数マスタメンテナンス"},
        {DISP_ID_SG1036, "取込ログ出力"},
        {DISP_ID_SG1037, "数量調整レイヤ管理"},
        {DISP_ID_SG1038, "molファイルマスタメンテナンス"},
        {DISP_ID_SG1039, "情報表示ポップアップ"},
        {DISP_ID_SG1040, "過去申出書データ表示"},
        {DISP_ID_SG1041, "申出内容要確認事業者一覧"},
        {DISP_ID_SG2001, "低生産量新規メインメニュー"},
        {DISP_ID_SG2003, "申出書印刷"},
        {DISP_ID_SG2007, "申出書データ表示"},
        {DISP_ID_SG2028, "申出書データ修正"},
        {DISP_ID_SG2029, "受付済申出書データ取下げ"}
        }

#End Region

#Region "申出画面エラーメッセージ"

    ''' <summary>
    ''' 必須チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_001 As String = "MGE001"


    ''' <summary>
    ''' 数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_002 As String = "MGE002"

    ''' <summary>
    ''' 半角英数字チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_003 As String = "MGE003"

    ''' <summary>
    ''' 桁数チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_004 As String = "MGE004"

    ''' <summary>
    ''' 範囲チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_005 As String = "MGE005"

    ''' <summary>
    ''' ログイン処理中のDBエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_006 As String = "MGE006"

    ''' <summary>
    ''' 添付ファイル添付エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_007 As String = "MGE007"

    ''' <summary>
    ''' 構造式画面遷移エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_008 As String = "MGE008"

    ''' <summary>
    ''' システムエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_009 As String = "MGE009"

    ''' <summary>
    ''' 整合性チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_010 As String = "MGE010"

    ''' <summary>
    ''' 既存データ存在チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_011 As String = "MGE011"

    ''' <summary>
    ''' パスワード確認チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_012 As String = "MGE012"

    ''' <summary>
    ''' ラジオボタン未選択チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_013 As String = "MGE013"

    ''' <summary>
    ''' 更新不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_014 As String = "MGE014"

    ''' <summary>
    ''' 削除不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_015 As String = "MGE015"

    ''' <summary>
    ''' データ検索なしエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_016 As String = "MGE016"

    ''' <summary>
    ''' 添付ファイル添付エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_017 As String = "MGE017"

    ''' <summary>
    ''' 初期設定完了済チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_018 As String = "MGE018"

    ''' <summary>
    ''' 排他制御エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_019 As String = "MGE019"

    ''' <summary>
    ''' 小数点数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_020 As String = "MGE020"

    ''' <summary>
    ''' フォルダ不存在エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_021 As String = "MGE021"

    ''' <summary>
    ''' PDF印刷不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_022 As String = "MGE022"

    ''' <summary>
    '''特殊文字エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_023 As String = "MGE023"
    ''' <summary>
    ''' 印刷対象がないエラー
    ''' </summary>
    Public Const MSG_DISP_ERROR_024 As String = "MGE024"

    ''' <summary>
    '''桁数指定チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_025 As String = "MGE025"

  
    ''' <summary>
    ''' 画像生成エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_026 As String = "MGE026"

    ''' <summary>
    ''' 大小関係逆転エラー
    ''' </summary>
    Public Const MSG_DISP_ERROR_027 As String = "MGE027"

    ''' <summary>
    ''' 成分比率合計エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_028 As String = "MGE028"

    ''' <summary>
    ''' 法人インフォ接続エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_029 As String = "MGE029"

    ''' <summary>
    ''' 法人インフォ接続エラー（検索結果なし）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_030 As String = "MGE030"

    ''' <summary>
    ''' molファイル添付エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_031 As String = "MGE031"

    ''' <summary>
    ''' 物質または構造コードチェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_032 As String = "MGE032"

    ''' <summary>
    ''' 物質設定済チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_033 As String = "MGE033"

    ''' <summary>
    ''' 担当者情報未設定チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_034 As String = "MGE034"

    '''<summary>
    '''不正な組み合わせ入力チェックエラー
    '''</summary>
    Public Const MSG_DISP_ERROR_035 As String = "MGE035"

    ''' <summary>
    ''' 申出システムエラーメッセージマップ
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ReadOnly OFFER_MESSAGE As New Dictionary(Of String, String) From {
        {MSG_DISP_ERROR_001, "%1が入力されていません。"},
        {MSG_DISP_ERROR_002, "%1に数値以外が入力されています。"},
        {MSG_DISP_ERROR_003, "%1に英数字以外が入力されています。"},
        {MSG_DISP_ERROR_004, "%1は%2桁以内で入力してください。"},
        {MSG_DISP_ERROR_005, "%1は%2から%3の範囲で入力してください。"},
        {MSG_DISP_ERROR_006, "ログインに失敗しました。"},
        {MSG_DISP_ERROR_007, "この画像ファイルは取込できません。"},
        {MSG_DISP_ERROR_008, "画像ファイルの取得に失敗しました。"},
        {MSG_DISP_ERROR_009, "処理が異常終了しました。詳細はログを確認してください。"},
        {MSG_DISP_ERROR_010, "%1に不正な値が入力されています。"},
        {MSG_DISP_ERROR_011, "すでに登録済みの%1です。"},
        {MSG_DISP_ERROR_012, "パスワードとパスワード確認が一致しません。"},
        {MSG_DISP_ERROR_013, "%1が選択されていません。"},
        {MSG_DISP_ERROR_014, "%1の変更はできません。"},
        {MSG_DISP_ERROR_015, "ログイン者以外の担当者がいる会社コードであるため、削除できません。"},
        {MSG_DISP_ERROR_016, "検索条件に該当する申出書データがありません。"},
        {MSG_DISP_ERROR_017, "この添付ファイルは取込できません。"},
        {MSG_DISP_ERROR_018, "すでに初期設定が完了しています。"},
        {MSG_DISP_ERROR_019, "データが更新されているため処理が失敗しました。最新の状態に更新します。"},
        {MSG_DISP_ERROR_020, "%1は整数部%2桁、小数部%3桁以内で入力してください。"},
        {MSG_DISP_ERROR_021, "指定先フォルダが見つかりません。参照先を再度確認してください。"},
        {MSG_DISP_ERROR_022, "Adobe Readerがインストールされていません。"},
        {MSG_DISP_ERROR_023, "%1に特殊記号もしくは特殊文字が入力されています。"},
        {MSG_DISP_ERROR_024, "対象の申出書データがありません。"},
        {MSG_DISP_ERROR_025, "%1は%2桁で入力してください。"},
        {MSG_DISP_ERROR_026, "画像の生成に失敗しました。"},
        {MSG_DISP_ERROR_027, "%1の%2と%3の大小関係が逆転しています。"},
        {MSG_DISP_ERROR_028, "成分比率の合計が100%に達しません。"},
        {MSG_DISP_ERROR_029, "法人インフォへの接続に失敗しました。"},
        {MSG_DISP_ERROR_030, "入力された法人番号が見つかりませんでした。"},
        {MSG_DISP_ERROR_031, "このmolファイルは取込できません。"},
        {MSG_DISP_ERROR_032, "%1と%2、どちらか一方を取込してください。"},
        {MSG_DISP_ERROR_033, "%1が設定されていない申出書は選択できません。"},
        {MSG_DISP_ERROR_034, "担当者コード%1の担当者情報が登録されていないため、実行できません。担当者情報を登録してください。"},
        {MSG_DISP_ERROR_035, "高分子化合物＝有、原料の記載＝有 " & vbCrLf & "は同時に選択できません。「少量新規化学物質の構造式ファイル作成に係る事業者ガイダンス」をご参照の上、選択内容の変更をお願いいたします。"},
        {MSG_DISP_INFO_001, "処理が正常に終了しました。"},
        {MSG_DISP_INFO_002, "修正が必要な申出書はありません。"},
        {MSG_DISP_INFO_003, "出力対象がありません。"},
        {MSG_DISP_INFO_004, "登録が完了しました。"},
        {MSG_DISP_INFO_005, "更新が完了しました。"},
        {MSG_DISP_INFO_006, "削除が完了しました。"},
        {MSG_DISP_INFO_007, "印刷対象の出力が完了しました。"},
        {MSG_DISP_INFO_008, "一時保存が完了しました。"},
        {MSG_DISP_INFO_009, "検索中です．．．．．．"},
        {MSG_DISP_INFO_010, "検索が完了しました。（%1件）"},
        {MSG_DISP_INFO_011, "該当するデータがありません。"},
        {MSG_DISP_INFO_012, "仮受理されました。\n様式チェック、目視チェックの結果が出るまで、もうしばらくお待ちください。"},
        {MSG_DISP_INFO_013, "様式チェック、目視チェックで認められた以下のエラーについて修正のうえ、再送信してください。\nなお、期限までに正しく修正がなされないと正式に受理されません。"},
        {MSG_DISP_INFO_014, "正式に受理されました。\nなお、確認結果は、後日確認通知書又は不確認通知書でお知らせします。"},
        {MSG_DISP_INFO_015, "審査が終了しましたので、確認結果を速報します。後日、正式に書面での通知を行います。\n数量調整結果（確認数量：%1 / 申出数量：%2）"},
        {MSG_DISP_INFO_016, "審査が終了しましたので、確認結果を速報します。後日、正式に書面での通知を行います。\n数量調整結果（不確認）"},
        {MSG_DISP_INFO_017, "取り下げられました。"},
        {MSG_DISP_INFO_018, "取込まれているmolファイルの再作成を推奨します。"},
        {MSG_DISP_INFO_019, "用途証明書が添付されておりません。添付なしとする場合はその理由を参考事項にご記載ください。"},
        {MSG_DISP_INFO_020, "高分子化合物の記載で『有』が選択されていますが、構造式ファイルには１つの物質しか描画されていません。すべての単量体・開始剤を記載しているか確認してください。" & vbCrLf & "なお、申出物質の繰り返し単位である単量体が1種類である高分子化合物の場合は問題ありませんので、本メッセージは無視してください。" & vbCrLf & vbCrLf & "詳細は、「ガイダンス」の2.3.2や「FAQ」の高分子化合物の描画について　をご参照ください。"},
        {MSG_DISP_INFO_021, "構造式ファイルに複数の物質が描画されていますが、高分子化合物の記載、主成分を記載、原料の記載が全て『無』で選択されています。記載の選択に誤りがないか確認してください。" & vbCrLf & "なお、申出物質が無機塩やイオン性化合物の場合は問題ありませんので、本メッセージは無視してください。" & vbCrLf & vbCrLf & "詳細は、「ガイダンス」の5.1　をご参照ください。"},
        {MSG_DISP_CONFIRMATION_001, "修正します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_002, "%1年%2月度分の申出書データを全件削除します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_003, "登録します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_004, "削除します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_005, "一時保存します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_006, "e-Gov申請用データを出力します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_007, "画面の内容が変更されていますがよろしいですか？"},
        {MSG_DISP_CONFIRMATION_008, "統括責任者提出用申出書データ出力します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_009, "まだ申請は完了していません。e-Gov電子申請システムの電子申出様式に、本画面で出力したe-Gov申請用データを添付の上、インターネットを介して申請してください。\n※e-Gov電子申請システムではファイルサイズ上限が100MBとなっております。出力されたファイルのサイズを確認し、サイズが100MBを超える場合には申出書を分割して出力してください。"},
        {MSG_DISP_CONFIRMATION_010, "設定入力画面を終了します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_011, "統括責任者が複数人設定されますがよろしいですか？"},
        {MSG_DISP_CONFIRMATION_012, "用途番号がクリア、用途証明書ファイルが削除されますがよろしいですか？"},
        {MSG_DISP_CONFIRMATION_013, "受付番号欄の入力値が破棄され、自動的に採番した受付番号で登録されますがよろしいですか？"},
        {MSG_FILE_ERROR_001, "%1が入力されていません。(%3 %2行目)"},
        {MSG_FILE_ERROR_002, "%1に数値以外が入力されています。(%3 %2行目)"},
        {MSG_FILE_ERROR_003, "%1に英数字以外が入力されています。(%3 %2行目)"},
        {MSG_FILE_ERROR_004, "%1は%2桁以内で入力してください。(%4 %3行目)"},
        {MSG_FILE_ERROR_005, "%1は%2から%3の範囲で入力してください。(%5 %4行目)"},
        {MSG_FILE_ERROR_006, "ヘッダーに不備があります。(%1)"},
        {MSG_FILE_ERROR_007, "有効なデータがありません。(%1)"},
        {MSG_FILE_ERROR_008, "項目数に誤りがあります。（%2 %1行目）"},
        {MSG_FILE_ERROR_009, "ファイル出力に失敗しました。(%1)"},
        {MSG_FILE_ERROR_010, "取込対象ファイルが存在しません。"},
        {MSG_FILE_ERROR_011, "取り込んだファイルは異なる申出者(事業者)のデータです。(%1)"},
        {MSG_FILE_ERROR_012, "取り込んだファイルは異なる処理年月のデータです。(%1)"},
        {MSG_FILE_ERROR_013, "取り込んだ申出書はシステムに登録されていません。(%2 %1行目)"},
        {MSG_FILE_ERROR_014, "%1は整数部%2桁、小数部%3桁以内で入力してください。(%5 %4行目)"},
        {MSG_FILE_ERROR_015, "%1に不正な値が入力されています。(%3 %2行目)"},
        {MSG_FILE_ERROR_016, "%1に特殊記号もしくは特殊文字が入力されています。(%3 %2行目)"},
        {MSG_FILE_ERROR_017, "%1は%2桁で入力してください。(%4, %3行目)"},
        {MSG_FILE_ERROR_018, "申出番号：%1の連番%2の%3が入力されていません。（%4）"},
        {MSG_FILE_ERROR_019, "申出番号：%1の連番%2の%3は%4桁以内で入力してください。（%5）"},
        {MSG_FILE_ERROR_020, "申出番号：%1の連番%2の%3が数値で入力されていません。（%4）"},
        {MSG_FILE_ERROR_021, "申出番号：%1の連番%2の%3は%4から%5の範囲で入力してください。(%6)"},
        {MSG_FILE_ERROR_022, "申出番号：%1の%2と%3の大小関係が逆転しています。(%4)"},
        {MSG_FILE_ERROR_023, "申出番号：%1の成分比率の合計が100%ではありません。(%2)"},
        {MSG_FILE_ERROR_024, "%1と%2、どちらか一方を入力してください。(%3 %4行目)"},
        {MSG_FILE_ERROR_025, "申出番号：%1の連番%2の%3は整数部%4桁、小数部%5桁以内で入力してください。(%6)"},
        {MSG_FILE_ERROR_026, "申出番号：%1の連番%2の%3に不正な値が入力されています。(%4)"},
        {MSG_FILE_ERROR_027, "当バージョンで設定されたフォーマットと異なります。"},
        {MSG_FILE_WARNING_001, "登録済みです。データを上書きしました。（%1、%2、%3）"},
        {MSG_FILE_WARNING_002, "%1は対象外ファイルです。"},
        {MSG_FILE_INFO_001, "%1件のデータを出力しました。（CSV全行数：%2行）"},
        {MSG_FILE_INFO_002, "%1件のデータを取込みました。（総件数：%2件）"},
        {MSG_FILE_INFO_003, "%1の出力が完了しました。"},
        {MSG_FILE_INFO_004, "%1の取込が完了しました。"}
        }

#End Region

#Region "申出画面インフォメーション"

    ''' <summary>
    ''' 正常終了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_001 As String = "MGI001"

    ''' <summary>
    ''' 修正対象無し
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_002 As String = "MGI002"

    ''' <summary>
    ''' 出力対象無し
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_003 As String = "MGI003"

    ''' <summary>
    ''' 登録完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_004 As String = "MGI004"

    ''' <summary>
    ''' 更新完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_005 As String = "MGI005"

    ''' <summary>
    ''' 削除完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_006 As String = "MGI006"

    ''' <summary>
    ''' 申出書出力完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_007 As String = "MGI007"

    ''' <summary>
    ''' 一時保存完了
    ''' </summary>
    Public Const MSG_DISP_INFO_008 As String = "MGI008"

    ''' <summary>
    ''' 検索中
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_009 As String = "MGI009"

    ''' <summary>
    ''' 検索完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_010 As String = "MGI010"

    ''' <summary>
    ''' データなし
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_011 As String = "MGI011"

    ''' <summary>
    ''' 仮受理メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_012 As String = "MGI012"

    ''' <summary>
    ''' 様式不備メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_013 As String = "MGI013"

    ''' <summary>
    ''' 受理完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_014 As String = "MGI014"

    ''' <summary>
    ''' 数量調整速報（確認）
    ''' </summary>
    Public Const MSG_DISP_INFO_015 As String = "MGI015"

    ''' <summary>
    ''' 数量調整速報（不確認）
    ''' </summary>
    Public Const MSG_DISP_INFO_016 As String = "MGI016"

    ''' <summary>
    ''' 取下げ完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_017 As String = "MGI017"

    ''' <summary>
    ''' molファイル再作成推奨メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_018 As String = "MGI018"

    ''' <summary>
    '''  用途証明書が添付されていません
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_019 As String = "MGI019"

    ''' <summary>
    ''' 高分子化合物の物質数に関する注意喚起
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_020 As String = "MGI020"

    ''' <summary>
    ''' 物質構成の設定が異なります
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_021 As String = "MGI021"

    ''' <summary>
    ''' 修正確認
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_001 As String = "MGC001"

    ''' <summary>
    ''' 全件削除チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_002 As String = "MGC002"

    ''' <summary>
    ''' 登録チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_003 As String = "MGC003"

    ''' <summary>
    ''' 削除チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_004 As String = "MGC004"

    ''' <summary>
    ''' 一時保存チェック
    Public Const MSG_DISP_CONFIRMATION_005 As String = "MGC005"

    ''' <summary>
    ''' データ出力
    Public Const MSG_DISP_CONFIRMATION_006 As String = "MGC006"

    ''' <summary>
    ''' 画面遷移チェック
    Public Const MSG_DISP_CONFIRMATION_007 As String = "MGC007"

    ''' <summary>
    ''' データ出力
    Public Const MSG_DISP_CONFIRMATION_008 As String = "MGC008"

    ''' <summary>
    ''' e-Gov登録確認メッセージ
    Public Const MSG_DISP_CONFIRMATION_009 As String = "MGC009"

    ''' <summary>
    ''' 初期設定終了チェック
    Public Const MSG_DISP_CONFIRMATION_010 As String = "MGC010"

    ''' <summary>
    ''' 複数統括責任者設定チェック
    Public Const MSG_DISP_CONFIRMATION_011 As String = "MGC011"

    ''' <summary>
    ''' 用途番号変更確認メッセージ
    Public Const MSG_DISP_CONFIRMATION_012 As String = "MGC012"

    ''' <summary>
    ''' 採番注意喚起
    Public Const MSG_DISP_CONFIRMATION_013 As String = "MGC013"

#End Region

#Region "申出システム取込エラーメッセージ"

    ''' <summary>
    ''' 必須チェッ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_001 As String = "MFE001"

    ''' <summary>
    ''' 数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_002 As String = "MFE002"

    ''' <summary>
    ''' 半角英数字チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_003 As String = "MFE003"

    ''' <summary>
    ''' 桁数チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_004 As String = "MFE004"

    ''' <summary>
    ''' 範囲チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_005 As String = "MFE005"

    ''' <summary>
    ''' ヘッダー不備
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_006 As String = "MFE006"

    ''' <summary>
    ''' 明細行無し
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_007 As String = "MFE007"

    ''' <summary>
    ''' フッター不備（項目数の一致してない）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_008 As String = "MFE008"

    ''' <summary>
    ''' ファイル出力エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_009 As String = "MFE009"

    ''' <summary>
    ''' 対象ファイルなしエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_010 As String = "MFE010"

    ''' <summary>
    ''' データ齟齬（事業者）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_011 As String = "MFE011"

    ''' <summary>
    ''' データ齟齬（申請年月）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_012 As String = "MFE012"

    ''' <summary>
    ''' 未登録の申出書としてスキップ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_013 As String = "MFE013"

    ''' <summary>
    '''  小数点数値チェックエラー
    '''</summary>
    Public Const MSG_FILE_ERROR_014 As String = "MFE014"

    ''' <summary>
    ''' 不当値設定エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_015 As String = "MFE015"

    '''<summary>
    '''不適切文字列エラー
    '''</summary>
    Public Const MSG_FILE_ERROR_016 As String = "MFE016"

    '''<summary>
    '''桁数指定チェックエラー
    '''</summary>
    Public Const MSG_FILE_ERROR_017 As String = "MFE017"

    ''' <summary>
    ''' 物質CD未入力
    ''' </summary>
    Public Const MSG_FILE_ERROR_018 As String = "MFE018"

    ''' <summary>
    ''' 物質CD桁数エラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_019 As String = "MFE019"

    ''' <summary>
    ''' 物質CD数値エラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_020 As String = "MFE020"

    ''' <summary>
    ''' 物質CD範囲エラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_021 As String = "MFE021"

    ''' <summary>
    ''' 成分範囲値逆転エラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_022 As String = "MFE022"

    ''' <summary>
    ''' 成分比率合計エラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_023 As String = "MFE023"

    ''' <summary>
    ''' 物質または構造コードエラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_024 As String = "MFE024"

    ''' <summary>
    ''' 小数点数値チェックエラー
    ''' </summary>
    Public Const MSG_FILE_ERROR_025 As String = "MFE025"

    ''' <summary>
    '''不適正値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_026 As String = "MFE026"

    ''' <summary>
    '''フォーマットバージョン差異チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_027 As String = "MFE027"

    ''' <summary>
    '''登録済データ上書き警告
    ''' </summary>
    ''' <remarks></remarks>
    ''' 
    Public Const MSG_FILE_WARNING_001 As String = "MFW001"

    ''' <summary>
    '''その他（csv以外）のファイルをアップロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_002 As String = "MFW002"


    ''' <summary>
    ''' 取込結果
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_001 As String = "MFI001"

    ''' <summary>
    ''' 取込結果
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_002 As String = "MFI002"

    ''' <summary>
    ''' 出力完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_003 As String = "MFI003"

    ''' <summary>
    ''' 取込完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_004 As String = "MFI004"

#End Region

#Region "審査システム ダイアログエラー"

    ''' <summary>
    ''' SGE001 未入力エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE001 As String = "SGE001"

    ''' <summary>
    ''' SGE002 未選択エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE002 As String = "SGE002"

    ''' <summary>
    ''' SGE003 数値不正エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE003 As String = "SGE003"

    ''' <summary>
    ''' SGE004 英数値不正エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE004 As String = "SGE004"

    ''' <summary>
    ''' SGE005 全角以外指定エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE005 As String = "SGE005"

    ''' <summary>
    ''' SGE006 桁数範囲外エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE006 As String = "SGE006"

    ''' <summary>
    ''' SGE007 文字数超過エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE007 As String = "SGE007"

    ''' <summary>
    ''' SGE008 範囲外エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE008 As String = "SGE008"

    ''' <summary>
    ''' SGE009 パスワード不一致エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE009 As String = "SGE009"

    ''' <summary>
    ''' SGE010 重複エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE010 As String = "SGE010"

    ''' <summary>
    ''' SGE011 パスワードとパスワード確認の不一致エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE011 As String = "SGE011"

    ''' <summary>
    ''' SGE012 取消損パスワード変更エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE012 As String = "SGE012"

    ''' <summary>
    ''' SGE013 開始年（西暦）重複エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE013 As String = "SGE013"

    ''' <summary>
    ''' SGE014 開始終了関係エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE014 As String = "SGE014"

    ''' <summary>
    ''' SGE015 システムエラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE015 As String = "SGE015"

    ''' <summary>
    ''' SGE016 ファイル出力失敗エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE016 As String = "SGE016"

    ''' <summary>
    ''' SGE017 様式エラー有出力不可エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE017 As String = "SGE017"

    ''' <summary>
    ''' SGE018 申出書データ取得エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE018 As String = "SGE018"

    ''' <summary>
    ''' SGE019 XMLファイル出力失敗エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE019 As String = "SGE019"

    ''' <summary>
    ''' SGE020 データ未存在
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE020 As String = "SGE020"

    ''' <summary>
    ''' SGE021 取消済
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE021 As String = "SGE021"

    ''' <summary>
    ''' SGE022 相違
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE022 As String = "SGE022"

    ''' <summary>
    ''' SGE026 受付番号付与上限超過エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE026 As String = "SGE026"

    ''' <summary>
    ''' SGE027 不正値エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE027 As String = "SGE027"

    ''' <summary>
    ''' SGE028 本審査回受理済エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE028 As String = "SGE028"

    ''' <summary>
    ''' SGE029 桁数エラーダイアログ2
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE029 As String = "SGE029"

    ''' <summary>
    ''' SGE030 チェックエラーメッセージ(会社)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE030 As String = "SGE030"

    ''' <summary>
    ''' SGE031 チェックエラーメッセージ(様式)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE031 As String = "SGE031"

    ''' <summary>
    ''' SGE033 様式データ差戻し済のエラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE033 As String = "SGE033"

    ''' <summary>
    ''' SGE034 外字エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE034 As String = "SGE034"

    ''' <summary>
    ''' SGE035 画像変換エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE035 As String = "SGE035"

    ''' <summary>
    ''' SGE036 画像添付エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE036 As String = "SGE036"

    ''' <summary>
    ''' SGE037 合計超過エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE037 As String = "SGE037"

    ''' <summary>
    ''' SGE038 様式データ差戻し済のエラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE038 As String = "SGE038"

    ''' <summary>
    ''' SGE040 審査済期間変更エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE040 As String = "SGE040"

    ''' <summary>
    ''' SGE043 差戻し済データ選択不可エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE043 As String = "SGE043"

    ''' <summary>
    ''' SGE044 該当データなしエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE044 As String = "SGE044"

    ''' <summary>
    ''' SGE045 グループ割当後取り下げエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE045 As String = "SGE045"

    ''' <summary>
    ''' SGE046 チェック済取り下げエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE046 As String = "SGE046"

    ''' <summary>
    ''' SGE047 メインメニュー申出内容要確認事業者一覧チェックエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE047 As String = "SGE047"

    ''' <summary>
    ''' SGE048 用途変更不可能エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE048 As String = "SGE048"

    ''' <summary>
    ''' SGE049 未割当不可数量調整エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE049 As String = "SGE049"

    ''' <summary>
    ''' SGE051 出力対象選択確認エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE051 As String = "SGE051"

    ''' <summary>
    ''' SGE052 プリンタ設定情報未設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE052 As String = "SGE052"

    ''' <summary>
    ''' SGE053 小数点数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE053 As String = "SGE053"

    ''' <summary>
    ''' SGE054 Adobe Reader 未インストールメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE054 As String = "SGE054"

    ''' <summary>
    ''' SGE055 特殊文字使用エラーダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE055 As String = "SGE055"

    ''' <summary>
    ''' SGE056 用途番号重複ダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE056 As String = "SGE056"

    ''' <summary>
    ''' SGE057 大小関係逆転エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE057 As String = "SGE057"

    ''' <summary>
    ''' SGE058 比率合計エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE058 As String = "SGE058"

    ''' <summary>
    ''' SGE059 桁数指定チェックエラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE059 As String = "SGE059"

    ''' <summary>
    ''' SGE060 法人インフォ接続エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE060 As String = "SGE060"

    ''' <summary>
    ''' SGE061 法人インフォ検索結果なしエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE061 As String = "SGE061"

    ''' <summary>
    ''' SGE062 日付逆転エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE062 As String = "SGE062"

    ''' <summary>
    ''' SGE063 molファイル添付エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE063 As String = "SGE063"

    ''' <summary>
    ''' SGE064 レイヤーレベル上昇不可エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE064 As String = "SGE064"

    ''' <summary>
    ''' SGE065 比率未達成エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE065 As String = "SGE065"

    ''' <summary>
    ''' SGE066 トン超申出内容要確認事業者エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE066 As String = "SGE066"

    ''' <summary>
    ''' SGE067 用途追加申出重複エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE067 As String = "SGE067"

    ''' <summary>
    ''' SGE068 法人番号未登録エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE068 As String = "SGE068"

    ''' <summary>
    ''' SGE069 取下げ申出書含有受理不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE069 As String = "SGE069"

    ''' <summary>
    ''' SGE070 受理済エラーメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE070 As String = "SGE070"

    ''' <summary>
    ''' SGE071 用途追加元数量未確定エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE071 As String = "SGE071"

    ''' <summary>
    ''' SGE072 用途追加申請実行不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE072 As String = "SGE072"

    ''' <summary>
    ''' SGE073 取込中エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE073 As String = "SGE073"

    ''' <summary>
    ''' SGE074 小出し中断申出書取下げ取消不可エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE074 As String = "SGE074"

    ''' <summary>
    ''' SGE075 受付番号重複
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_ERROR_SGE075 As String = "SGE075"

#End Region

#Region "審査システム ワーニングダイアログ"

    ''' <summary>
    ''' SGW001　不確認物質SMILES警告
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW001 As String = "SGW001"

    ''' <summary>
    ''' SGW002　処理番号のmolファイルなし警告
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW002 As String = "SGW002"

    ''' <summary>
    ''' SGW003　警告ダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW003 As String = "SGW003"

    ''' <summary>
    ''' SGW004　他ユーザー更新検知警告
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW004 As String = "SGW004"

    ''' <summary>
    ''' SGW005　レイヤーレベル上昇不可警告メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW005 As String = "SGW005"

    ''' <summary>
    ''' SGW006 小出し中申出書取下げ警告
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_WARNING_SGW006 As String = "SGW006"

#End Region

#Region "審査システム インフォ"

    ''' <summary>
    ''' SGI001　登録完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI001 As String = "SGI001"

    ''' <summary>
    ''' SGI002　更新完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI002 As String = "SGI002"

    ''' <summary>
    ''' SGI003　該当するデータがありません。
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI003 As String = "SGI003"

    ''' <summary>
    ''' SGI004 イン夫メーション削除完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI004 As String = "SGI004"

    ''' <summary>
    ''' SGI005 出力完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI005 As String = "SGI005"

    ''' <summary>
    ''' SGI006 受理完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI006 As String = "SGI006"

    ''' <summary>
    ''' SGI007 チェック実行完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI007 As String = "SGI007"

    ''' <summary>
    ''' SGI008 差戻し完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI008 As String = "SGI008"

    ''' <summary>
    ''' SGI009 検索中
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI009 As String = "SGI009"

    ''' <summary>
    ''' SGI010 検索完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI010 As String = "SGI010"

    ''' <summary>
    ''' SGI011 トン超InChIコードリスト作成インフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI011 As String = "SGI011"

    ''' <summary>
    ''' SGI012 確認済データ無しインフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI012 As String = "SGI012"

    ''' <summary>
    ''' SGI013 取下げ完了インフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI013 As String = "SGI013"

    ''' <summary>
    ''' SGI014 取下げ取消完了インフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI014 As String = "SGI014"

    ''' <summary>
    ''' SGI015 受付完了インフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI015 As String = "SGI015"

    ''' <summary>
    ''' SGI016 不確認データ無しインフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI016 As String = "SGI016"

    ''' <summary>
    ''' SGI017 確認結果速報インフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI017 As String = "SGI017"

    ''' <summary>
    ''' SGI018 数量調整完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI018 As String = "SGI018"

    ''' <summary>
    ''' SGI019 数量調整取消し完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI019 As String = "SGI019"

    ''' <summary>
    ''' SGI020 グループ割当完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI020 As String = "SGI020"

    ''' <summary>
    ''' SGI021 処理中断メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI021 As String = "SGI021"

    ''' <summary>
    ''' SGI022 処理実行中メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI022 As String = "SGI022"

    ''' <summary>
    ''' SGI023 レイヤーレベル上昇完了メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI023 As String = "SGI023"

    ''' <summary>
    ''' SGI024 molファイル再作成推奨メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_INFO_SGI024 As String = "SGI024"

#End Region

#Region "審査システム コンファーム"

    ''' <summary>
    ''' SGC001 削除確認
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC001 As String = "SGC001"

    ''' <summary>
    ''' SGC002 受付処理中断メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC002 As String = "SGC002"

    ''' <summary>
    ''' SGC003 前回リスト作成以降の排出係数変更メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC003 As String = "SGC003"

    ''' <summary>
    ''' SGC004 登録確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC004 As String = "SGC004"

    ''' <summary>
    ''' SGC005 更新確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC005 As String = "SGC005"

    ''' <summary>
    ''' SGC006 合併確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC006 As String = "SGC006"

    ''' <summary>
    ''' SGC007 受理確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC007 As String = "SGC007"

    ''' <summary>
    ''' SGC008 差戻し確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC008 As String = "SGC008"

    ''' <summary>
    ''' SGC009 取込開始メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC009 As String = "SGC009"

    ''' <summary>
    ''' SGC010 画面遷移確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC010 As String = "SGC010"

    ''' <summary>
    ''' SGC011 リスト作成確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC011 As String = "SGC011"

    ''' <summary>
    ''' SGC013 送信確認ダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC013 As String = "SGC013"

    ''' <summary>
    ''' SGC014 取下げ確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC014 As String = "SGC014"

    ''' <summary>
    ''' SGC015　取下げ取消確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC015 As String = "SGC015"

    ''' <summary>
    ''' SGC017 数量調整取消確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC017 As String = "SGC017"

    ''' <summary>
    ''' SGC018 グループ割当未完了InChIコード含量警告
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC018 As String = "SGC018"

    ''' <summary>
    ''' SGC019 チェック確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC019 As String = "SGC019"

    ''' <summary>
    ''' SGC020 一覧上の全申出書出力確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC020 As String = "SGC020"

    ''' <summary>
    ''' SGC021 再チェック確認
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC021 As String = "SGC021"

    ''' <summary>
    ''' SGC022 トン超確認
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC022 As String = "SGC022"

    ''' <summary>
    ''' SGC023 レイヤーレベル上昇チェック破棄確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC023 As String = "SGC023"

    ''' <summary>
    ''' SGC024 再取込確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC024 As String = "SGC024"

    ''' <summary>
    ''' SGC025 レイヤーレベル上昇確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_DISP_CONFIRMATION_SGC025 As String = "SGC025"

#End Region

#Region "審査システム sacraファイルエクスポート ログメッセージ"

    ''' <summary>
    ''' SFE002：ファイルダウンロード失敗エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE002 As String = "SFE002"

    ''' <summary>
    ''' SFE003：例外発生
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE003 As String = "SFE003"

    ''' <summary>
    ''' SFE004：対象レスポンスファイルが見つからない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE004 As String = "SFE004"

    ''' <summary>
    ''' SFE007：既に登録されている受付番号（手入力）
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE007 As String = "SFE007"

    ''' <summary>
    ''' SFE008：必須チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE008 As String = "SFE008"

    ''' <summary>
    ''' SFE009：数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE009 As String = "SFE009"

    ''' <summary>
    ''' SFE010：英数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE010 As String = "SFE010"

    ''' <summary>
    ''' SFE011：全角文字チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE011 As String = "SFE011"

    ''' <summary>
    ''' SFE012：桁数エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE012 As String = "SFE012"

    ''' <summary>
    ''' SFE013：文字数エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE013 As String = "SFE013"

    ''' <summary>
    ''' SFE014：範囲エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE014 As String = "SFE014"

    ''' <summary>
    ''' SFE015：ヘッダー不備
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE015 As String = "SFE015"

    ''' <summary>
    ''' SFE016：データベース登録失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE016 As String = "SFE016"

    ''' <summary>
    ''' SFE017：sacra接続失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE017 As String = "SFE017"

    ''' <summary>
    ''' SFE018：sacraファイル送信失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE018 As String = "SFE018"

    ''' <summary>
    ''' SFE020：フォルダの存在しない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE020 As String = "SFE020"

    ''' <summary>
    ''' SFE021：データ登録失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE021 As String = "SFE021"

    ''' <summary>
    ''' SFE022：sacra審査結果ステータス送信失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE022 As String = "SFE022"

    ''' <summary>
    ''' SFE023：受付番号が存在しない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE023 As String = "SFE023"

    ''' <summary>
    ''' SFE024：拡張子がcsvじゃない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE024 As String = "SFE024"

    ''' <summary>
    ''' SFE025：小数点数値チェックエラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE025 As String = "SFE025"

    ''' <summary>
    ''' SFE026：特殊文字含有エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE026 As String = "SFE026"

    ''' <summary>
    ''' SFE027：ファイル出力失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE027 As String = "SFE027"

    ''' <summary>
    ''' SFE029：不正値設定エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE029 As String = "SFE029"

    ''' <summary>
    ''' SFE031：物質CD,構造コード桁数エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE031 As String = "SFE031"

    ''' <summary>
    ''' SFE032：処理番号のmolファイル未存在
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE032 As String = "SFE032"

    ''' <summary>
    ''' SFE033：重複設定エラー
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE033 As String = "SFE033"

    ''' <summary>
    ''' SFE034：処理番号と申出番号が一致不可能
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE034 As String = "SFE034"

    ''' <summary>
    ''' SFE035：法人番号が未登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE035 As String = "SFE035"

    ''' <summary>
    ''' SFE036：既に同じ受付番号が使用されている
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE036 As String = "SFE036"

    ''' <summary>
    ''' SFE037：指定された受付番号はすでに継続チェック済み
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_ERROR_SFE037 As String = "SFE037"

#End Region

#Region "審査システム sacraファイルエクスポート 警告ログメッセージ"

    ''' <summary>
    ''' SFW001：申請ＩＤの対象のアーカイブがありません。
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW001 As String = "SFW001"

    ''' <summary>
    ''' SFW002：アーカイブ解凍失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW002 As String = "SFW002"

    ''' <summary>
    ''' SFW003：申出書ファイルがない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW003 As String = "SFW003"

    ''' <summary>
    ''' SFW006：古いバージョンのCSVファイルが添付されている
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW006 As String = "SFW006"

    ''' <summary>
    ''' SFW007：構造式画像の添付がない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW007 As String = "SFW007"

    ''' <summary>
    ''' SFW008：既に一覧上に登録されている受付番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW008 As String = "SFW008"

    ''' <summary>
    ''' SFW009：ファイルが開けません
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW009 As String = "SFW009"

    ''' <summary>
    ''' SFW010：登録されていない処理番号が使用されています
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW010 As String = "SFW010"

    ''' <summary>
    ''' SFW013：molファイルコード変換処理に失敗した場合のログ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_WARNING_SFW013 As String = "SFW013"

#End Region

#Region "審査システム sacraファイルエクスポート Infoログメッセージ"

    ''' <summary>
    ''' SFI004：申請データ一覧件数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI004 As String = "SFI004"

    ''' <summary>
    ''' SFI005：ダウンロード完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI005 As String = "SFI005"

    ''' <summary>
    ''' SFI006：ファイル展開を行う申請ＩＤを検索中
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI006 As String = "SFI006"

    ''' <summary>
    ''' SFI007：ファイル展開を行う申請ＩＤ件数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI007 As String = "SFI007"

    ''' <summary>
    ''' SFI010：ＤＢ登録を行う申請ＩＤ件数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI010 As String = "SFI010"

    ''' <summary>
    ''' SFI013：申請データ登録成功
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI013 As String = "SFI013"

    ''' <summary>
    ''' SFI014：既に登録されている申出書なので登録失敗のログメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI014 As String = "SFI014"

    ''' <summary>
    ''' SFI015：データ登録失敗
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI015 As String = "SFI015"

    ''' <summary>
    ''' SFI018：申請データ取込開始
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI018 As String = "SFI018"

    ''' <summary>
    ''' SFI019：申請データ取込完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI019 As String = "SFI019"

    ''' <summary>
    ''' SFI020：総データ数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI020 As String = "SFI020"

    ''' <summary>
    ''' SFI021：エラーデータ数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI021 As String = "SFI021"

    ''' <summary>
    ''' SFI022：sacra接続成功
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI022 As String = "SFI022"

    ''' <summary>
    ''' SFI023：sacraファイル送信完了
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI023 As String = "SFI023"

    ''' <summary>
    ''' SFI026：対象の%1ファイルがありません。
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI026 As String = "SFI026"

    ''' <summary>
    ''' SFI027：審査処理結果ステータス送信成功
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI027 As String = "SFI027"

    ''' <summary>
    ''' SFI030：総取込件数＝%1
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI030 As String = "SFI030"

    ''' <summary>
    ''' SFI031：エラー取込件数＝%1
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MSG_FILE_INFO_SFI031 As String = "SFI031"

#End Region

#Region "審査システム メッセージマップ"

    ''' <summary>
    ''' 審査システムメッセージマップ
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ReadOnly EXAMINATION_MESSAGE As New Dictionary(Of String, String) From {
        {MSG_DISP_ERROR_SGE001, "%1が入力されていません。"},
        {MSG_DISP_ERROR_SGE002, "%1が選択されていません。"},
        {MSG_DISP_ERROR_SGE003, "%1に数値以外が入力されています。"},
        {MSG_DISP_ERROR_SGE004, "%1に英数字以外が入力されています。"},
        {MSG_DISP_ERROR_SGE005, "%1は全角文字で入力してください。"},
        {MSG_DISP_ERROR_SGE006, "%1が%2桁を超えています。"},
        {MSG_DISP_ERROR_SGE007, "%1が%2文字を超えています。"},
        {MSG_DISP_ERROR_SGE008, "%1は%2から%3の範囲で入力してください。"},
        {MSG_DISP_ERROR_SGE009, "審査官コード、またはパスワードが間違っています。"},
        {MSG_DISP_ERROR_SGE010, "%1は既に登録済みです。"},
        {MSG_DISP_ERROR_SGE011, "パスワードとパスワード確認が一致しません。"},
        {MSG_DISP_ERROR_SGE012, "取消済の審査官のパスワードは変更できません。"},
        {MSG_DISP_ERROR_SGE013, "開始年（西暦）が重複しています。"},
        {MSG_DISP_ERROR_SGE014, "%1の開始が終了より大きくなっています。"},
        {MSG_DISP_ERROR_SGE015, "システムエラーが発生しました。"},
        {MSG_DISP_ERROR_SGE016, "%1の出力に失敗しました。"},
        {MSG_DISP_ERROR_SGE017, "選択した申出者（事業者）の申出書にエラーのある申出書があります。受理できません。"},
        {MSG_DISP_ERROR_SGE018, "%1の取得に失敗しました。"},
        {MSG_DISP_ERROR_SGE019, "%1の出力に失敗しました。"},
        {MSG_DISP_ERROR_SGE020, "%1が未登録です。"},
        {MSG_DISP_ERROR_SGE021, "%1は取消済です。"},
        {MSG_DISP_ERROR_SGE022, "%1が相違しています。"},
        {MSG_DISP_ERROR_SGE026, "受付番号付与に失敗しました。申請が10万件を超えています。"},
        {MSG_DISP_ERROR_SGE027, "%1が不正な値です。"},
        {MSG_DISP_ERROR_SGE028, "本審査回にて受理済みのため、受理できません。"},
        {MSG_DISP_ERROR_SGE029, "%1の入力桁数は小数点%2桁までです。"},
        {MSG_DISP_ERROR_SGE030, "会社エラーはありません。"},
        {MSG_DISP_ERROR_SGE031, "様式エラーはありません。"},
        {MSG_DISP_ERROR_SGE033, "差戻し済及び受理済の申出書のチェックはできません。"},
        {MSG_DISP_ERROR_SGE034, "%1に外字が含まれています。"},
        {MSG_DISP_ERROR_SGE035, "画像変換に失敗しました。"},
        {MSG_DISP_ERROR_SGE036, "この画像ファイルは取込できません。"},
        {MSG_DISP_ERROR_SGE037, "合計が%1を超えています。"},
        {MSG_DISP_ERROR_SGE038, "差戻しが完了している申出書のため、修正できません。"},
        {MSG_DISP_ERROR_SGE040, "審査済期間の元号データが存在しなくなるため、更新できません。"},
        {MSG_DISP_ERROR_SGE043, "%1が選択されているため、送信できません。"},
        {MSG_DISP_ERROR_SGE044, "対象の申出情報がありません。"},
        {MSG_DISP_ERROR_SGE045, "グループ割当済の申出情報のため、取下げできません。"},
        {MSG_DISP_ERROR_SGE046, "数量調整チェック済の申出情報のため、取下げできません。"},
        {MSG_DISP_ERROR_SGE047, "継続チェックに未処理またはエラーのある申出書があるため、%1トン超リストを作成できません。"},
        {MSG_DISP_ERROR_SGE048, "用途番号を用いたデータが存在しているため、変更できません。"},
        {MSG_DISP_ERROR_SGE049, "グループ割当が完了していないため、数量調整できません。"},
        {MSG_DISP_ERROR_SGE051, "出力対象が選択されていません。"},
        {MSG_DISP_ERROR_SGE052, "プリンタ設定情報が設定されていません。印刷する場合は、プリンタ設定をしてからやり直してください。"},
        {MSG_DISP_ERROR_SGE053, "%1は整数部%2桁、小数部%3桁以内で入力してください。"},
        {MSG_DISP_ERROR_SGE054, "Adobe Readerがインストールされていません。"},
        {MSG_DISP_ERROR_SGE055, "%1に特殊記号もしくは特殊文字が入力されています。"},
        {MSG_DISP_ERROR_SGE056, "用途番号が重複しています。"},
        {MSG_DISP_ERROR_SGE057, "%1の%2と%3の大小関係が逆転しています。"},
        {MSG_DISP_ERROR_SGE058, "成分比率の合計が100%に達しません。"},
        {MSG_DISP_ERROR_SGE059, "%1は%2桁で入力してください。"},
        {MSG_DISP_ERROR_SGE060, "法人インフォへの接続に失敗しました。"},
        {MSG_DISP_ERROR_SGE061, "法人インフォに%1が見つかりませんでした。"},
        {MSG_DISP_ERROR_SGE062, "終了日付と開始日付の関係が不正な箇所があります。"},
        {MSG_DISP_ERROR_SGE063, "指定したファイルはmolファイルとして有効ではありません。"},
        {MSG_DISP_ERROR_SGE064, "レイヤーレベルを上昇できないInChIコードが存在しました。" & vbCr & "詳細はログを確認してください。"},
        {MSG_DISP_ERROR_SGE065, "合計が%1に達していません。"},
        {MSG_DISP_ERROR_SGE066, "以下の会社の%2、トン超リスト作成が実施できません。" & vbCr & "詳細は申出内容要確認事業者一覧画面をご確認ください。%1"},
        {MSG_DISP_ERROR_SGE067, "受付番号：%1の用途追加申出は既に同じ申出書に対して用途追加の申出が提出されているため、受理できません。"},
        {MSG_DISP_ERROR_SGE068, "法人番号%1が事業者マスタに未登録のため、処理を中断します。"},
        {MSG_DISP_ERROR_SGE069, "以下の申出者（事業者）は申出書に取り下げられた申出書が含まれているため、受理できません。%1"},
        {MSG_DISP_ERROR_SGE070, "受付番号%1は、すでに受理されたデータ（取下げを含む）のため、この申出は受理できません。" & vbCr & "特に、取下げデータを再度申請する際は、再提出ではなく新規に申請を行う必要がありますので、ご確認ください。"},
        {MSG_DISP_ERROR_SGE071, "受付番号：%1の用途追加申出は追加元の申出書の数量が確定されていないため、受理できません。"},
        {MSG_DISP_ERROR_SGE072, "選択中の申出書は用途追加申請のため、%1は実行できません。"},
        {MSG_DISP_ERROR_SGE073, "他の申出書を取込み中のため、取込みを開始できません。時間を置いてから実施してください。"},
        {MSG_DISP_ERROR_SGE074, "この申出書は小出し中断の申出書のため、取下げ取消を実行できません。"},
        {MSG_DISP_ERROR_SGE075, "受付番号：%1, %2に同じ用途追加受付番号：%3が設定されているため、受理できません。"},
        {MSG_DISP_WARNING_SGW001, "SMILESが不確認物質に設定されています。：%1"},
        {MSG_DISP_WARNING_SGW002, "処理番号に紐付くmolファイルがありません。：%1"},
        {MSG_DISP_WARNING_SGW003, "前年度申出番号に6桁の申出が含まれています。"},
        {MSG_DISP_WARNING_SGW004, "%1申出書のステータスが更新されています。" & vbCrLf & "%2を実施してください。"},
        {MSG_DISP_WARNING_SGW005, "レイヤーレベル上昇不可 レイヤーレベル：%1、高分子：%2、原料：%3、" & vbCrLf & "InChIコード：%4"},
        {MSG_DISP_WARNING_SGW006, "小出し中の申出書を取下げようとしています。" & vbCrLf & "実行後は取下げ取消は行えないので対象を要確認の上実行してください。"},
        {MSG_DISP_INFO_SGI001, "登録が完了しました。"},
        {MSG_DISP_INFO_SGI002, "更新が完了しました。"},
        {MSG_DISP_INFO_SGI003, "該当するデータがありません。"},
        {MSG_DISP_INFO_SGI004, "削除が完了しました。"},
        {MSG_DISP_INFO_SGI005, "対象の出力が完了しました。"},
        {MSG_DISP_INFO_SGI006, "受理しました。"},
        {MSG_DISP_INFO_SGI007, "チェック実行が完了しました。"},
        {MSG_DISP_INFO_SGI008, "差戻しが完了しました。"},
        {MSG_DISP_INFO_SGI009, "検索中です．．．．．．"},
        {MSG_DISP_INFO_SGI010, "検索が完了しました。（%1件）"},
        {MSG_DISP_INFO_SGI011, "%1トン超InChIコードリスト作成が完了しました。"},
        {MSG_DISP_INFO_SGI012, "確認済の申出書データが存在しません。"},
        {MSG_DISP_INFO_SGI013, "取下げが完了しました。"},
        {MSG_DISP_INFO_SGI014, "取下げが取り消されました。"},
        {MSG_DISP_INFO_SGI015, "%1が受け付けられました。"},
        {MSG_DISP_INFO_SGI016, "不確認の申出書データが存在しません。"},
        {MSG_DISP_INFO_SGI017, "審査が終了しましたので、確認結果を速報します。後日、正式に書面での通知を行います。\n数量調整結果（確認数量：%1／申出数量：%2）"},
        {MSG_DISP_INFO_SGI018, "数量調整が完了しました。"},
        {MSG_DISP_INFO_SGI019, "数量調整取消が完了しました。"},
        {MSG_DISP_INFO_SGI020, "グループ割当が完了しました。"},
        {MSG_DISP_INFO_SGI021, "%1を中断しました。"},
        {MSG_DISP_INFO_SGI022, "%1作成中です。(%2/%3)"},
        {MSG_DISP_INFO_SGI023, "選択したInChIコードのレイヤーレベルを上昇しました。"},
        {MSG_DISP_INFO_SGI024, "取込まれているmolファイルの再作成を推奨します。"},
        {MSG_DISP_CONFIRMATION_SGC001, "削除します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC002, "受付処理が未完了の申出書があります。審査処理を行いますか？\n総申出数＝%1\n受付処理が未完了の申出数＝%2"},
        {MSG_DISP_CONFIRMATION_SGC003, "前回%1トン超リスト作成されてから、排出係数が変更されています。%1トン超リストを再作成してよろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC004, "登録します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC005, "更新します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC006, "合併します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC007, "受理を行います。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC008, "差戻します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC009, "取込を開始します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC010, "画面の内容が変更されていますがよろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC011, "%1トン超リストを作成します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC013, "送信します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC014, "取下げます。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC015, "取下げを取り消します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC017, "数量調整取消しを実行します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC018, "選択したデータにグループ割当が未完了のInChIコードが含まれています。グループ割当が済のInChIコードについてのみ数量調整しますが、よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC019, "%1チェックを問題なしにします。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC020, "一覧上の申出書をすべて出力します。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC021, "すでにチェック実行済みの申出書が含まれています。\n再チェックを行いますか？"},
        {MSG_DISP_CONFIRMATION_SGC022, "継続チェックに未処理またはエラーのある申出書があります。\n%1トン超リストを作成しますか？"},
        {MSG_DISP_CONFIRMATION_SGC023, "レイヤーレベル上昇のチェック状態が破棄されます。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC024, "再取込を行わない場合、未ダウンロードの申請IDデータが破棄されます。よろしいですか？"},
        {MSG_DISP_CONFIRMATION_SGC025, "レイヤーレベル上昇を行います。よろしいですか？"},
        {MSG_FILE_ERROR_SFE002, "ダウンロードに失敗しました。申請書ID[%1]"},
        {MSG_FILE_ERROR_SFE003, "例外が発生しました。"},
        {MSG_FILE_ERROR_SFE004, "問い合わせ結果ファイルが見つかりません。"},
        {MSG_FILE_ERROR_SFE007, "既に登録されています。（受付番号：%1、法人番号：%2、行数：%3）"},
        {MSG_FILE_ERROR_SFE008, "%1行目　%2　入力されていません。"},
        {MSG_FILE_ERROR_SFE009, "%1行目　%2　数値以外が入力されています。"},
        {MSG_FILE_ERROR_SFE010, "%1行目　%2　英数字以外が入力されています。"},
        {MSG_FILE_ERROR_SFE011, "%1行目　%2　全角文字で入力してください。"},
        {MSG_FILE_ERROR_SFE012, "%1行目　%2　%3桁を超えています。"},
        {MSG_FILE_ERROR_SFE013, "%1行目　%2　%3文字を超えています。"},
        {MSG_FILE_ERROR_SFE014, "%1行目　%2　%3から%4の範囲で入力してください。"},
        {MSG_FILE_ERROR_SFE015, "ヘッダー情報に不備があります。（%1）"},
        {MSG_FILE_ERROR_SFE016, "%1行目　データベースに登録できませんでした。"},
        {MSG_FILE_ERROR_SFE017, "sacraと接続できませんでした。"},
        {MSG_FILE_ERROR_SFE018, "sacraファイル送信が失敗しました。（申請ID：%1）"},
        {MSG_FILE_ERROR_SFE020, "格納先フォルダが存在しません。（%1）"},
        {MSG_FILE_ERROR_SFE021, "%1　%2の登録に失敗しました。"},
        {MSG_FILE_ERROR_SFE022, "sacra審査結果ステータス送信に失敗しました。（申請ID：%1）"},
        {MSG_FILE_ERROR_SFE023, "%1行目　受付番号＝%2の申出書データが存在しません。"},
        {MSG_FILE_ERROR_SFE024, "ファイル拡張子が「%1」ではないため、取込できません。"},
        {MSG_FILE_ERROR_SFE025, "%1行目　%2　整数部%3桁、小数部%4桁以内で入力してください。"},
        {MSG_FILE_ERROR_SFE026, "%1行目　%2　特殊記号もしくは特殊文字が入力されています。"},
        {MSG_FILE_ERROR_SFE027, "ファイル出力に失敗しました。（%1）"},
        {MSG_FILE_ERROR_SFE029, "%1行目　%2　不正な値が入力されています。"},
        {MSG_FILE_ERROR_SFE031, "%1行目　%2は%3桁で入力してください。"},
        {MSG_FILE_ERROR_SFE032, "処理番号 %1のmolファイルが見つかりません"},
        {MSG_FILE_ERROR_SFE033, "%1行目　%2　重複して設定されています。"},
        {MSG_FILE_ERROR_SFE034, "%1行目　処理番号 %2 に対する%3が一致しません。"},
        {MSG_FILE_ERROR_SFE035, "%1行目　法人番号 %2 が事業者マスタに未登録のため、取込できません。"},
        {MSG_FILE_ERROR_SFE036, "%1行目　%2で、既に同じ受付番号 %3 が使用されているため取込できません。受付番号を変更して再登録してください。"},
        {MSG_FILE_ERROR_SFE037, "%1行目　受付番号 %2 は継続チェック済みのため取込できません。継続チェックを取消した上で再登録してください。"},
        {MSG_FILE_WARNING_SFW001, "申請ID＝%1にアーカイブファイルがありません。"},
        {MSG_FILE_WARNING_SFW002, "申請ID＝%1のアーカイブファイルの解凍に失敗しました。"},
        {MSG_FILE_WARNING_SFW003, "申請ID＝%1の申出書ファイルがありません｡"},
        {MSG_FILE_WARNING_SFW006, "申請ID＝%1は古いバージョンの申出ファイルです。"},
        {MSG_FILE_WARNING_SFW007, "申請ID＝%1の構造式画像ファイルがありません｡"},
        {MSG_FILE_WARNING_SFW008, "[%1]会社コード＝%2、申出番号＝%3は既に提出済みのため受付を拒否しました。"},
        {MSG_FILE_WARNING_SFW009, "ファイルが開けません　：%1"},
        {MSG_FILE_WARNING_SFW010, "申請ID=%1は登録されていない処理番号が使用されています。"},
        {MSG_FILE_WARNING_SFW013, "申請ID＝%1のmolファイルコード変換に失敗しました。"},
        {MSG_FILE_INFO_SFI004, "%1件見つかりました。"},
        {MSG_FILE_INFO_SFI005, "ダウンロードが完了しました。申請ID[%1]"},
        {MSG_FILE_INFO_SFI006, "ファイル展開を行う申請ＩＤを検索中･･･"},
        {MSG_FILE_INFO_SFI007, "ファイル展開を行う申請ＩＤは%1件です"},
        {MSG_FILE_INFO_SFI010, "ＤＢ登録を行う申請ＩＤは%1件です"},
        {MSG_FILE_INFO_SFI013, "[%1]会社コード＝%2、申請ID＝%3：登録に成功しました。"},
        {MSG_FILE_INFO_SFI014, "[%1]会社コード＝%2、申請ID＝%3：既に提出済みのため受付を拒否しました。"},
        {MSG_FILE_INFO_SFI015, "[%1]会社コード＝%2、申請ID＝%3：登録に失敗しました。"},
        {MSG_FILE_INFO_SFI018, "取込開始：%1"},
        {MSG_FILE_INFO_SFI019, "取込完了：%1"},
        {MSG_FILE_INFO_SFI020, "総申出件数＝%1"},
        {MSG_FILE_INFO_SFI021, "エラー申出件数＝%1"},
        {MSG_FILE_INFO_SFI022, "sacra連携接続完了"},
        {MSG_FILE_INFO_SFI023, "ファイル送信成功（申請ID：%1）"},
        {MSG_FILE_INFO_SFI026, "対象の%1ファイルがありません。"},
        {MSG_FILE_INFO_SFI027, "審査処理結果ステータス送信成功（申請ID：%1）"},
        {MSG_FILE_INFO_SFI030, "総取込件数＝%1"},
        {MSG_FILE_INFO_SFI031, "エラー取込件数＝%1"}
        }

#End Region

End Class
