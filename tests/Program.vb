Imports System.Reflection
Imports System.Linq
Imports EW2C_SupportSoftware

''' <summary>
''' The program's own default form instances, and its private members by name, for the tests.
''' </summary>
Friend Module Program

    Public ReadOnly Property Forms As Global.EW2C_SupportSoftware.My.MyProject.MyForms
        Get
            Return Global.EW2C_SupportSoftware.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Main As Main_Form
        Get
            Return Forms.Main_Form
        End Get
    End Property

    Private Const Any As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    Public Function GetField(o As Object, name As String) As Object
        Return o.GetType().GetField(name, Any).GetValue(o)
    End Function

    Public Sub SetField(o As Object, name As String, value As Object)
        o.GetType().GetField(name, Any).SetValue(o, value)
    End Sub

    ''' <summary>Runs a private handler or routine of a form, e.g. a button's Click handler.</summary>
    Public Function Invoke(o As Object, name As String, ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(name, Any).Invoke(o, args)
    End Function

    ''' <summary>Pumps the window messages for the given time, so timers and the loop run.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Goes to the port window as a user does from where an earlier test left the program: the
    ''' first start shows it, the controller selection goes on to the main window, and the main
    ''' window's COM設定 (Yes, OK) lists the ports again and shows it.
    ''' </summary>
    Public Function ToPortWindow() As ComSetForm
        If Forms.SelectForm_SelectController.Visible Then Forms.SelectForm_SelectController.COM_SET.PerformClick()
        If Main.Visible Then
            Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
                Main.COM_SETTEI.PerformClick()
            End Using
        End If
        Forms.ComSetForm.Show()
        Return Forms.ComSetForm
    End Function

    ''' <summary>
    ''' Starts the program as a user does in its 'Not connected' mode: the port window with
    ''' 'Not connected' and OK, then the controller selection with the given model and address.
    ''' The address differs from the scan tests' units (0 and 3): a unit found by a scan keeps its
    ''' model for its address, and picking that address shows that model.
    ''' </summary>
    Public Sub StartOffline(Optional model As String = "72:EW2H8", Optional address As String = "1")
        Dim com = ToPortWindow()
        com.COM_BOX.Text = "Not connected"
        com.COM_SET.PerformClick()
        Dim pick = Forms.SelectForm_SelectController
        pick.SelectForm.Text = model
        pick.SelectController.Text = address
        pick.COM_SET.PerformClick()
    End Sub
End Module

''' <summary>
''' All tests share the program's one set of windows; at the end they are disposed while the
''' window system still runs, so that Mono's finalizers do not dispose them at exit.
''' </summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramWindows)
End Class

Public NotInheritable Class ProgramWindows
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
