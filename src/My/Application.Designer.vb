Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts on the port and language window.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EW2C_SupportSoftware.ComSetForm
        End Sub

    End Class

End Namespace
