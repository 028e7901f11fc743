''' <summary>
''' Declares public buffers and state shared across the program: byte buffers for serial send and
''' receive, per-controller flags and text slots, verification sheet name tables, and error and
''' language lists, with flags for the initial communication.
''' </summary>
Module DataList

#Region "通信定義"

    Public Const BUFFER_SIZE = 80           'SCIバッファーのサイズ(20Lバイトx4)
    Public Const FREE_BUFFER_SIZE = 160     'フリー通信用SCIバッファーのサイズ(20Lバイトx8)

    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 16 entries, 0 through 15.
    ''' </summary>
    Public IsController(15) As Boolean             ' 制御器番号  True:有り False:無し

    ''' <summary>
    ''' With upper bound BUFFER_SIZE each buffer has 81 bytes, indexes 0 to 80.
    ''' </summary>
    Public SendData(BUFFER_SIZE) As Byte   'SCI送信用データ格納バッファー
    Public RendData(BUFFER_SIZE) As Byte   'SCI受信用データ格納バッファー

    Public SendFreeData(FREE_BUFFER_SIZE) As Byte       'フリー通信コマンド送信用データ格納バッファー

#End Region

#Region "加速度データ"
    Public Const ACC_DATA_EW2H = 1000
    Public Const ACC_DATA_EW2G10S = 600
    Public Const ACC_DATA_EW2G10H = 600
    Public Const ACC_DATA_EW2G12S = 600
    Public Const ACC_DATA_EW2G12H = 600
    Public Const ACC_DATA_EW2G16S = 600
    Public Const ACC_DATA_EW2G16H = 600
#End Region

#Region "ARv9 2代目通信定義"
    Public ReceiveCommandAfterTimer As Integer = 30  '受信後無応答のコマンド実行上限
#End Region

#Region "動作確認シート"

    ''' <summary>
    ''' Upper bounds 32 and 100 equal PNT_NUM and PRM_NUM, giving 33 and 101 slots.
    ''' </summary>
    Public Verification_DispPnt(32) As String             '動作確認シート：表示部ポイント名称
    Public Verification_DispPrm(100) As String            '動作確認シート：表示部パラメーター名称
    Public Verification_ReadPnt(32) As String             '動作確認シート：読込部ポイント名称
    Public Verification_ReadPrm(100) As String            '動作確認シート：読込部パラメーター名称
#End Region

#Region "モニタフォーム"

    Public AllMonitorData(15) As String            'モニタフォーム表示データ

#End Region

#Region "エラー"

    Public ControllerActuatorNo(15) As String           '選択アクチュエータ番号
    ''' <summary>
    ''' Declared without As, so the field is typed Object and calls on the list are late bound.
    ''' </summary>
    Public ErrorList = New List(Of String)()

#End Region

#Region "入力ダイアログ・メッセージボックスのタイトル"

    Public SelectLanguage As Integer                  '選択言語
    Public LabelLanguageList = New List(Of String)()  '入力ダイアログタイトル言語テーブル

#End Region

    Public AllMonitorNo As Integer            'モニタフォーム表示アクチュエータ数

    Public Special_Version As Boolean         '特別仕様・テストモードON
    Public InitContorol As Boolean            '初期通信トレースフラグ
    Public NowContorolNo As Integer           '初期通信コントロールNo

End Module
