' Stand-in for the chain of actuator controllers on the RS485 line (not the real device):
' one simulated controller, with its parameters, 32 points, error history and motion, answering
' the commands of shared/controller-protocol.md from that state.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq

''' <summary>
''' Keeps one addressed controller's state (parameters as text, 32 point slots, an error history
''' kept newest first and capped at 20 by NG, and a timed motion) and answers each command string
''' from it. Answer first calls Update, so a move whose time is up has ended, stored its end
''' pattern, homing flag or gripped size, and, in DEMO, chained its next leg before any reply is
''' built. Query and setup commands read or write that state directly, while motion commands are
''' checked in order (known command, arguments, busy, homed) before StartMove records the start
''' position, clamped target, start time and a 0.3 to 2 s duration. Position then interpolates from
''' the shared clock, and StartMove clears the jog, homing and size flags, so callers set those only
''' after calling it.
''' </summary>
Friend Class Unit
    Friend ReadOnly SwitchAddress As Integer
    Private ReadOnly Params As New Dictionary(Of Integer, String)
    Private ReadOnly Points(31) As String ' text after "WPNT,n,"; Nothing = not set
    Private ReadOnly Errors As New List(Of Integer) ' newest first

    ' Motion. Positions are in mm; while Moving, Position() interpolates from Pos at time T0.
    Private Homed As Boolean
    Private Pos As Double
    Private Target As Double
    Private T0 As Double
    Private Duration As Double
    Private Moving As Boolean
    Private JogSpeed As Double ' mm/s, signed; not 0 = continuous jog until STOP
    Private Pattern As String = "0,0,0,1" ' HOLD,INPOS,BUSY,READY while stopped
    Private EndPattern As String
    Private Homing As Boolean
    Private SizeParam As Integer ' 31 (GMAX) or 32 (GMIN) to set when the move ends, else 0
    Private Demo As Boolean

    Private Shared ReadOnly Clock As Stopwatch = Stopwatch.StartNew()
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Const HexDigits As String = "0123456789ABCDEF"
    Private Shared ReadOnly ParamNumbers As Integer() =
        {0, 1, 2, 5, 7, 8, 9, 10, 13, 14, 17, 18, 19, 20, 21, 24, 25, 26, 31, 32, 33, 35, 36, 60, 61, 62}

    Friend Sub New(address As Integer, model As Integer)
        SwitchAddress = address
        LoadDefaults(model)
        Pos = Math.Round((LowEnd() + HighEnd()) / 2, 2) ' somewhere mid-stroke until homed
    End Sub

    Friend Function Describe() As String
        Return HexDigits(SwitchAddress) & ":" & Params(0)
    End Function

    Friend Shared Function IsModel(m As Integer) As Boolean
        Select Case m
            Case 10 To 12, 15 To 17, 20 To 23, 25 To 28, 30 To 33, 35 To 38, 72 To 74, 82 To 84
                Return True
        End Select
        Return False
    End Function

    ''' <summary>The address this unit answers: param 60 when param 61 is 1, else its switch.</summary>
    Friend Function Address() As Integer
        If Params(61) = "1" Then Return HexDigits.IndexOf(Params(60).ToUpperInvariant())
        Return SwitchAddress
    End Function

    Private Function Model() As Integer
        Return Integer.Parse(Params(0), Inv)
    End Function

    Private Function IsHand() As Boolean
        Return Model() >= 72
    End Function

    Private Function IsH() As Boolean ' the 15-17, 25-28, 35-38 family
        Return Not IsHand() AndAlso Model() Mod 10 >= 5
    End Function

    Private Function Stroke() As Integer ' hundredths of a mm
        Select Case Model()
            Case 10, 15 : Return 1000
            Case 11, 16 : Return 3000
            Case 12, 17 : Return 5000
            Case 20, 25, 30, 35 : Return 2000
            Case 21, 26, 31, 36 : Return 4000
            Case 22, 27, 32, 37 : Return 6000
            Case 23, 28 : Return 8000
            Case 33, 38 : Return 10000
            Case 72 : Return 500
            Case 73 : Return 700
            Case 74 : Return 900
            Case 82 : Return 1600
            Case 83 : Return 2100
            Case Else : Return 2600
        End Select
    End Function

    Private Sub LoadDefaults(model As Integer)
        Params(0) = model.ToString(Inv)
        Dim s = Stroke(), hand = IsHand(), h = IsH()
        Dim speed = If(hand, 0, If(h, 20, 10))
        Dim d As New Dictionary(Of Integer, Integer) From {
            {1, If(hand, 10, s)}, {2, If(hand, -s, 0)}, {5, 0}, {7, 10}, {8, 100}, {9, 10},
            {10, If(h, 20, 10)}, {13, 0}, {14, 0}, {17, speed}, {18, speed},
            {19, If(hand, 0, 5)}, {20, If(hand, 0, 5)}, {21, s}, {24, 10}, {25, 10}, {26, 0},
            {31, 0}, {32, 0}, {33, 0}, {35, 0}, {36, 10}, {61, 0}, {62, 0}}
        For Each kv In d
            Params(kv.Key) = kv.Value.ToString(Inv)
        Next
        Params(60) = HexDigits(SwitchAddress).ToString()
    End Sub

    ''' <summary>Range of a numeric parameter; False when any integer is accepted.</summary>
    Private Function Range(p As Integer, ByRef lo As Decimal, ByRef hi As Decimal) As Boolean
        Dim hand = IsHand(), h = IsH()
        Dim limit = If(hand, 9995, 19995)
        Dim speedLo = If(h, 10, 5), speedHi = If(hand, 20, If(h, 20, 10))
        Select Case p
            Case 1 : lo = 0 : hi = limit
            Case 2 : lo = -limit : hi = 0
            Case 7
                lo = speedLo : hi = speedHi
                If Model() = 73 OrElse Model() = 83 Then hi = 30
            Case 8, 9, 21, 25 : lo = 5 : hi = limit
            Case 10, 24 : lo = speedLo : hi = speedHi
            Case 14 : lo = 0 : hi = If(hand, 0, 2)
            Case 17, 18
                lo = If(hand, 0, speedLo) : hi = If(hand, 0, speedHi)
            Case 19, 20 : lo = If(hand, 0, 1) : hi = If(hand, 0, 5)
            Case 31, 32 : lo = -Stroke() : hi = Stroke()
            Case 33, 61 : lo = 0 : hi = 1
            Case 35 : lo = -limit : hi = limit
            Case 36 : lo = speedLo : hi = If(h, 100, 50)
            Case Else : Return False
        End Select
        Return True
    End Function

    Private Function ValidParam(p As Integer, v As String) As Boolean
        If v.Length = 0 OrElse v.Length > 20 Then Return False
        Select Case p
            Case 0
                Dim m As Integer
                Return Integer.TryParse(v, NumberStyles.None, Inv, m) AndAlso IsModel(m)
            Case 13 : Return v = "0" OrElse v = "2"
            Case 60 : Return v.Length = 1 AndAlso HexDigits.IndexOf(v.ToUpperInvariant()) >= 0
        End Select
        Dim styles = NumberStyles.AllowLeadingSign
        If p = 31 OrElse p = 32 OrElse p = 35 Then styles = styles Or NumberStyles.AllowDecimalPoint
        Dim x, lo, hi As Decimal
        If Not Decimal.TryParse(v, styles, Inv, x) Then Return False
        Return Not Range(p, lo, hi) OrElse (x >= lo AndAlso x <= hi)
    End Function

    Private Shared Function IntIn(s As String, lo As Integer, hi As Integer) As Boolean
        Dim x As Integer
        Return Integer.TryParse(s, NumberStyles.AllowLeadingSign, Inv, x) AndAlso x >= lo AndAlso x <= hi
    End Function

    Private Shared Function IsNumber(s As String) As Boolean
        Dim x As Decimal
        Return Decimal.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, Inv, x)
    End Function

    Private Shared Function Num(s As String) As Double
        Return Double.Parse(s, NumberStyles.Float, Inv)
    End Function

    ''' <summary>Point text "A,pos,speed" / "I,pos,speed" / "O,speed,force" / "C,speed,force" /
    ''' "U,pos,speed,force", split into f starting at index i.</summary>
    Private Shared Function ValidPoint(f As String(), i As Integer) As Boolean
        Dim fields = f.Length - i - 1
        Select Case f(i)
            Case "A", "I"
                Return fields = 2 AndAlso IsNumber(f(i + 1)) AndAlso IntIn(f(i + 2), 1, 1000)
            Case "O", "C"
                Return fields = 2 AndAlso IntIn(f(i + 1), 1, 1000) AndAlso IntIn(f(i + 2), 1, 10)
            Case "U"
                Return fields = 3 AndAlso IsNumber(f(i + 1)) AndAlso IntIn(f(i + 2), 1, 1000) AndAlso IntIn(f(i + 3), 1, 10)
        End Select
        Return False
    End Function

    Private Function NG(code As Integer) As String
        Errors.Insert(0, code)
        If Errors.Count > 20 Then Errors.RemoveAt(20)
        Return "NG," & code.ToString("00", Inv)
    End Function

    ' ---- motion ----

    Private Function LowEnd() As Double
        Return Num(Params(2)) / 100
    End Function

    Private Function HighEnd() As Double
        Return Num(Params(1)) / 100
    End Function

    Private Function Clamp(x As Double) As Double
        Return Math.Max(LowEnd(), Math.Min(HighEnd(), x))
    End Function

    Private Function Position() As Double
        If Not Moving Then Return Pos
        Dim t = Clock.Elapsed.TotalSeconds - T0
        If JogSpeed <> 0 Then Return Math.Round(Clamp(Pos + JogSpeed * t), 2)
        Return Pos + (Target - Pos) * Math.Min(1.0, t / Duration)
    End Function

    ''' <summary>Moves to x (within the soft limits) at speed mm/s, taking 0.3 to 2 s.</summary>
    Private Sub StartMove(x As Double, speed As Double, endPattern As String)
        Pos = Position()
        Target = Math.Round(Clamp(x), 2)
        Duration = Math.Min(2.0, Math.Max(0.3, Math.Abs(Target - Pos) / Math.Max(speed, 1)))
        T0 = Clock.Elapsed.TotalSeconds
        Moving = True : JogSpeed = 0 : Homing = False : SizeParam = 0
        Me.EndPattern = endPattern
    End Sub

    Private Sub StartJog(speed As Double)
        StartMove(Pos, 1, "0,1,0,1")
        JogSpeed = speed
    End Sub

    Private Sub StopHere()
        Pos = Position()
        Moving = False : JogSpeed = 0 : Demo = False
        Pattern = "0,0,0,1"
    End Sub

    ''' <summary>Ends a move whose time is up; in DEMO starts the next leg from where it ended.</summary>
    Private Sub Update()
        Do While Moving AndAlso JogSpeed = 0 AndAlso Clock.Elapsed.TotalSeconds >= T0 + Duration
            Pos = Target : Moving = False : Pattern = EndPattern
            If Homing Then Homed = True
            If SizeParam <> 0 Then Params(SizeParam) = Math.Round(Pos * 100).ToString(Inv)
            If Demo Then
                Dim legEnd = T0 + Duration
                StartMove(If(Pos >= HighEnd(), LowEnd(), HighEnd()), 10, "0,1,0,1")
                T0 = legEnd
            End If
        Loop
    End Sub

    Private Function Status() As String ' HOLD,INPOS,BUSY,READY
        Return If(Moving, "0,0,1,1", Pattern)
    End Function

    ' ---- commands ----

    ''' <summary>Answers one command (the frame after "@a,"); the reply has no CR.</summary>
    Friend Function Answer(command As String) As String
        Update()
        Dim f = command.Split(","c)
        Dim n As Integer
        Select Case f(0)
            Case "?PRM"
                If f.Length <> 2 OrElse Not Integer.TryParse(f(1), NumberStyles.None, Inv, n) Then Return NG(23)
                If Not ParamNumbers.Contains(n) Then Return NG(57)
                Return "OK," & Params(n)
            Case "WPRM"
                If f.Length <> 3 OrElse Not Integer.TryParse(f(1), NumberStyles.None, Inv, n) Then Return NG(23)
                If Not ParamNumbers.Contains(n) Then Return NG(57)
                If Not ValidParam(n, f(2)) Then Return NG(23)
                Params(n) = If(n = 60, f(2).ToUpperInvariant(), f(2))
                Return "OK"
            Case "IPRM"
                If f.Length <> 2 OrElse Not Integer.TryParse(f(1), NumberStyles.None, Inv, n) OrElse Not IsModel(n) Then Return NG(23)
                LoadDefaults(n)
                Return "OK"
            Case "?PNT", "DPNT"
                If f.Length <> 2 OrElse Not IntIn(f(1), 0, 31) Then Return NG(23)
                n = CInt(f(1))
                If f(0) = "DPNT" Then
                    Points(n) = Nothing
                    Return "OK"
                End If
                Return If(Points(n) Is Nothing, "OK", "OK," & Points(n))
            Case "WPNT"
                If f.Length < 3 OrElse Not IntIn(f(1), 0, 31) OrElse command.Length > 60 OrElse Not ValidPoint(f, 2) Then Return NG(23)
                Points(CInt(f(1))) = String.Join(",", f, 2, f.Length - 2)
                Return "OK"
            Case "IPNT"
                Array.Clear(Points, 0, Points.Length)
                Return "OK"
            Case "?EALL"
                If Errors.Count = 0 Then Return "OK"
                Return "OK," & String.Join(",", Errors.Select(Function(c) c.ToString("00", Inv)))
            Case "IERR"
                Errors.Clear()
                Return "OK"
            Case "?VER" : Return "OK,SIM 1.00"
            Case "?SW" : Return "OK," & HexDigits(SwitchAddress)
            Case "?ORG" : Return If(Homed, "OK,1", "OK,0")
            Case "?POS", "?TPOS" : Return "OK," & Position().ToString("0.00", Inv)
            Case "?MOVE" : Return "OK," & Status()
            Case "?PDIO" ' pos, HOLD,INPOS,BUSY,READY, ORG, then the inputs STOP/START,P4-P0 all 0
                Return "OK," & Position().ToString("0.00", Inv) & "," & Status() & "," & If(Homed, "1", "0") & ",0,0,0,0,0,0,0"
            Case "STOP"
                StopHere()
                Return "STOP,61"
            Case "DS"
                If Demo Then StopHere()
                Return "OK"
            Case "MOMCH" : Return "OK"
        End Select

        ' Motion commands
        Select Case f(0)
            Case "ORG", "MOVP", "X+", "X-", "XINC", "XDEC", "GMAX", "GMIN", "DEMO"
            Case Else : Return NG(21)
        End Select
        If f(0) = "MOVP" AndAlso (f.Length <> 2 OrElse Not IntIn(f(1), 0, 31)) Then Return NG(23)
        If f(0).StartsWith("GM") AndAlso (f.Length <> 4 OrElse (f(1) <> "C" AndAlso f(1) <> "O") OrElse
                                         Not IntIn(f(2), 1, 1000) OrElse Not IntIn(f(3), 1, 10)) Then Return NG(23)
        If Moving Then Return NG(31)
        If Not Homed AndAlso (f(0) = "MOVP" OrElse f(0).StartsWith("GM")) Then Return NG(32)
        Select Case f(0)
            Case "ORG"
                StartMove(0, Num(Params(10)), "0,1,0,1")
                Homing = True
            Case "MOVP"
                Dim p = Points(CInt(f(1)))
                If p Is Nothing Then Return NG(52)
                Dim q = p.Split(","c)
                Select Case q(0)
                    Case "A" : StartMove(Num(q(1)), Num(q(2)), "0,1,0,1")
                    Case "I" : StartMove(Pos + Num(q(1)), Num(q(2)), "0,1,0,1")
                    Case "O" : StartMove(HighEnd(), Num(q(1)), "0,1,0,1") ' push: no workpiece, so
                    Case "C" : StartMove(LowEnd(), Num(q(1)), "0,1,0,1") ' it ends at the stroke end
                    Case "U" : StartMove(HighEnd(), Num(q(2)), "0,1,0,1")
                End Select
            Case "X+" : StartMove(Pos + Num(Params(25)) / 100, 10, "0,1,0,1")
            Case "X-" : StartMove(Pos - Num(Params(25)) / 100, 10, "0,1,0,1")
            Case "XINC" : StartJog(Num(Params(24)))
            Case "XDEC" : StartJog(-Num(Params(24)))
            Case "GMAX", "GMIN" ' a workpiece halfway to the stroke end: hold there; none when already at that end
                Dim strokeEnd = If(f(1) = "O", HighEnd(), LowEnd())
                If Math.Abs(strokeEnd - Position()) < 0.005 Then
                    StartMove(strokeEnd, Num(f(2)), "0,1,0,1")
                Else
                    StartMove((Position() + strokeEnd) / 2, Num(f(2)), "1,0,0,1")
                    SizeParam = If(f(0) = "GMAX", 31, 32)
                End If
            Case "DEMO"
                Demo = True
                StartMove(If(Pos >= HighEnd(), LowEnd(), HighEnd()), 10, "0,1,0,1")
        End Select
        Return "OK"
    End Function
End Class
