''' <summary>
''' Computes the travel time of a single move under a constant-acceleration speed profile,
''' optionally ending with a segment run at a fixed speed, and keeps each phase's time and distance
''' in shared module fields. HandCalculationTime fills those fields and writes the total in
''' milliseconds to the main form's total-time box. SyousaiHyouji later reads the same fields for a
''' breakdown, so it shows whatever the last calculation or CalculationDataClear left. Call
''' SelectKeisanButton beforehand to choose whether that breakdown lists the Haji segment. Distances
''' are in mm, speeds in mm/s and times in seconds.
''' </summary>
Module Calculation

    ''' <summary>
    ''' Set by SelectKeisanButton; when True, SyousaiHyouji leaves out the Haji time and distance
    ''' lines.
    ''' </summary>
    Private KeisanButton As Boolean
    Private KisyuSelect As Boolean

    Public TotalKyori As Single
    Public TotalNormalKyori As Single
    Public KasokuKyori As Single
    Public TousokuKyori As Single
    Public GensokuKyori As Single
    Public HajiKyori As Single

    Public TotalTime As Single
    Public KasokuTime As Single
    Public TousokuTime As Single
    Public GensokuTime As Single
    Public HajiTime As Single

    Public Kasokudo As Single
    Public Maxsokudo As Single
    Public PulseSokudo As Integer
    Public PulseKasoku As Integer
    Public PulseSuu As Integer
    Public Sub HandCalculationTime(kyori As Single, sokudo As Single, kasoku As Single, Hkyori As Single, Hsokudo As Single, RoboNo As Integer)

        Dim MaxRpm As Integer

        ' Each listed RoboNo sets kasoku to 100, so Kasokudo equals MaxRpm (600 or 1000 mm/s^2);
        ' any other number leaves MaxRpm at 0 and keeps the passed kasoku.
        Select Case RoboNo
            Case 10, 11, 12 : MaxRpm = 600 : kasoku = 100
            Case 15, 16, 17 : MaxRpm = 600 : kasoku = 100
            Case 20, 21, 22, 23 : MaxRpm = 600 : kasoku = 100
            Case 25, 26, 27, 28 : MaxRpm = 600 : kasoku = 100
            Case 30, 31, 32, 33 : MaxRpm = 600 : kasoku = 100
            Case 35, 36, 37, 38 : MaxRpm = 600 : kasoku = 100
            Case 72, 73, 74, 82, 83, 84 : MaxRpm = 1000 : kasoku = 100
        End Select

        ' Only the magnitude is used, so the sign of kyori does not change the time.
        TotalKyori = Math.Abs(kyori)
        Maxsokudo = sokudo
        Kasokudo = kasoku * MaxRpm / 100

        Dim Nkyori, Ttime, delt, Ltime As Single

        If (Hkyori = 0 And Hsokudo = 0) Then
            TotalNormalKyori = TotalKyori
            ' Trapezoid example: kyori 100, sokudo 200 and RoboNo 10 give Kasokudo 600, a
            ' KasokuTime of 0.3333 s, and 33.33 mm each for acceleration and deceleration. That
            ' leaves 33.33 mm at constant speed taking 0.1667 s, for a total of 833.3 ms.
            KasokuTime = Maxsokudo / Kasokudo
            GensokuTime = KasokuTime
            KasokuKyori = KasokuTime * Maxsokudo / 2
            GensokuKyori = KasokuTime * Maxsokudo / 2
            TousokuKyori = TotalNormalKyori - KasokuKyori - GensokuKyori
            TousokuTime = TousokuKyori / Maxsokudo
            TotalTime = TousokuTime + KasokuTime + GensokuTime

            ' A negative constant-speed distance means sokudo is never reached, so the profile
            ' becomes a triangle split in half. For kyori 10 at 600 mm/s^2 this gives 5 mm per
            ' side, a KasokuTime of 0.1291 s and a peak of 77.46 mm/s.
            If (TousokuKyori < 0) Then
                KasokuKyori = TotalNormalKyori / 2
                KasokuTime = Math.Sqrt(2 * KasokuKyori / Kasokudo)
                GensokuTime = KasokuTime
                Maxsokudo = Kasokudo * KasokuTime
                KasokuKyori = KasokuTime * Maxsokudo / 2
                GensokuKyori = KasokuTime * Maxsokudo / 2
                TousokuKyori = TotalNormalKyori - KasokuKyori - GensokuKyori
                TousokuTime = TousokuKyori / Maxsokudo
                TotalTime = TousokuTime + KasokuTime + GensokuTime
            End If

        Else
            ' This branch is taken when either Hkyori or Hsokudo is nonzero. Hkyori is removed
            ' first, and the rest decelerates only down to Hsokudo, so the deceleration time uses
            ' the speed difference and the deceleration distance uses the average speed.
            TotalNormalKyori = TotalKyori - Hkyori
            ' Lets the form process pending window messages before the calculation goes on.
            My.Application.DoEvents()
            KasokuTime = Maxsokudo / Kasokudo
            GensokuTime = (Maxsokudo - Hsokudo) / Kasokudo
            KasokuKyori = KasokuTime * Maxsokudo / 2
            GensokuKyori = (Maxsokudo + Hsokudo) * GensokuTime / 2
            TousokuKyori = TotalNormalKyori - KasokuKyori - GensokuKyori
            TousokuTime = TousokuKyori / Maxsokudo
            HajiKyori = Hkyori
            HajiTime = Hkyori / Hsokudo
            TotalTime = TousokuTime + KasokuTime + GensokuTime + HajiTime

            ' Here Hsokudo exceeds the target speed. The box then shows the text
            ' LabelLanguageListVerification returns for 35, and the fields are zeroed.
            If (GensokuTime < 0) Then
                Main_Form.TotalTimeTextBox.Text = LabelLanguageListVerification(35)
                CalculationDataClear()
                Exit Sub
            End If

            If (TousokuKyori < 0) Then
                Ltime = Hsokudo / Kasokudo
                delt = Ltime * Hsokudo / 2
                ' Adding delt, the distance needed to reach Hsokudo, turns the move into a
                ' symmetric 0-to-0 triangle over Nkyori; deceleration is then cut short by Ltime.
                ' Example: 10 mm, Hsokudo 60 and Kasokudo 600 give delt 3, Nkyori 13, KasokuTime
                ' 0.1472, GensokuTime 0.0472, and distances of 6.5 and 3.5 mm.
                If (delt <= TotalNormalKyori) Then
                    Nkyori = TotalNormalKyori + delt
                    Ttime = Math.Sqrt(4 * Nkyori / Kasokudo)
                    KasokuTime = Ttime / 2
                    GensokuTime = KasokuTime - Ltime
                    Maxsokudo = Kasokudo * KasokuTime
                    KasokuKyori = KasokuTime * Maxsokudo / 2
                    GensokuKyori = KasokuKyori - delt
                    TousokuKyori = 0
                    TousokuTime = 0
                    HajiKyori = Hkyori
                    HajiTime = HajiKyori / Hsokudo
                    TotalTime = TousokuTime + KasokuTime + GensokuTime + HajiTime
                Else
                    ' Reaching Hsokudo would need more than the remaining distance, so all of it
                    ' is spent accelerating and the peak stays below Hsokudo.
                    KasokuTime = Math.Sqrt(2 * TotalNormalKyori / Kasokudo)
                    GensokuTime = 0
                    Maxsokudo = Kasokudo * KasokuTime
                    KasokuKyori = TotalNormalKyori
                    GensokuKyori = 0
                    TousokuKyori = 0
                    TousokuTime = 0
                    HajiKyori = Hkyori
                    HajiTime = HajiKyori / Hsokudo
                    TotalTime = TousokuTime + KasokuTime + GensokuTime + HajiTime
                End If
            End If

        End If

        ' Seconds become milliseconds with one decimal; this line is skipped after the early exit.
        Main_Form.TotalTimeTextBox.Text = Format(TotalTime * 1000, "##0.0")

    End Sub

    ''' <summary>
    ''' Empties only the displayed total; the module fields keep their values.
    ''' </summary>
    Public Sub CalculationTimeClear()
        Main_Form.TotalTimeTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' TotalKyori, TotalNormalKyori and the Pulse fields are left as they were.
    ''' </summary>
    Public Sub CalculationDataClear()
        KasokuTime = 0
        TousokuTime = 0
        GensokuTime = 0
        HajiTime = 0
        TotalTime = 0
        KasokuKyori = 0
        TousokuKyori = 0
        GensokuKyori = 0
        HajiKyori = 0
        Maxsokudo = 0
        Kasokudo = 0
    End Sub

    Public Sub SelectKeisanButton(KeiasnBoolData As Boolean)
        KeisanButton = KeiasnBoolData
    End Sub

    ''' <summary>
    ''' KeisanButton, not the branch HandCalculationTime took, decides whether the Haji lines
    ''' appear.
    ''' </summary>
    Public Sub SyousaiHyouji()

        If KeisanButton Then
            MsgBox(cal_acc_time_aiu & Format(KasokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_constant_time_aiu & Format(TousokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_dec_time_aiu & Format(GensokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_total_time_aiu & Format(TotalTime * 1000, "##0.000") & " (ms)" & vbCrLf & vbCrLf _
                   & cal_acc_dist_aiu & Format(KasokuKyori, "##0.000") & " (mm)" & vbCrLf _
                   & cal_constant_dist_aiu & Format(TousokuKyori, "##0.000") & " (mm)" & vbCrLf _
                   & cal_dec_dist_aiu & Format(GensokuKyori, "##0.000") & " (mm)" & vbCrLf & vbCrLf _
                   & cal_max_speed_aiu & Format(Maxsokudo, "##0.000") & " (mm/s)" & vbCrLf _
                   & cal_max_acc_aiu & Format(Kasokudo, "##0.000") & " (mm/s^2)" & vbCrLf, , title_calculation)
        Else
            MsgBox(cal_acc_time_aiu & Format(KasokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_constant_time_aiu & Format(TousokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_dec_time_aiu & Format(GensokuTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_hold_time_u & Format(HajiTime * 1000, "##0.000") & " (ms)" & vbCrLf _
                   & cal_total_time_aiu & Format(TotalTime * 1000, "##0.000") & " (ms)" & vbCrLf & vbCrLf _
                   & cal_acc_dist_aiu & Format(KasokuKyori, "##0.000") & " (mm)" & vbCrLf _
                   & cal_constant_dist_aiu & Format(TousokuKyori, "##0.000") & " (mm)" & vbCrLf _
                   & cal_dec_dist_aiu & Format(GensokuKyori, "##0.000") & " (mm)" & vbCrLf _
                   & cal_hold_dist_u & Format(HajiKyori, "##0.000") & " (mm)" & vbCrLf & vbCrLf _
                   & cal_max_speed_aiu & Format(Maxsokudo, "##0.000") & " (mm/s)" & vbCrLf _
                   & cal_max_acc_aiu & Format(Kasokudo, "##0.000") & " (mm/s^2)" & vbCrLf, , title_calculation)
        End If

    End Sub

End Module
