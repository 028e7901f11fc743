#Region "■ 送信コマンド関係"
'自己定義Enum
''' <summary>全コマンド列挙子</summary>
Friend Enum AllCommand As Integer
    'Sub.vbのenforcedPACK()の中での番号　#########################################################
    ORG                      '1) ORG
    ''' <summary>
    ''' ORG is implicitly 0, so each value is one less than the position in its trailing comment:
    ''' MOVP is 1 though marked 2), and ALL_MONITOR, marked 61), is 60.
    ''' </summary>
    MOVP                     '2) MOVP
    MOVE_CHECK               '3) Move状態チェック
    VER                      '4) VER
    READ_ERR                 '5) ERR読込
    INIT_ERR                 '6) ↑+Init
    INIT_CON                 '7) ↑+Init('02)
    READ_PNT                 '8) PNT読込(全体)
    READ_ONE_PNT             '9) PNT読込(1点)
    READ_PRM                '10) PRM読込(全体)
    READ_ONE_PRM            '11) PRM読込(1点)
    READ_ACTIVE_NO          '12) ActNo読込
    VERIFICATION            '13) PNT/PRM照合
    VERIFICATION_PNT        '14) PNT照合
    VERIFICATION_PRM        '15) PRM照合
    WRITE_PNT               '16) PNT書込(全体)
    WRITE_ONE_PNT           '17) PNT書込(1点)
    WRITE_PRM               '18) PRM書込(全体)
    WRITE_ONE_PRM           '19) PRM書込(1点)
    INIT_PNT                '20) PNT初期化
    INIT_PRM_ShortCut       '21) PRM初期化(ショートカット)
    INIT_PRM_Menu           '22) PRM初期化(Menu)
    INIT_PRM_NoQuestion     '23) PRM初期化(イエス+イニシャル)
    READ_FIRST              '24) 初回読込作業
    SERVO                   '25) サーボON
    SERVO_OFF               '26) サーボOFF
    QPRM0                   '27) PNTのQPRM0
    GMAX                    '28) GMAX
    GMIN_GMAX_RESULT        '29) GMAX_GMAX計算結果　無限
    GMIN                    '30) GMAX_GMAX計算結果　真値
    ''' <summary>
    ''' These five size-detection members hold 30 to 34, one below their marked positions 31) to
    ''' 35).
    ''' </summary>
    WRITE_PRM_SIZE_DETECT_AFTER_ORG      '31) 自動計算用ORG後のmovp 追加↓
    WRITE_PRM_SIZE_DETECT_NO_ORG         '32) 計算可能な時のmovp
    WRITE_PRM_SIZE_DETECT_DATA_SEND      '33) GMAX,GMIN,PRM20を変更できるようにする
    WRITE_PRM_SIZE_DETECT_POSSIBLE       '34) サイズ検出ON(可能）
    WRITE_PRM_SIZE_DETECT_INPOSSIBLE     '35) サイズ検出ON(不可）
    X_PLUS                  '36) XPLUS
    X_MINUS                 '37) XMINUS
    XINC                    '38) XINC
    XDEC                    '39) XDEC
    WRITE_PRM_OriginShift   '40) オフセット量設定
    DIRECT_TEACH            '41) ダイレクトティーチ(初回)
    TEACH1                  '42) ティーチ１
    TEACH2                  '43) ティーチ2
    TEACH3                  '44) ティーチ3
    AFTER_TEACH_ORG         '45) ティーチ後
    AFTER_TEACH_OriginShift '46) オフセット後のティーチ
    INPUT_NUMBER_AFTER_SET_OriginShift   '47)
    AFTER_DIRECT_TEACH_SRVO_ON      '48) サーボON
    POS                             '49) 位置データを読み取る
    POS_AND_READ_DIO                '50) 位置データを読み取る
    COM_SET                         '51) COM接続
    TYPE_CHANGE                     '52) TYPEを変更する
    TYPE_LIMIT_CHANGE               '53) TYPEとリミット値を変更
    DEMO_START                      '54) デモモード開始
    DEMO_STOP                       '55) デモモード終了
    MOMCH                           '56) モードのチェック(エジット画面以外)
    NORMAL                          '57) モードのチェック(異常を確認できる)
    FREE_COMMAND                    '58) フリーコマンド
    EASY_START                      '59) イージーモードスタート
    EASY_STOP                       '60) イージーモードストップ
    ''' <summary>
    ''' ALL_MONITOR is the last member, with value 60; no count member follows, unlike the Num
    ''' terminators in the later enums.
    ''' </summary>
    ALL_MONITOR                     '61) ALL_MONITOR

End Enum

''' <summary>全コマンド列挙子</summary>
Friend Enum AllCommandReceive As Integer
    ''' <summary>
    ''' Numbering restarts at 0 here, so names shared with AllCommand have different values: MOVP is
    ''' 2 here but 1 in AllCommand, and GMAX is 19 here but 27 there. Converting between the two
    ''' enums must therefore go by name, not by integer.
    ''' </summary>
    VER
    QORG
    MOVP
    CHECK_ORG
    READ_ERR
    READ_PNT
    READ_PRM
    READ_ZON

    READ_ACTNO

    READ_ADDRESS_SWITCH 'アドレススイッチの読み込み

    READ_POS_DIO
    READ_EASY_POS_DIO

    VERIFICATION_PNT
    VERIFICATION_PRM

    ''' <summary>
    ''' The digits in QPRM0, QPRM13, QPRM35, QPRM60 and QPRM61 are part of the names only; the
    ''' members take the consecutive values 14 to 18.
    ''' </summary>
    QPRM0
    QPRM13
    QPRM35
    QPRM60
    QPRM61

    GMAX
    GMIN
    SIZE_ON_OFF

    INIT_PNT_CHECK
    WRITE_PRM_OriginShift

    TEACH        'ティーチ
    TEACH_STOP   'ティーチ停止

    DIRECT_TEACH_POS         'ダイレクトティーチの時のデータを読み込みエディット画面に反映
    DIRECT_TEACH_PRM35_POS   'ダイレクトティーチの時のデータを読み込みエディット画面に反映

    AFTER_TEACH_POS          'ダイレクトティーチの時のデータを読み込みエディット画面に反映

    AFTER_TEACH_ORG          'ティーチ後のオリジン

    POS                      'ポジション
    MONITOR
    ACT_MOVE_END
    ACT_HOLDPOS_END
    ''' <summary>
    ''' PALSE_JADGE is the last member at 34; there is no Num terminator.
    ''' </summary>
    PALSE_JADGE
End Enum

''' <summary>ActNoのデータ</summary>
Friend Enum Hand_ActNo As Integer
    ''' <summary>
    ''' Values start at 9 and each group counts up implicitly to its ...Num member, so EW2G10SNum is
    ''' 13 and EW2G10HNum is 18.
    ''' </summary>
    EW2G10S = 9
    EW2G10S10
    EW2G10S30
    EW2G10S50
    EW2G10SNum
    EW2G10H
    EW2G10H10
    EW2G10H30
    EW2G10H50
    EW2G10HNum

    EW2G12S = 19
    EW2G12S20
    EW2G12S40
    EW2G12S60
    EW2G12S80
    EW2G12SNum
    ''' <summary>
    ''' The explicit 24 equals the implicit value of EW2G12SNum, so both names share 24. The same
    ''' happens at 29 (EW2G12HNum and EW2G16S) and at 34 (EW2G16SNum and EW2G16H), so these integers
    ''' map to two names.
    ''' </summary>
    EW2G12H = 24
    EW2G12H20
    EW2G12H40
    EW2G12H60
    EW2G12H80
    EW2G12HNum
    EW2G16S = 29
    EW2G16S20
    EW2G16S40
    EW2G16S60
    EW2G16S100
    EW2G16SNum
    EW2G16H = 34
    EW2G16H20
    EW2G16H40
    EW2G16H60
    EW2G16H100
    EW2G16HNum
    ''' <summary>
    ''' Values jump from 39 (EW2G16HNum) to 71, so EW2H8 is 72 and EW2HNum is 75.
    ''' </summary>
    EW2H = 71
    EW2H8
    EW2H18
    EW2H28
    EW2HNum
    EW2HL = 81
    EW2HL8
    EW2HL18
    EW2HL28
    ''' <summary>
    ''' Num follows EW2HL28 (84), so it is 85. It is not a count of members, because the values have
    ''' gaps.
    ''' </summary>
    Num
End Enum

Friend Enum Hand_PRM_No As Integer
    ''' <summary>
    ''' Each value is the controller parameter number. Gaps are closed by explicit assignments, so
    ''' OrgDirection jumps to 5 and the numbers 3 and 4 have no name.
    ''' </summary>
    ActuatorType            ' 0
    LimitPlus               ' 1
    LimitMinus              ' 2
    OrgDirection = 5        ' 5
    MaxPushSpeed            ' 6
    SelectPushSpeed         ' 7
    LowSpeedDistance        ' 8
    LimitWidth              ' 9
    OrgSpeed                '10
    MinSpeed                '11
    ''' <summary>
    ''' ControllerType is 14 and MaxSpeed is 16, so nothing here takes 12, 13 or 15.
    ''' </summary>
    ControllerType = 14     '14
    MaxSpeed = 16           '16
    EasyPushSpeed           '17
    EasyPullSpeed           '18
    EasyPushLevel           '19
    EasyPullLevel           '20
    Stroke                  '21
    OrgReverseSpeed         '22
    OrgReverseDistance      '23
    TeachSpeed              '24
    TeachActUnit            '25
    TeachPower              '26
    SamplePositionMax = 31  '31
    SamplePositionMin       '32
    SizeFunction            '33
    OrgShiftPosition = 35   '35
    OrgShiftSpeed           '36
    ControllerNo = 60       '60
    ControllerSelect        '61
    CcLinkKyoku             '62
    ''' <summary>
    ''' Num is 63, one past CcLinkKyoku. It bounds the parameter numbers, not the count of named
    ''' members.
    ''' </summary>
    Num                     '63
End Enum

Friend Enum Hand_PRM_Title As Integer
    ''' <summary>
    ''' Values run 0 to 24 without gaps, a dense index over 25 of the Hand_PRM_No names.
    ''' MaxPushSpeed, MinSpeed, MaxSpeed, OrgReverseSpeed and OrgReverseDistance have no entry here.
    ''' The same name has different values in the two enums (Stroke is 13 here but 21 in
    ''' Hand_PRM_No), so mapping between them must go by name.
    ''' </summary>
    ActuatorType            ' 0
    LimitPlus               ' 1
    LimitMinus              ' 2
    OrgDirection            ' 3
    SelectPushSpeed         ' 4
    LowSpeedDistance       ' 5
    LimitWidth      ' 6
    OrgSpeed                ' 7
    ControllerType          ' 8
    EasyPushSpeed           ' 9
    EasyPullSpeed           '10
    EasyPushLevel           '11
    EasyPullLevel           '12
    Stroke                  '13
    TeachSpeed              '14
    TeachActUnit            '15
    TeachPower              '16
    SamplePositionMax       '17
    SamplePositionMin       '18
    SizeFunction            '19
    OrgShiftPosition        '20
    OrgShiftSpeed           '21
    ControllerNo            '22
    ControllerSelect        '23
    CcLinkKyoku             '24
    ''' <summary>
    ''' Num is 25, the count of named members above.
    ''' </summary>
    Num                     '25
End Enum

#End Region

#Region "■ PNT関係"
Friend Enum PNT_Row As Integer
    ''' <summary>
    ''' Values are consecutive from 0, so each member is a zero-based position.
    ''' </summary>
    PNT_No        '0
    Mode          '1
    Iti           '2
    Sokudo        '3
    Tikara '4
    Comment       '5
    Send          '6
    Receive       '7
    ''' <summary>
    ''' Num is 8, equal to the number of positions above it, so it can serve as their count.
    ''' </summary>
    Num           '8
End Enum
#End Region

#Region "■ PRM関係"

Friend Enum PRM_Row As Integer
    ''' <summary>
    ''' These are zero-based positions 0 to 7, laid out like PNT_Row, with Send and Receive also at
    ''' 6 and 7.
    ''' </summary>
    PRM_No        '0
    InputData     '1
    InputRange    '2
    Unit          '3
    InitialData   '4
    Explanation   '5
    Send          '6
    Receive       '7
    ''' <summary>
    ''' Num is 8, the count of the positions above.
    ''' </summary>
    Num           '8
End Enum
#End Region
