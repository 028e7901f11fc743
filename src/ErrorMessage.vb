''' <summary>
''' Builds a table of error message texts in one of two languages and looks texts up in it by
''' position. SetErrorList clears the shared ErrorList and refills it with katakana Japanese texts
''' when given 0, and with English texts for any other value. ErrorListVerification then returns the
''' entry at a given index. Because this module fills the list only by appending, an entry's index
''' is simply the order of its Add call, and blank strings hold places that have no message.
''' SetErrorList has to run before any lookup, and calling it again with another value changes the
''' language for every later lookup.
''' </summary>
Module ErrorMessage
    ''' <summary>
    ''' Clearing first stops calls from stacking: a second call replaces the previous language's
    ''' texts instead of appending after them, so indexes start again at 0. The numbers in the side
    ''' comments are powers of two, but the code links an entry to nothing except its list position.
    ''' </summary>
    Public Sub SetErrorList(ByVal select_language As Integer)

        'エラーリスト
        ErrorList.Clear()


        ' Only exactly 0 picks the Japanese branch. The values 1, 2 and any negative value all
        ' fall through to the English branch below.
        If select_language = 0 Then
            'オーバータイムズ	1
            ErrorList.Add("")
            ' The blank added just before sits at index 0, so this text lands at index 1. Looking
            ' up 1 after SetErrorList(0) returns it.
            ErrorList.Add("オーバータイムズ")       '1
            'オーバーヒート	    2
            ErrorList.Add("")
            ' Another blank fills index 2, which puts this text at index 3. Removing or inserting
            ' any Add in this sequence shifts the index of every entry after it, so a caller that
            ' passes a fixed number would get a different text.
            ErrorList.Add("オーバーヒート")                 '2
            '電源電圧低下	    4
            ErrorList.Add("デンゲンデンアツテイカ")
            'デンゲンデンアツオーバー	    8
            ErrorList.Add("デンゲンデンアツオーバー")
            'ケーブル断線	    16
            ErrorList.Add("ケーブルダンセン")
            'テイシイチズレ	32
            ErrorList.Add("テイシイチズレ")
            'ポイントデータフリョウ ■
            ErrorList.Add("ポイントデータフリョウ")
            'パラメータデータフリョウ
            ErrorList.Add("パラメータデータフリョウ")
            'リザーブ	    64
            ErrorList.Add("")
            'リザーブ	    128
            ErrorList.Add("")
            'リザーブ	    256
            ErrorList.Add("")
            'EEPROM異常	    512
            ErrorList.Add("EEPROMイジョウ")
            'リザーブ	    1024
            ErrorList.Add("")
            'リザーブ	    2048
            ErrorList.Add("")
            'リザーブ	    4096
            ErrorList.Add("")
            'リザーブ	    8192
            ErrorList.Add("")
            'リザーブ	    16384
            ErrorList.Add("")
            'リザーブ	    32768
            ErrorList.Add("")
            'リザーブ
            ErrorList.Add("")
            'ラインバッファオーバー	    65536
            ErrorList.Add("タイプミス")
            'ラインバッファオーバー
            ErrorList.Add("ラインバッファオーバー")

            'データエラー	    262144
            ErrorList.Add("データエラー")
            'オーバーランエラー	    524288
            ErrorList.Add("オーバーランエラー")
            'フレーミングエラー	    1048576
            ErrorList.Add("フレーミングエラー")
            'パリティエラー	    2097152
            ErrorList.Add("パリティエラー")
            'リザーブ	    4194304
            ErrorList.Add("")
            'リザーブ	    8388608
            ErrorList.Add("")
            'リザーブ	    16777216
            ErrorList.Add("")
            'リザーブ	    33554432
            ErrorList.Add("")
            'リザーブ	    67108864
            ErrorList.Add("ウンテンチュウ")
            '原点未了	    134217728
            ErrorList.Add("ゲンテンミリョウ")
            'リザーブ	    268435456
            ErrorList.Add("")
            'サーボオフ	    536870912
            ErrorList.Add("サーボオフ")
            '実行できません	    1073741824
            ErrorList.Add("ジッコウデキマセン")
            'リザーブ	    2147483648
            ErrorList.Add("")
            'リミットオーバー	    4294967296
            ErrorList.Add("リミットオーバー")
            '原点なし	    8589934592
            ErrorList.Add("ゲンテンナシ")
            '組み合わせエラー	    17179869184
            ErrorList.Add("クミアワセエラー")
            'リザーブ	    34359738368
            ErrorList.Add("")
            'アラームオン	    68719476736
            ErrorList.Add("アラームオン")
            'リザーブ	    137438953472
            ErrorList.Add("")
            'リザーブ	    274877906944
            ErrorList.Add("")
            'リザーブ	    549755813888
            ErrorList.Add("")
            'リザーブ	    1099511627776
            ErrorList.Add("")
            'リザーブ	    2199023255552
            ErrorList.Add("")
            'リザーブ	    4398046511104
            ErrorList.Add("")
            'リザーブ	    8796093022208
            ErrorList.Add("")
            'リザーブ	    17592186044416
            ErrorList.Add("")
            'リザーブ	    35184372088832
            ErrorList.Add("")
            'リザーブ
            ErrorList.Add("")
            'ポイントデータナシ ■	    70368744177664
            ErrorList.Add("ポイントデータナシ")
            'アクチュエータタイプナシ	    140737488355328
            ErrorList.Add("アクチュエータタイプナシ")
            'リザーブ
            ErrorList.Add("")
            'リザーブ
            ErrorList.Add("")

            'データプロテクト	    562949953421312
            ErrorList.Add("データプロテクト")
            'パラメータナシ	    1125899906842624
            ErrorList.Add("パラメータナシ")
            'カキコミチュウ	    2251799813685248
            ErrorList.Add("カキコミチュウ")
            'リザーブ	    4503599627370496
            ErrorList.Add("")
            'リザーブ	    9007199254740992
            ErrorList.Add("")
            'ストップコマンド	    18014398509481984
            ErrorList.Add("ストップコマンド")
            ' This blank has no side comment, but it still takes a position, and that keeps each
            ' entry after it at its current index.
            ErrorList.Add("")
            'ストップニュウリョク	    72057594037927936
            ErrorList.Add("ストップニュウリョク")
            'リミットストップ	    144115188075855872
            ErrorList.Add("リミットストップ")
            'リザーブ	    288230376151711744
            ErrorList.Add("")
            'リザーブ	    576460752303423488
            ErrorList.Add("")
        Else
            'オーバータイムズ	1
            ErrorList.Add("")
            ' Mirrors the Japanese branch: index 0 is blank and this text is index 1, so
            ' ErrorListVerification(1) returns "overtimes" after SetErrorList(1).
            ErrorList.Add("overtimes")       '1
            'オーバーヒート	    2
            ErrorList.Add("")
            ' Index 2 is blank and this text is index 3. For example, after SetErrorList(5),
            ' ErrorListVerification(3) returns "overheat".
            ErrorList.Add("overheat")                 '2
            '電源電圧低下	    4
            ErrorList.Add("power supply voltage drop")
            'デンゲンデンアツオーバー	    8
            ErrorList.Add("power supply voltage over")
            'ケーブル断線	    16
            ErrorList.Add("disconnection")
            'テイシイチズレ	32
            ErrorList.Add("shifted positio")                ' 32
            'ポイントデータフリョウ ■
            ErrorList.Add("point data error")               ' 64
            'パラメータデータフリョウ
            ErrorList.Add("parameter data error")               '128
            'リザーブ	    256
            ErrorList.Add("")
            'リザーブ	    512
            ErrorList.Add("")
            'リザーブ
            ErrorList.Add("")
            'EEPROM異常	    1024
            ErrorList.Add("EEPROM error")
            'リザーブ	    2048
            ErrorList.Add("")
            'リザーブ	    4096
            ErrorList.Add("")
            'リザーブ	    8192
            ErrorList.Add("")
            'リザーブ	    16384
            ErrorList.Add("")
            'リザーブ	    32768
            ErrorList.Add("")

            ' These two blanks carry no side comment, but each still occupies a position ahead of
            ' the texts that follow. Deleting either one moves every later English text down by
            ' one index.
            ErrorList.Add("")
            ErrorList.Add("")
            'ラインバッファオーバー	    65536
            ErrorList.Add("typo")
            'ラインバッファオーバー
            ErrorList.Add("line buffer over")

            'データエラー	    262144
            ErrorList.Add("data error")
            'オーバーランエラー	    524288
            ErrorList.Add("overrun error")
            'フレーミングエラー	    1048576
            ErrorList.Add("framing error")
            'パリティエラー	    2097152
            ErrorList.Add("parity error")
            'リザーブ	    4194304
            ErrorList.Add("")
            'リザーブ	    8388608
            ErrorList.Add("")
            'リザーブ	    16777216
            ErrorList.Add("")
            'リザーブ	    33554432
            ErrorList.Add("")
            'リザーブ	    67108864
            ErrorList.Add("running")
            '原点未了	    134217728
            ErrorList.Add("origin incomplete")
            'リザーブ	    268435456
            ErrorList.Add("")
            'サーボオフ	    536870912
            ErrorList.Add("servo off")
            '実行できません	    1073741824
            ErrorList.Add("can't execute")
            'リザーブ	    2147483648
            ErrorList.Add("")
            'リミットオーバー	    4294967296
            ErrorList.Add("too long")
            '原点なし	    8589934592
            ErrorList.Add("can't find origin")
            '組み合わせエラー	    17179869184
            ErrorList.Add("combination error")
            'リザーブ	    34359738368
            ErrorList.Add("")
            'アラームオン	    68719476736
            ErrorList.Add("alarm on")
            'リザーブ	    137438953472
            ErrorList.Add("")
            'リザーブ	    274877906944
            ErrorList.Add("")
            'リザーブ	    549755813888
            ErrorList.Add("")
            'リザーブ	    1099511627776
            ErrorList.Add("")
            'リザーブ	    2199023255552
            ErrorList.Add("")
            'リザーブ	    4398046511104
            ErrorList.Add("")
            'リザーブ	    8796093022208
            ErrorList.Add("")
            'リザーブ	    17592186044416
            ErrorList.Add("")
            'リザーブ	    35184372088832
            ErrorList.Add("")
            'リザーブ
            ErrorList.Add("")
            'ポイントデータナシ ■	    70368744177664
            ErrorList.Add("no point data")
            'アクチュエータタイプナシ	    140737488355328
            ErrorList.Add("no actuater type")
            'リザーブ	    281474976710656
            ErrorList.Add("")
            'リザーブ	    562949953421312
            ErrorList.Add("")
            'データプロテクト	    1125899906842624
            ErrorList.Add("data protected")
            'パラメータナシ	    2251799813685248
            ErrorList.Add("no parameter")
            'カキコミチュウ	    4503599627370496
            ErrorList.Add("writing")
            'リザーブ	    9007199254740992
            ErrorList.Add("")
            'リザーブ	    18014398509481984
            ErrorList.Add("")

            'ストップコマンド	    36028797018963968
            ErrorList.Add("stop command")
            'リザーブ	    72057594037927936
            ErrorList.Add("")

            'ストップニュウリョク	    144115188075855872
            ErrorList.Add("stop on")
            'リミットストップ	    288230376151711744
            ErrorList.Add("limit stop")
            'リザーブ	    576460752303423488
            ErrorList.Add("")
            'リザーブ	    1152921504606846976
            ErrorList.Add("")
        End If
    End Sub


    ''' <summary>
    ''' A plain positional lookup: ErrorNo is used directly as the list index, with no conversion
    ''' from the powers of two shown in SetErrorList's side comments. The result is whatever text
    ''' the most recent SetErrorList call put at that position, including an empty string for a
    ''' blank place.
    ''' </summary>
    Public Function ErrorListVerification(ByVal ErrorNo As Integer) As String

        ' Nothing here checks the range, so callers must keep ErrorNo within the entries that
        ' SetErrorList added, because the value goes straight to the indexer. With the Japanese
        ' list loaded, 3 gives "オーバーヒート"; with the English list loaded, the same 3 gives
        ' "overheat".
        Return ErrorList(ErrorNo)

    End Function

End Module
