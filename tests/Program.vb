Imports System.Reflection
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
    ''' Starts the program as a user does in its 'Not connected' mode: the port window with
    ''' 'Not connected' and OK, then the controller selection with the given model and address.
    ''' </summary>
    Public Sub StartOffline(Optional model As String = "72:EW2H8", Optional address As String = "0")
        Dim com = Forms.ComSetForm
        com.Show()
        com.COM_BOX.Text = "Not connected"
        com.COM_SET.PerformClick()
        Dim pick = Forms.SelectForm_SelectController
        pick.SelectForm.Text = model
        pick.SelectController.Text = address
        pick.COM_SET.PerformClick()
    End Sub
End Module
