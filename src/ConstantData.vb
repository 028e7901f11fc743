''' <summary>
''' Holds the shared numeric settings that other code reads by name: serial protocol limits and
''' ASCII codes, parameter numbers, message box result codes, reply parsing offsets, tab page
''' indexes, language codes, DIO bit positions, transmit timer values and grid column widths. Nearly
''' all members are Const and typed Integer from their literals. Two grid width limits are instead
''' computed from form tab page widths when the module is first initialized, and one Boolean flag is
''' left writable.
''' </summary>
Module ConstantData


#Region "シリアル通信関連定数定義"
    Public Const comp = 15      'アクチュエータ最大数(第１回・第２回通信)
    Public Const cont = 15      'アクチュエータ最大数(第３回通信〜)
    Public Const COM_PORT_MAX = 150 'コンピュータに登録可能なCOMポート番号
    Public Const PNT_NUM = 32       'シリーズの最大ポイント数
    Public Const PRM_NUM = 100      'シリーズの最大パラメータ数
    Public Const TeachTimes = 3     '教示データ送信回数
    Public Const FREE_COMMAND_LINES = 26    '任意コマンドの送信最大行数

    ''' <summary>
    ''' Each value is the ASCII code of the character in its trailing comment, so bytes in a send or
    ''' receive buffer can be compared against it directly.
    ''' </summary>
    Public Const CHR_0 = &H30           '"0"
    Public Const CHR_A = &H41           '"A"
    Public Const CHR_CAMMA = &H2C       '","
    Public Const CHR_QUESTION = &H3F    '"?"
    Public Const CHR_P = &H50           '"P"
    Public Const CHR_R = &H52           '"R"
    Public Const CHR_M = &H4D           '"M"

    'パラメータ0(機種番号) - 10 の値
    Public Const PRM_0 = &H0
    Public Const PRM_1 = &H1
    Public Const PRM_2 = &H2
    Public Const PRM_5 = &H5
    Public Const PRM_6 = &H6
    Public Const PRM_7 = &H7
    Public Const PRM_A = &HA
    Public Const PRM_B = &HB
    Public Const PRM_C = &HC
    Public Const PRM_D = &HD
    Public Const PRM_F = &HF
    Public Const PRM_10 = &H10
    Public Const PRM_11 = &H11
    Public Const PRM_12 = &H12
    Public Const PRM_14 = &H14
    Public Const PRM_15 = &H15
    Public Const PRM_16 = &H16
    Public Const PRM_17 = &H17
    Public Const PRM_19 = &H19
    Public Const PRM_1A = &H1A
    Public Const PRM_1B = &H1B
    Public Const PRM_1C = &H1C
    Public Const PRM_3E = &H3E
    Public Const PRM_3F = &H3F
    Public Const PRM_40 = &H40
    Public Const PRM_48 = &H48
    Public Const PRM_49 = &H49
    Public Const PRM_4A = &H4A
#End Region

#Region "メッセージボックス応答定数定義"
    ''' <summary>
    ''' These equal the standard Windows message box result codes, so they compare equal to
    ''' MsgBoxResult.Yes, No and Cancel.
    ''' </summary>
    Public Const Qes_Yes = 6
    Public Const Qes_No = 7
    Public Const Qes_Cancel = 2
#End Region

#Region "応答解析定数定義"
    Public Const NotAntatorNo = 0
    Public Const OkCommaStartPos = 4
    Public Const NgCommaStartPos = 4
    Public Const StopCommaStartPos = 6
    Public Const ErrorCodeLength = 2
    Public Const ActuatorCodeLength = 2
#End Region

#Region "Form用定数定義"
    Public Const MAIN_FORM_TAB_PAGE = 0
    Public Const FREE_FORM_TAB_PAGE = 1
    Public Const MONITOR_FORM_TAB_PAGE = 2
    Public Const EASY_TAB_PAGE = 3
#End Region

#Region "EasyForm用定数定義"
    Public Const PNT_GRID_TAB_PAGE = 0
    Public Const PRM_GRID_TAB_PAGE = 1
    Public Const GMINGMAX_TAB_PAGE = 2
    Public Const ERROR_HISTORY_TAB_PAGE = 3
#End Region

#Region "言語定数定義"
    Public Const LANGUAGE_JAPANESE = 0
    Public Const LANGUAGE_ENGLISH = 1
#End Region

#Region "DIO定数定義"
    ''' <summary>
    ''' Positions run over the odd numbers from 1 to 23, in steps of two.
    ''' </summary>
    Public Const DIO_HOLD_POSITION = 1     '※DIO1収録位置(切替)
    Public Const DIO_INPOS_POSITION = 3    '※DIO3収録位置(到達)
    Public Const DIO_BUSY_POSITION = 5     '※DIO5収録位置(動作)
    Public Const DIO_READY_POSITION = 7    '※DIO7収録位置(サーボ)
    Public Const DIO_ORG_POSITION = 9      '※DIO9収録位置(原点)
    Public Const DIO_START_POSITION = 11    'スタート信号
    Public Const DIO_STOP_POSITION = 13     'ストップ信号
    Public Const DIO_POS4_POSITION = 15
    Public Const DIO_POS3_POSITION = 17
    Public Const DIO_POS2_POSITION = 19
    Public Const DIO_POS1_POSITION = 21
    Public Const DIO_POS0_POSITION = 23
#End Region

#Region "TRANSMIT TIME 定数定義"
    Public Const TRANSMIT_TIMER_ONE = 3
    Public Const TRANSMIT_TIMER_SHORT = 15
    Public Const TRANSMIT_TIMER_TEACH = 30
    Public Const TRANSMIT_TIMER_WRITE = 100
    Public Const TRANSMIT_TIMER_INIT = 1000
    Public Const TRANSMIT_TIMER_LONG = 2500
    Public Const TRANSMIT_TIMER_MOMCH = 4000
#End Region

#Region "不明"


    ''' <summary>
    ''' As a module field it starts as False and stays so until other code sets it.
    ''' </summary>
    Public SoftLaunchFirst As Boolean     'ソフトランチ後初期通信終了フラグ


#End Region

#Region "パラメータ・ポイントグリッド列幅"
    ''' <summary>
    ''' The parameter grid column widths sum to exactly 100, and so do the point grid widths below.
    ''' </summary>
    Public Const GridPRM_No_Width = 8
    Public Const GridPRM_Atai_Width = 7
    Public Const GridPRM_Hanni_Width = 24
    Public Const GridPRM_Tanni_Width = 12
    Public Const GridPRM_Syokiti_Width = 7
    Public Const GridPRM_Comment_Width = 28
    Public Const GridPRM_Send_Width = 7
    Public Const GridPRM_Receive_Width = 7
    ''' <summary>
    ''' Evaluated once, when the module is first accessed, as 99 percent of the tab page width; a
    ''' width of 800 gives 792. Later resizing of the page does not change it.
    ''' </summary>
    Public GridPRM_Maxsize As Integer = CInt(Main_Form.ParameterTabPage.Width * 0.99)

    Public Const GridPNT_No_Width = 9
    Public Const GridPNT_Mode_Width = 8
    Public Const GridPNT_Iti_Width = 13
    Public Const GridPNT_Sokudo_Width = 13
    Public Const GridPNT_Tikara_Width = 10
    Public Const GridPNT_Comment_Width = 33
    Public Const GridPNT_Send_Width = 7
    Public Const GridPNT_Receive_Width = 7
    Public GridPNT_Maxsize As Integer = CInt(Main_Form.PointTabPage.Width * 0.99)

    Public Const Grid_ScrollBarWidth = 18
    Public Const Grid_RowHeadersWidthWidth = 24
#End Region

End Module
