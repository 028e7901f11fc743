Partial Module SelectMessage

    ''' <summary>
    ''' Members of a module are shared by the whole program, so each field holds one text for every
    ''' form. Any assignment changes what every later dialog reads. None of these fields has an
    ''' initializer, so each stays Nothing until something assigns it.
    ''' </summary>
    Public title_com_error As String                '通信エラーのメッセージのタイトル
    Public message_com_error As String              '通信エラーのメッセージ

    ''' <summary>
    ''' title_error and title_problem_error have the same description, as do message_error and
    ''' message_problem_error. They are still separate fields, so assigning one pair leaves the
    ''' other pair as it was.
    ''' </summary>
    Public title_error As String                    'その他エラーのメッセージのタイトル
    Public message_error As String                  'その他エラーのメッセージ
    Public message_error_occurred As String         'その他エラー発生時のメッセージ

    Public title_actuator_no_error As String        '機種不整合エラーのメッセージのタイトル
    Public message_actuator_no_error As String      '機種不整合エラーのメッセージ

    Public title_rs485_address_no_error As String   'RS485アドレス不整合エラーのメッセージのタイトル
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
    Public message_reseive_no_error As String          'データ受信なしエラーのメッセージ
    Public message_reseive_complete As String       'データ受信完了のメッセージ

    Public message_init_complete As String          '初期化完了のメッセージ
    Public message_momch_complete As String         '強制OFF完了のメッセージ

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
    Public message_qsave As String                  'データ保存メッセージのタイトル
    ''' <summary>
    ''' This is separate from message_save_error and message_save_file_error. Setting one of the
    ''' three save-error texts does not fill the others.
    ''' </summary>
    Public message_save_open_error As String        'データ初期化・読み込み時の保存エラーのメッセージ
    Public message_save_file_error As String        'ファイル名保存エラーのメッセージ

    Public title_open As String                     'データ読み込みメッセージのタイトル
    Public message_file_format As String            'ファイルフォーマットのメッセージ
    Public message_select_open_file As String       'ファイル選択のメッセージ
    Public message_open_file_error As String        'ファイル読み込み時のエラーメッセージ

    Public title_save As String                     'データ保存メッセージのタイトル
    Public message_save_ok As String                '上書き保存のメッセージ
    Public message_save_error As String             'データ保存エラーのメッセージ
    Public message_select_save_file As String       'ファイル選択のメッセージ

    Public title_com_select As String               '通信設定メッセージのタイトル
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
    Public message_send_data_error2 As String        '送信データエラー(パラメータ値範囲エラー)のメッセージ
    Public message_send_data_error3 As String        '送信データエラー(文字数違いエラー)のメッセージ
    Public message_send_data_error4 As String        '送信データエラー(文字等違いエラー)のメッセージ
    Public message_receive_error As String           '受信データエラーのメッセージ

    Public title_ipnt As String                      'IPNT文送信メッセージのタイトル
    Public message_qipnt As String                   'IPNT文送信メッセージのボタン実行メッセージ

    Public title_iprm As String                      'IPRM文送信メッセージのタイトル
    Public message_qiprm As String                   'IPRM文送信メッセージのボタン実行メッセージ

    Public title_momch As String                     '強制OFFメッセージのタイトル
    Public message_qmomch As String                  '強制OFFメッセージのタイトル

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
    Public message_interger_error As String          '整数エラー

    Public message_support_ver As String             'サポートソフトウェアのバージョン
    Public message_cont_ver As String                'コントローラのバージョン
    Public message_copyright As String               '著作権

    Public title_calculation As String               '計算メッセージのタイトル
    Public message_input_data_error As String        'データの入力エラーメッセージ

    Public title_free_command As String              'フリーコマンドメッセージのタイトル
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

End Module
