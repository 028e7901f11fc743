''' <summary>
''' Builds and reads a fixed table of display label texts, one per display_label value.
''' SetLabelLanguageList refills DataList.LabelLanguageList in the enum's declaration order, so each
''' member's ordinal is the index of its text. LabelLanguageListVerification reads a text back by
''' that index. The fill must run before any lookup, and the enum and the fill must be edited
''' together so that ordinals and positions stay aligned.
''' </summary>
Module SelectMessage
    ''' <summary>
    ''' Members take implicit ordinals from 0 in declaration order, and those ordinals are the list
    ''' positions; for example, display_not_connected is 28.
    ''' </summary>
    Public Enum display_label
        display_initno_and_ew2g10s10 '表示モデル名:EW2G10S-10
        display_initno_and_ew2g10s30 '表示モデル名:EW2G10S-30
        display_initno_and_ew2g10s50 '表示モデル名:EW2G10S-50
        display_initno_and_ew2g10h10 '表示モデル名:EW2G10H-10
        display_initno_and_ew2g10h30 '表示モデル名:EW2G10H-30
        display_initno_and_ew2g10h50 '表示モデル名:EW2G10H-50

        display_initno_and_ew2g12s20 '表示モデル名:EW2G12S-20
        display_initno_and_ew2g12s40 '表示モデル名:EW2G12S-40
        display_initno_and_ew2g12s60 '表示モデル名:EW2G12S-60
        display_initno_and_ew2g12s80 '表示モデル名:EW2G12S-80
        display_initno_and_ew2g12h20 '表示モデル名:EW2G12H-20
        display_initno_and_ew2g12h40 '表示モデル名:EW2G12H-40
        display_initno_and_ew2g12h60 '表示モデル名:EW2G12H-60
        display_initno_and_ew2g12h80 '表示モデル名:EW2G12H-80

        display_initno_and_ew2g16s20 '表示モデル名:EW2G16S-20
        display_initno_and_ew2g16s40 '表示モデル名:EW2G16S-40
        display_initno_and_ew2g16s60 '表示モデル名:EW2G16S-60
        display_initno_and_ew2g16s100 '表示モデル名:EW2G16S-100
        display_initno_and_ew2g16h20 '表示モデル名:EW2G16H-20
        display_initno_and_ew2g16h40 '表示モデル名:EW2G16H-40
        display_initno_and_ew2g16h60 '表示モデル名:EW2G16H-60
        display_initno_and_ew2g16h100 '表示モデル名:EW2G16H-100

        display_initno_and_ew2h8 '表示モデル名:EW2H08
        display_initno_and_ew2h18 '表示モデル名:EW2H18
        display_initno_and_ew2h28 '表示モデル名:EW2H28

        display_initno_and_ew2hl8 '表示モデル名:EW2HL08
        display_initno_and_ew2hl18 '表示モデル名:EW2HL18
        display_initno_and_ew2hl28 '表示モデル名:EW2HL28

        display_not_connected '表示モデル名:Not connected
        ''' <summary>
        ''' The io_ members name four comma-separated 0/1 values, and their texts sit at indices 29
        ''' to 33.
        ''' </summary>
        io_alarm '表示モデル名:0,0,0,0
        io_stop  '表示モデル名:0,0,0,1
        io_normal_stop '表示モデル名:0,1,0,1
        io_normal_hold '表示モデル名:1,0,0,1
        io_size_hold   '表示モデル名:1,1,0,1

        format '表示モデル名:EW2C
        display_error 'エラー表示モデル名:ERROR
        ''' <summary>
        ''' num is 36, one past display_error (35), which equals the number of entries the fill
        ''' adds, so it can serve as the count.
        ''' </summary>
        num '表示モデル数
    End Enum
    Public Sub SetLabelLanguageList()
        ' Clearing first keeps the list at exactly 36 entries however often this runs.
        DataList.LabelLanguageList.Clear()

        ' Model entries read "code:model name". The number before the colon is part of the text
        ' and is not the list index; for example, "72:EW2H8" sits at index 22.
        DataList.LabelLanguageList.Add("10:EW2G10S-10")
        DataList.LabelLanguageList.Add("11:EW2G10S-30")
        DataList.LabelLanguageList.Add("12:EW2G10S-50")

        DataList.LabelLanguageList.Add("15:EW2G10H-10")
        DataList.LabelLanguageList.Add("16:EW2G10H-30")
        DataList.LabelLanguageList.Add("17:EW2G10H-50")

        DataList.LabelLanguageList.Add("20:EW2G12S-20")
        DataList.LabelLanguageList.Add("21:EW2G12S-40")
        DataList.LabelLanguageList.Add("22:EW2G12S-60")
        DataList.LabelLanguageList.Add("23:EW2G12S-80")

        DataList.LabelLanguageList.Add("25:EW2G12H-20")
        DataList.LabelLanguageList.Add("26:EW2G12H-40")
        DataList.LabelLanguageList.Add("27:EW2G12H-60")
        DataList.LabelLanguageList.Add("28:EW2G12H-80")

        DataList.LabelLanguageList.Add("30:EW2G16S-20")
        DataList.LabelLanguageList.Add("31:EW2G16S-40")
        DataList.LabelLanguageList.Add("32:EW2G16S-60")
        DataList.LabelLanguageList.Add("33:EW2G16S-100")

        DataList.LabelLanguageList.Add("35:EW2G16H-20")
        DataList.LabelLanguageList.Add("36:EW2G16H-40")
        DataList.LabelLanguageList.Add("37:EW2G16H-60")
        DataList.LabelLanguageList.Add("38:EW2G16H-100")



        DataList.LabelLanguageList.Add("72:EW2H8")
        DataList.LabelLanguageList.Add("73:EW2H18")
        DataList.LabelLanguageList.Add("74:EW2H28")

        DataList.LabelLanguageList.Add("82:EW2HL8")
        DataList.LabelLanguageList.Add("83:EW2HL18")
        DataList.LabelLanguageList.Add("84:EW2HL28")

        ' This entry is at index 28, matching display_not_connected, and the entries from here on
        ' carry no numeric prefix.
        DataList.LabelLanguageList.Add("Not connected")

        DataList.LabelLanguageList.Add("0,0,0,0")
        DataList.LabelLanguageList.Add("0,0,0,1")
        DataList.LabelLanguageList.Add("0,1,0,1")
        DataList.LabelLanguageList.Add("1,0,0,1")
        DataList.LabelLanguageList.Add("1,1,0,1")

        ' These two entries are at indices 34 and 35, matching format and display_error.
        DataList.LabelLanguageList.Add("EW2C")
        DataList.LabelLanguageList.Add("ERROR")

    End Sub
    ''' <summary>
    ''' The parameter is an Integer, so callers pass a display_label converted to Integer; only
    ''' values 0 to 35 reach an entry added by SetLabelLanguageList.
    ''' </summary>
    Public Function LabelLanguageListVerification(ByVal Enum_display_label As Integer) As String
        ' Assigning to the function name sets the return value; for example, passing
        ' display_initno_and_ew2g12h20 (10) returns "25:EW2G12H-20".
        LabelLanguageListVerification = DataList.LabelLanguageList(Enum_display_label)
    End Function
End Module
