' Holds the program's user-interface texts as public String fields, plus one routine,
' select_language_change, that fills them all from one of two literal sets. The set is chosen by
' comparing SelectLanguage with LANGUAGE_JAPANESE. The same routine prepares
' Main_Form.DataGridViewPRM: on a run against an empty grid it adds one row per Hand_PRM_Title
' value from the local PrmRows table, and on every run it rewrites the description column in the
' chosen language. Forms read the fields directly, so the routine has to run before any text is
' shown. Running it again after SelectLanguage changes replaces all texts and descriptions at once
' and leaves the grid's other cells in place. The private cell-style fields are created when the
' module initializes, and the routine does not touch them.
Partial Module SelectMessage

    ''' <summary>
    ''' Members of a module are shared by the whole program, so each field holds one text for every
    ''' form. Any assignment changes what every later dialog reads. None of these fields has an
    ''' initializer, so each stays Nothing until something assigns it.
    ''' </summary>
    Public title_com_error As String                '通信エラーのメッセージのタイトル
    ''' <summary>
    ''' title_com_error and this message are assigned as a pair in each language branch of
    ''' select_language_change, so a dialog that needs both a caption and a body has to read the two
    ''' fields separately.
    ''' </summary>
    Public message_com_error As String              '通信エラーのメッセージ

    ''' <summary>
    ''' title_error and title_problem_error have the same description, as do message_error and
    ''' message_problem_error. They are still separate fields, so assigning one pair leaves the
    ''' other pair as it was.
    ''' </summary>
    Public title_error As String                    'その他エラーのメッセージのタイトル
    Public message_error As String                  'その他エラーのメッセージ
    ''' <summary>
    ''' select_language_change gives this field the very same literal as message_error in each
    ''' language, so the two read alike after every call, yet a change to one assignment does not
    ''' carry over to the other.
    ''' </summary>
    Public message_error_occurred As String         'その他エラー発生時のメッセージ

    Public title_actuator_no_error As String        '機種不整合エラーのメッセージのタイトル
    ''' <summary>
    ''' Assigned together with title_actuator_no_error in each branch, so any further language
    ''' branch would have to set both, or the one left out stays Nothing.
    ''' </summary>
    Public message_actuator_no_error As String      '機種不整合エラーのメッセージ

    Public title_rs485_address_no_error As String   'RS485アドレス不整合エラーのメッセージのタイトル
    ''' <summary>
    ''' The text gives the accepted range as 0 - F, the same range written in the controller address
    ''' row of PrmRows; here the range is only wording, and nothing in this module checks an address
    ''' against it.
    ''' </summary>
    Public message_rs485_address_no_error As String 'RS485アドレス不整合エラーのメッセージ

    Public title_problem_error As String            'その他エラーのメッセージのタイトル
    Public message_problem_error As String          'その他エラーのメッセージ

    Public title_transmit As String                 '送信メッセージのタイトル
    Public title_send As String                     'データ送信メッセージのタイトル
    Public message_send_error As String             'データ送信エラーのメッセージ
    Public message_send_complete As String          'データ送信完了のメッセージ

    ''' <summary>
    ''' The reseive fields must be referenced with this spelling. message_receive_error, further
    ''' down, is a different field and is not set by assigning message_reseive_error.
    ''' </summary>
    Public title_reseive As String                  'データ受信メッセージのタイトル
    Public message_reseive_error As String          'データ受信エラーのメッセージ
    ''' <summary>
    ''' Holds the no-reply text, which differs from message_reseive_error, the failed-receive text;
    ''' both get their literals in the same branch.
    ''' </summary>
    Public message_reseive_no_error As String          'データ受信なしエラーのメッセージ
    Public message_reseive_complete As String       'データ受信完了のメッセージ

    Public message_init_complete As String          '初期化完了のメッセージ
    ''' <summary>
    ''' Reports a finished memory check, while the question asked before the check is
    ''' message_qmomch, a separate field set in the same branch.
    ''' </summary>
    Public message_momch_complete As String         'メモリーチェック完了のメッセージ

    Public title_data As String                     'データエラーのメッセージのタイトル
    Public message_data_over_error As String        'データオーバー入力エラーのメッセージ
    Public message_speed_data_error As String       '速さデータエラーのメッセージ
    Public message_max_pos_data_error As String     '最大位置データエラーのメッセージ
    Public message_min_pos_data_error As String     '最小位置データエラーのメッセージ

    Public title_direct_input As String             'ダイレクト入力画面のメッセージのタイトル
    Public title_direct_teach As String             'ダイレクト教示画面のメッセージのタイトル
    Public title_teaching_playback As String        '教示再生画面のメッセージのタイトル
    Public title_teaching As String                 '教示画面のメッセージのタイトル
    Public message_complete As String               'その他完了のメッセージ
    Public message_direct_teach_end As String       'ダイレクト教示完了のメッセージ
    Public message_teaching_end As String           '教示完了のメッセージ
    Public message_teaching_playback_end As String  '教示再生完了のメッセージ
    Public message_org_check As String              '偏差カウンタ原点確認のメッセージ
    Public message_write_virtual_org As String      '仮想原点書き込み完了メッセージ
    Public message_write_virtual_org_and_move As String      '仮想原点書き込み完了移動完了メッセージ

    Public title_qorg As String                     '現在地を仮想原点とするメッセージのタイトル
    Public message_qorg As String                   '現在地を仮想原点とするメッセージ

    Public title_new As String                      'データ初期化メッセージのタイトル
    ''' <summary>
    ''' Although it is grouped with the new-data caption, select_language_change fills this field in
    ''' both languages with a question asking whether to save the current data, not with a caption.
    ''' </summary>
    Public message_qsave As String                  'データ保存メッセージのタイトル
    ''' <summary>
    ''' This is separate from message_save_error and message_save_file_error. Setting one of the
    ''' three save-error texts does not fill the others.
    ''' </summary>
    Public message_save_open_error As String        'データ初期化・読み込み時の保存エラーのメッセージ
    Public message_save_file_error As String        'ファイル名保存エラーのメッセージ

    Public title_open As String                     'データ読み込みメッセージのタイトル
    ''' <summary>
    ''' Both language literals use the description|pattern form that FileDialog.Filter reads, for
    ''' example "CSV files (*.csv)|*.csv": the part before the bar is the visible label and the part
    ''' after selects *.csv files, so a translation has to keep the bar and the pattern intact.
    ''' </summary>
    Public message_file_format As String            'ファイルフォーマットのメッセージ
    Public message_select_open_file As String       'ファイル選択のメッセージ
    Public message_open_file_error As String        'ファイル読み込み時のエラーメッセージ

    Public title_save As String                     'データ保存メッセージのタイトル
    Public message_save_ok As String                '上書き保存のメッセージ
    Public message_save_error As String             'データ保存エラーのメッセージ
    Public message_select_save_file As String       'ファイル選択のメッセージ

    Public title_com_select As String               '通信設定メッセージのタイトル
    ''' <summary>
    ''' Filled with a yes/no question about stopping communication and setting the port;
    ''' message_com1 and message_com2 hold two separate follow-up sentences instead of one combined
    ''' text.
    ''' </summary>
    Public message_qcom_select As String            '通信設定メッセージのタイトル
    Public message_com1 As String                   'CH1設定のメッセージ
    Public message_com2 As String                   'CH2設定のメッセージ

    Public title_movp As String                     'MOVP文作成メッセージのタイトル
    Public message_qmovp As String                  'MOVP文実行メッセージのタイトル

    Public title_ver As String                      'VER文送信メッセージのタイトル
    Public message_qver As String                   'VER文実行メッセージのタイトル

    Public title_rerr As String                      'RERR文送信メッセージのタイトル
    Public message_qrerr As String                   'RERR文実行メッセージのタイトル

    Public title_ierr As String                      'IERR文送信メッセージのタイトル
    Public message_qierr As String                   'IERR文実行メッセージのタイトル

    Public title_rpnt As String                      'RPNT文送信メッセージのタイトル
    Public message_qrpnt As String                   'RPNT文実行メッセージのタイトル

    Public title_rprm As String                      'RPRM文送信メッセージのタイトル
    Public message_qrprm As String                   'RPRM文実行メッセージのタイトル

    Public title_wpnt As String                      'WPNT文送信メッセージのタイトル
    Public message_qwpnt As String                   'WPNT文実行メッセージのタイトル

    Public title_wprm As String                      'WPRM文送信メッセージのタイトル
    Public message_qwprm As String                   'WPRM文実行メッセージのタイトル

    Public title_verify As String                    'ベリファイモードメッセージのタイトル
    Public message_qverify As String                 'ベリファイ文実行メッセージのタイトル
    Public message_verify_ok As String               'ベリファイ完了のメッセージ
    ''' <summary>
    ''' The four send-data error texts are numbered fields, one per error kind, not an array. Code
    ''' that picks one by number has to name each field, and another kind would need its own
    ''' declaration.
    ''' </summary>
    Public message_send_data_error1 As String        '送信データエラー(文法エラー)のメッセージ
    ''' <summary>
    ''' In both languages error1 receives the same text "No." and errors 2 to 4 receive texts that
    ''' open with a space or a colon, so each field alone is a sentence fragment; in English, for
    ''' example, error1 is "No." and error3 is ": the point data do not match."
    ''' </summary>
    Public message_send_data_error2 As String        '送信データエラー(パラメータ値範囲エラー)のメッセージ
    Public message_send_data_error3 As String        '送信データエラー(文字数違いエラー)のメッセージ
    Public message_send_data_error4 As String        '送信データエラー(文字等違いエラー)のメッセージ
    Public message_receive_error As String           '受信データエラーのメッセージ

    Public title_ipnt As String                      'IPNT文送信メッセージのタイトル
    Public message_qipnt As String                   'IPNT文送信メッセージのボタン実行メッセージ

    Public title_iprm As String                      'IPRM文送信メッセージのタイトル
    Public message_qiprm As String                   'IPRM文送信メッセージのボタン実行メッセージ

    Public title_momch As String                     'メモリーチェックメッセージのタイトル
    Public message_qmomch As String                  'メモリーチェックメッセージのタイトル

    Public title_size_detection As String            'サイズ検出メッセージのタイトル
    ''' <summary>
    ''' The maximum side and the minimum side of size detection have separate texts. Changing one
    ''' does not change the other.
    ''' </summary>
    Public message_qsize_max_detection As String     'サイズ検出(最大側)メッセージのタイトル
    Public message_qsize_min_detection As String     'サイズ検出(最小側)メッセージのタイトル
    Public message_qsize_detection_on As String      'サイズ検出有効化のメッセージ
    Public message_qsize_detection_off As String     'サイズ検出無効化のメッセージ
    Public message_size_detection_ok As String       'サイズ検出ONの時のメッセージ
    Public message_org_ok_and_size_detection As String       '原点動作OKでサイズ検出ONの時のメッセージ
    Public message_size_detection_none As String     'サイズ検出保留のメッセージ
    Public message_size_detection_ng As String       '検出データ無しの場合のメッセージ

    Public title_size As String                      'サイズデータ作成メッセージのタイトル
    Public message_qsize_send As String              'サイズデータ送信メッセージのタイトル
    ''' <summary>
    ''' Although declared among the size texts, this field holds the question for starting direct
    ''' teach, and message_qteaching_playback_start is the matching question for teaching playback.
    ''' </summary>
    Public message_qdirect_teach_start As String                   'ダイレクト教示実行メッセージのタイトル
    Public message_size_send As String               'サイズデータ送信メッセージのタイトル
    Public message_direct_teach_set As String        'ダイレクト教示データ作成完了のメッセージのタイトル
    Public message_qteaching_playback_start As String                   '教示再生実行メッセージのタイトル
    Public message_teaching_playback_set As String        '教示再生データ作成完了のメッセージのタイトル

    Public title_demo As String                      'デモ確認メッセージのタイトル
    Public message_qdemo_start As String             'デモ確認メッセージ

    Public title_other_question As String            'その他質問メッセージのタイトル
    Public message_other_question As String          'その他質問メッセージ

    ''' <summary>
    ''' These are two distinct caution texts. Neither one falls back to the other when it is
    ''' Nothing.
    ''' </summary>
    Public message_comment_caution1 As String        'コメント注意1メッセージ
    Public message_comment_caution2 As String        'コメント注意2メッセージ
    Public message_numeric_value_error As String     '数値エラー
    ''' <summary>
    ''' This text asks for an integer, while message_numeric_value_error asks for any number; each
    ''' branch assigns the two different literals.
    ''' </summary>
    Public message_interger_error As String          '整数エラー

    Public message_support_ver As String             'サポートソフトウェアのバージョン
    ''' <summary>
    ''' message_support_ver and message_cont_ver both end with " : " and carry no version number of
    ''' their own, so on their own they are labels without a value.
    ''' </summary>
    Public message_cont_ver As String                'コントローラのバージョン
    Public message_copyright As String               '著作権

    Public title_calculation As String               '計算メッセージのタイトル
    Public message_input_data_error As String        'データの入力エラーメッセージ

    Public title_free_command As String              'フリーコマンドメッセージのタイトル
    ''' <summary>
    ''' select_language_change fills this in both languages with a command-too-long text.
    ''' </summary>
    Public message_free_command_error As String        '空白エラーメッセージ

    Public title_parameter As String              'パラメータ設定メッセージのタイトル
    Public message_prm0_error As String        'パラメータ#0設定エラーメッセージ

    Public title_easy As String                     '簡単動作メッセージのタイトル
    Public message_qeasy_start As String                   '簡単動作メッセージ確認

    ''' <summary>
    ''' The calculation-result texts have one field per quantity. Hold time and hold distance end in
    ''' _u, while the others end in _aiu, so a reference must use each name exactly as declared.
    ''' </summary>
    Public cal_acc_time_aiu As String   '加速時間のメッセージ
    ''' <summary>
    ''' Every cal_ text, in both languages, ends with " : " and holds only a label, for example
    ''' "Total time : ", with no number of its own.
    ''' </summary>
    Public cal_constant_time_aiu As String   '定速時間のメッセージ
    Public cal_dec_time_aiu As String   '減速時間のメッセージ
    Public cal_hold_time_u As String    '保持時間のメッセージ
    Public cal_total_time_aiu As String  '合計時間のメッセージ
    Public cal_acc_dist_aiu As String   '加速距離のメッセージ
    Public cal_constant_dist_aiu As String   '定速距離のメッセージ
    Public cal_dec_dist_aiu As String   '減速距離のメッセージ
    Public cal_hold_dist_u As String    '保持距離のメッセージ
    Public cal_max_speed_aiu As String  '最大速度のメッセージ
    Public cal_max_acc_aiu As String  '最大加速度のメッセージ

    ''' <summary>
    ''' These styles are Private, so only code inside SelectMessage can reach them. Each New call
    ''' builds its own instance, so changing a property on one style leaves the other eleven
    ''' unchanged. Module fields are initialized once, before the module is first used, so every use
    ''' of a given field shares that one instance for the life of the program.
    ''' </summary>
    Private DataGridViewCellStyle25 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle26 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle27 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle28 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle29 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle30 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle31 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle32 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle33 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle34 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle35 As DataGridViewCellStyle = New DataGridViewCellStyle()
    Private DataGridViewCellStyle36 As DataGridViewCellStyle = New DataGridViewCellStyle()

    ''' <summary>
    ''' Sets every message text in the language SelectLanguage names (0 Japanese, 1 English) and lays
    ''' out the parameter grid: one row per Hand_PRM_Title entry with its number, unit and explanation.
    ''' </summary>
    Public Sub select_language_change()
        '行ごとに 単位, 初期値(現在設定値にも入れる。機種ごとの値は機種が入れるまで0), 説明(日本語), 説明(英語)。行8〜12の説明はParameter_Grid_First_Inputが入れる
        Dim PrmRows(,) As String = {
            {"-", "0", "機種番号", "Actuator type"},
            {"0.01mm", "0", "+側ソフトリミット", "Software limit (+ side)"},
            {"0.01mm", "0", "-側ソフトリミット", "Software limit (- side)"},
            {"-", "0", "原点復帰方向", "Origin return direction"},
            {"mm/s", "10", "押付速度", "Pushing speed"},
            {"0.01mm", "100", "低速移動距離", "Low speed distance"},
            {"0.01mm", "10", "位置決め幅", "Positioning width"},
            {"mm/s", "0", "原点復帰速度", "Origin return speed"},
            {"-", "0", "", ""},
            {"mm/s", "0", "", ""},
            {"mm/s", "0", "", ""},
            {"-", "0", "", ""},
            {"-", "0", "", ""},
            {"0.01mm", "0", "ストローク", "Stroke"},
            {"mm/s", "10", "ティーチング速度", "Teaching speed"},
            {"0.01mm", "10", "ティーチング移動量", "Teaching step distance"},
            {"-", "0", "ティーチング押付力", "Teaching force"},
            {"0.01mm", "0", "サイズ検出 最大位置", "Size detection maximum position"},
            {"0.01mm", "0", "サイズ検出 最小位置", "Size detection minimum position"},
            {"-", "0", "サイズ検出 (0:無効 1:有効)", "Size detection (0:off 1:on)"},
            {"0.01mm", "0", "仮想原点位置", "Virtual origin position"},
            {"mm/s", "10", "仮想原点移動速度", "Virtual origin speed"},
            {"-", "0", "コントローラアドレス (0 - F)", "Controller address (0 - F)"},
            {"-", "0", "アドレス選択 (0:スイッチ 1:パラメータ)", "Address source (0:switch 1:parameter)"},
            {"-", "0", "CC-Link局番", "CC-Link station number"}}
        ' Row i of PrmRows belongs to Hand_PRM_Title value i. The table has 25 rows, indices 0 to
        ' 24, so a Hand_PRM_Title.Num above 25 would make both loops below throw
        ' IndexOutOfRangeException. The counter i serves both loops and carries nothing from one
        ' loop to the other.
        Dim i As Integer

        ' Equality with LANGUAGE_JAPANESE picks the Japanese texts, and any other SelectLanguage
        ' value falls to the English branch. Both branches make 131 assignments to the same fields
        ' in the same order, so a second call with the other language overwrites each of them. A
        ' field added to the module needs an assignment in both branches, or it stays Nothing in
        ' one language.
        If SelectLanguage = LANGUAGE_JAPANESE Then
            title_com_error = "通信エラー"
            message_com_error = "COMポートを開けません。ポートを確認してください。"
            title_error = "エラー"
            message_error = "エラーが発生しました。"
            message_error_occurred = "エラーが発生しました。"
            title_actuator_no_error = "機種エラー"
            message_actuator_no_error = "機種番号が正しくありません。"
            title_rs485_address_no_error = "RS485アドレスエラー"
            message_rs485_address_no_error = "RS485アドレスが正しくありません。(0 - F)"
            title_problem_error = "エラー"
            message_problem_error = "入力内容に問題があります。"
            title_transmit = "送信"
            title_send = "データ送信"
            message_send_error = "データ送信でエラーが発生しました。"
            message_send_complete = "データ送信が完了しました。"
            title_reseive = "データ受信"
            message_reseive_error = "データ受信でエラーが発生しました。"
            message_reseive_no_error = "応答がありません。"
            message_reseive_complete = "データ受信が完了しました。"
            message_init_complete = "初期化が完了しました。"
            message_momch_complete = "メモリーチェックが完了しました。"
            title_data = "データエラー"
            message_data_over_error = "入力範囲を超えています。"
            message_speed_data_error = "速度データが正しくありません。"
            message_max_pos_data_error = "最大位置データが正しくありません。"
            message_min_pos_data_error = "最小位置データが正しくありません。"
            title_direct_input = "数値直接入力"
            title_direct_teach = "ダイレクトティーチ"
            title_teaching_playback = "ティーチングプレイバック"
            title_teaching = "ティーチング"
            message_complete = "完了しました。"
            message_direct_teach_end = "ダイレクトティーチが完了しました。"
            message_teaching_end = "ティーチングが完了しました。"
            message_teaching_playback_end = "ティーチングプレイバックが完了しました。"
            message_org_check = "原点復帰を行います。"
            message_write_virtual_org = "仮想原点を書き込みました。"
            message_write_virtual_org_and_move = "仮想原点を書き込み、原点へ移動しました。"
            title_qorg = "原点復帰"
            message_qorg = "原点復帰を実行しますか？"
            title_new = "新規作成"
            message_qsave = "現在のデータを保存しますか？"
            message_save_open_error = "ファイルの保存または読み込みでエラーが発生しました。"
            message_save_file_error = "ファイル名が正しくありません。"
            title_open = "開く"
            message_file_format = "CSVファイル (*.csv)|*.csv"
            message_select_open_file = "開くファイルを選択してください。"
            message_open_file_error = "このファイルは読み込めません。"
            title_save = "保存"
            message_save_ok = "保存しました。"
            message_save_error = "保存でエラーが発生しました。"
            message_select_save_file = "保存するファイルを選択してください。"
            title_com_select = "COM設定"
            message_qcom_select = "通信を中止してCOMポートを設定しますか？"
            message_com1 = "通信を中止します。"
            message_com2 = "COMポートを選択し直してください。"
            title_movp = "スタート"
            message_qmovp = "選択したポイントへ移動しますか？"
            title_ver = "バージョン情報"
            message_qver = "バージョン情報を取得しますか？"
            title_rerr = "エラー履歴取得"
            message_qrerr = "エラー履歴を取得しますか？"
            title_ierr = "エラー履歴初期化"
            message_qierr = "エラー履歴を初期化しますか？"
            title_rpnt = "ポイント受信"
            message_qrpnt = "ポイントデータを受信しますか？"
            title_rprm = "パラメータ受信"
            message_qrprm = "パラメータデータを受信しますか？"
            title_wpnt = "ポイント送信"
            message_qwpnt = "ポイントデータを送信しますか？"
            title_wprm = "パラメータ送信"
            message_qwprm = "パラメータデータを送信しますか？"
            title_verify = "照合"
            message_qverify = "コントローラのデータと照合しますか？"
            message_verify_ok = "照合が完了しました。データは一致しています。"
            message_send_data_error1 = "No."
            message_send_data_error2 = " の送信データが正しくありません。"
            message_send_data_error3 = " のポイントデータが一致しません。"
            message_send_data_error4 = " のパラメータデータが一致しません。"
            message_receive_error = "受信データが正しくありません。"
            title_ipnt = "ポイント初期化"
            message_qipnt = "ポイントデータを初期化しますか？"
            title_iprm = "パラメータ初期化"
            message_qiprm = "パラメータデータを初期化しますか？"
            title_momch = "メモリーチェック"
            message_qmomch = "メモリーチェックを実行しますか？"
            title_size_detection = "サイズ検出"
            message_qsize_max_detection = "サイズ検出(最大側)を実行しますか？"
            message_qsize_min_detection = "サイズ検出(最小側)を実行しますか？"
            message_qsize_detection_on = "サイズ検出を有効にしますか？"
            message_qsize_detection_off = "サイズ検出を無効にしますか？"
            message_size_detection_ok = "サイズを検出しました。"
            message_org_ok_and_size_detection = "原点復帰が完了し、サイズ検出が有効になりました。"
            message_size_detection_none = "サイズを検出できませんでした。"
            message_size_detection_ng = "検出データがありません。"
            title_size = "サイズ設定"
            message_qsize_send = "サイズデータを送信しますか？"
            message_qdirect_teach_start = "ダイレクトティーチを開始しますか？"
            message_size_send = "サイズデータを送信しました。"
            message_direct_teach_set = "ダイレクトティーチのデータを作成しました。"
            message_qteaching_playback_start = "ティーチングプレイバックを開始しますか？"
            message_teaching_playback_set = "ティーチングプレイバックのデータを作成しました。"
            title_demo = "デモ"
            message_qdemo_start = "デモを開始しますか？"
            title_other_question = "確認"
            message_other_question = "実行しますか？"
            ' Inside a Visual Basic string literal, "" stands for one double-quote character, so
            ' the stored text holds a single " between に and は; a lone quote would end the literal
            ' early.
            message_comment_caution1 = "コメントに "" は使用できません。"
            message_comment_caution2 = "保存したファイルが正しく読み込めなくなります。"
            message_numeric_value_error = "数値を入力してください。"
            message_interger_error = "整数を入力してください。"
            message_support_ver = "サポートソフトウェア バージョン : "
            message_cont_ver = "コントローラ バージョン : "
            message_copyright = "Copyright"
            title_calculation = "タクトタイム計算"
            message_input_data_error = "入力データが正しくありません。"
            title_free_command = "フリーコマンド"
            message_free_command_error = "コマンドが長すぎます。"
            title_parameter = "パラメータ設定"
            message_prm0_error = "パラメータ0は送信できません。"
            title_easy = "簡易デモ"
            message_qeasy_start = "簡易デモを開始しますか？"
            cal_acc_time_aiu = "加速時間 : "
            cal_constant_time_aiu = "定速時間 : "
            cal_dec_time_aiu = "減速時間 : "
            cal_hold_time_u = "把持時間 : "
            cal_total_time_aiu = "合計時間 : "
            cal_acc_dist_aiu = "加速距離 : "
            cal_constant_dist_aiu = "定速距離 : "
            cal_dec_dist_aiu = "減速距離 : "
            cal_hold_dist_u = "把持距離 : "
            cal_max_speed_aiu = "最大速度 : "
            cal_max_acc_aiu = "最大加速度 : "
        Else
            ' Reached for any SelectLanguage other than LANGUAGE_JAPANESE, so an unknown language
            ' value still gets the full English set and does not leave fields Nothing.
            title_com_error = "Communication error"
            message_com_error = "The COM port cannot be opened. Check the port."
            title_error = "Error"
            message_error = "An error occurred."
            message_error_occurred = "An error occurred."
            title_actuator_no_error = "Model error"
            message_actuator_no_error = "The model number is not valid."
            title_rs485_address_no_error = "RS485 address error"
            message_rs485_address_no_error = "The RS485 address is not valid. (0 - F)"
            title_problem_error = "Error"
            message_problem_error = "There is a problem with the input."
            title_transmit = "Transmit"
            title_send = "Send data"
            message_send_error = "An error occurred while sending data."
            message_send_complete = "Sending data is complete."
            title_reseive = "Receive data"
            message_reseive_error = "An error occurred while receiving data."
            message_reseive_no_error = "No reply."
            message_reseive_complete = "Receiving data is complete."
            message_init_complete = "Initialization is complete."
            message_momch_complete = "Memory check is complete."
            title_data = "Data error"
            message_data_over_error = "The value is out of range."
            message_speed_data_error = "The speed data is not valid."
            message_max_pos_data_error = "The maximum position data is not valid."
            message_min_pos_data_error = "The minimum position data is not valid."
            title_direct_input = "Numeric input"
            title_direct_teach = "Direct teach"
            title_teaching_playback = "Teaching playback"
            title_teaching = "Teaching"
            message_complete = "Complete."
            message_direct_teach_end = "Direct teach is complete."
            message_teaching_end = "Teaching is complete."
            message_teaching_playback_end = "Teaching playback is complete."
            message_org_check = "The actuator returns to the origin."
            message_write_virtual_org = "The virtual origin was written."
            message_write_virtual_org_and_move = "The virtual origin was written and the actuator moved to the origin."
            title_qorg = "Origin return"
            message_qorg = "Return to the origin?"
            title_new = "New"
            message_qsave = "Save the current data?"
            message_save_open_error = "An error occurred while saving or reading the file."
            message_save_file_error = "The file name is not valid."
            title_open = "Open"
            message_file_format = "CSV files (*.csv)|*.csv"
            message_select_open_file = "Select the file to open."
            message_open_file_error = "This file cannot be read."
            title_save = "Save"
            message_save_ok = "Saved."
            message_save_error = "An error occurred while saving."
            message_select_save_file = "Select the file to save."
            title_com_select = "COM setting"
            message_qcom_select = "Stop communication and set the COM port?"
            message_com1 = "Communication stops."
            message_com2 = "Select the COM port again."
            title_movp = "Start"
            message_qmovp = "Move to the selected point?"
            title_ver = "Version"
            message_qver = "Read the version?"
            title_rerr = "Read error history"
            message_qrerr = "Read the error history?"
            title_ierr = "Clear error history"
            message_qierr = "Clear the error history?"
            title_rpnt = "Receive points"
            message_qrpnt = "Receive the point data?"
            title_rprm = "Receive parameters"
            message_qrprm = "Receive the parameter data?"
            title_wpnt = "Send points"
            message_qwpnt = "Send the point data?"
            title_wprm = "Send parameters"
            message_qwprm = "Send the parameter data?"
            title_verify = "Verify"
            message_qverify = "Verify the data with the controller?"
            message_verify_ok = "Verification is complete. The data match."
            ' This is the same "No." literal as in the Japanese branch; only errors 2 to 4 differ
            ' between the languages, and in English they begin with a colon instead of a space.
            message_send_data_error1 = "No."
            message_send_data_error2 = ": the send data is not valid."
            message_send_data_error3 = ": the point data do not match."
            message_send_data_error4 = ": the parameter data do not match."
            message_receive_error = "The received data is not valid."
            title_ipnt = "Initialize points"
            message_qipnt = "Initialize the point data?"
            title_iprm = "Initialize parameters"
            message_qiprm = "Initialize the parameter data?"
            title_momch = "Memory check"
            message_qmomch = "Run the memory check?"
            title_size_detection = "Size detection"
            message_qsize_max_detection = "Run size detection (maximum side)?"
            message_qsize_min_detection = "Run size detection (minimum side)?"
            message_qsize_detection_on = "Enable size detection?"
            message_qsize_detection_off = "Disable size detection?"
            message_size_detection_ok = "The size was detected."
            message_org_ok_and_size_detection = "Origin return is complete and size detection is enabled."
            message_size_detection_none = "No size was detected."
            message_size_detection_ng = "There is no detection data."
            title_size = "Size setting"
            message_qsize_send = "Send the size data?"
            message_qdirect_teach_start = "Start direct teach?"
            message_size_send = "The size data was sent."
            message_direct_teach_set = "The direct teach data was made."
            message_qteaching_playback_start = "Start teaching playback?"
            message_teaching_playback_set = "The teaching playback data was made."
            title_demo = "Demo"
            message_qdemo_start = "Start the demo?"
            title_other_question = "Confirm"
            message_other_question = "Run?"
            ' The doubled quote is again one " character, so the English text ends with a quote, a
            ' space and a period: A comment cannot contain " .
            message_comment_caution1 = "A comment cannot contain "" ."
            message_comment_caution2 = "A saved file would not be read correctly."
            message_numeric_value_error = "Enter a number."
            message_interger_error = "Enter an integer."
            message_support_ver = "Support software version : "
            message_cont_ver = "Controller version : "
            message_copyright = "Copyright"
            title_calculation = "Tact time calculation"
            message_input_data_error = "The input data is not valid."
            title_free_command = "Free command"
            message_free_command_error = "The command is too long."
            title_parameter = "Parameter setting"
            message_prm0_error = "Parameter 0 cannot be sent."
            title_easy = "Easy demo"
            message_qeasy_start = "Start the easy demo?"
            cal_acc_time_aiu = "Acceleration time : "
            cal_constant_time_aiu = "Constant speed time : "
            cal_dec_time_aiu = "Deceleration time : "
            cal_hold_time_u = "Hold time : "
            cal_total_time_aiu = "Total time : "
            cal_acc_dist_aiu = "Acceleration distance : "
            cal_constant_dist_aiu = "Constant speed distance : "
            cal_dec_dist_aiu = "Deceleration distance : "
            cal_hold_dist_u = "Hold distance : "
            cal_max_speed_aiu = "Maximum speed : "
            cal_max_acc_aiu = "Maximum acceleration : "
        End If

        ' The grid needs at least six columns: Rows.Add below fills cells 0 to 4, and the
        ' description goes to column 5.
        With Main_Form.DataGridViewPRM
            ' 2回目以降は行を追加せず、説明の言語だけを入れ替える
            If .Rows.Count = 0 Then
                ' Runs only while the grid has no rows, adding them in Hand_PRM_Title order 0 to
                ' Num - 1, so grid row i is the row for value i as long as the rows keep that
                ' order; a grid that already holds rows gets none added here.
                For i = 0 To Hand_PRM_Title.Num - 1
                    ' The number cell is found by name: GetName gives the Hand_PRM_Title member
                    ' whose value is i, Parse finds the Hand_PRM_No member with that name, and
                    ' CInt gives its value as text. No member with value i makes GetName return
                    ' Nothing, and Parse then throws ArgumentNullException; a name missing from
                    ' Hand_PRM_No throws ArgumentException. Cells 1 and 4 both get the initial
                    ' value, cell 2 is blank and cell 3 gets the unit, so row 4, for example, gets
                    ' "10" in cells 1 and 4 and "mm/s" in cell 3.
                    .Rows.Add(New String() {CInt([Enum].Parse(GetType(Hand_PRM_No), [Enum].GetName(GetType(Hand_PRM_Title), i))), PrmRows(i, 1), "", PrmRows(i, 0), PrmRows(i, 1)})
                Next
            End If
            ' Runs on every call, the first one included, so a newly built grid gets its
            ' descriptions at once; only column 5 is written, so the values in the other cells
            ' stay as they are across a language switch.
            For i = 0 To Hand_PRM_Title.Num - 1
                ' Or evaluates both comparisons, and neither has side effects. Rows whose index
                ' lies from ControllerType to EasyPullLevel inclusive fail both tests and keep
                ' whatever column 5 already holds, while rows below or above that range take the
                ' PrmRows text. If ControllerType were greater than EasyPullLevel, every row would
                ' pass.
                If i < Hand_PRM_Title.ControllerType Or i > Hand_PRM_Title.EasyPullLevel Then
                    ' SelectLanguage picks the column: 0 reads PrmRows(i, 2), the Japanese text,
                    ' and 1 reads PrmRows(i, 3), the English text, so row 13 with 1 gets "Stroke".
                    ' A value outside 0 and 1 indexes outside columns 0 to 3 and throws
                    ' IndexOutOfRangeException, even though the text branch above accepts any
                    ' value.
                    .Item(5, i).Value = PrmRows(i, 2 + SelectLanguage)
                End If
            Next
        End With
    End Sub

End Module
