Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

''' <summary>
''' Answers the program's modal boxes from a test: each message box or file dialog that opens is
''' recorded and given the next queued answer (a DialogResult, or a path for a file dialog).
''' With no answer left, a message box gets OK, Yes or the first button.
''' </summary>
Public NotInheritable Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Object)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As Object)
        For Each a In answers
            Me.Answers.Enqueue(a)
        Next
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim answer As Object = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
            Captions.Add(f.Text)
            Dim textField = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If textField IsNot Nothing Then
                Texts.Add(CStr(textField.GetValue(f)))
                f.DialogResult = If(answer Is Nothing, DefaultAnswer(f), CType(answer, DialogResult))
            Else
                ' A file dialog: type the path into its name box and press its open/save button.
                Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Texts.Add(f.Text)
                Dim nameBox = CType(Member(owner, "fileNameComboBox"), ComboBox)
                nameBox.Text = CStr(answer)
                CType(Member(owner, "openSaveButton"), Button).PerformClick()
            End If
        Next
    End Sub

    Private Shared Function DefaultAnswer(f As Form) As DialogResult
        Select Case CType(Member(f, "msgbox_buttons"), MessageBoxButtons)
            Case MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel
                Return DialogResult.Yes
            Case Else
                Return DialogResult.OK
        End Select
    End Function

    Private Shared Function Member(o As Object, name As String) As Object
        Dim t = o.GetType()
        Do
            Dim f = t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
            If f IsNot Nothing Then Return f.GetValue(o)
            t = t.BaseType
        Loop
    End Function

    ''' <summary>The last text shown, or Nothing when no box opened.</summary>
    Public ReadOnly Property Last As String
        Get
            Return Texts.LastOrDefault()
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class
