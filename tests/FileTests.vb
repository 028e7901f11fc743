' Tests the main window's New, Save, Open and close paths. Each test clicks the menu buttons with
' PerformClick while a Dialogs instance answers the boxes they raise, then checks the grids, the
' saved file's lines or the last message text. Every test first starts the program offline through
' StartOffline and edits grid cells directly. Each test deletes the temp files it made. The
' Collection attribute puts these tests with the other classes that share the program's one set of
' windows, so they run one after another on the same forms.
Imports System.IO
Imports EW2C_SupportSoftware

<Collection("Program")>
Public Class FileTests

    Private Shared Function TempFile() As String
        ' A fresh GUID in its N form gives a name no other test or run uses; only the path is made
        ' here, not the file.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
    End Function

    <Fact>
    Public Sub NewClearsThePointsAndPutsTheDefaultsBack()
        StartOffline("10:EW2G10S-10")
        ' Both grids are changed first, so the checks after New show a reset rather than an
        ' untouched start.
        Main.DataGridViewPNT(1, 4).Value = "A"
        Main.DataGridViewPRM(1, 1).Value = 5

        ' No goes to the first box New raises; any later box, such as the completion message
        ' checked next, gets Dialogs' default answer.
        Using d As New Dialogs(DialogResult.No)
            Main.New_Data.PerformClick()
            Assert.Equal(SelectMessage.message_complete, d.Last)
        End Using

        Assert.Equal("", Main.DataGridViewPNT(1, 4).Value)
        ' Column 4 of the parameter grid holds each row's default, so after New every row 0 to 24
        ' of column 1 must equal it.
        For row = 0 To 24
            Assert.Equal(Main.DataGridViewPRM(4, row).Value, Main.DataGridViewPRM(1, row).Value)
        Next
        ' For this model row 1's default is 1000, so the 5 written above is gone.
        Assert.Equal(1000, Main.DataGridViewPRM(1, 1).Value)
    End Sub

    <Fact>
    Public Sub ASavedFileReadBackByOpenGivesTheSameGrids()
        StartOffline("72:EW2H8")
        Dim file = TempFile()
        ' Saved straight after the start, before any 新規作成 or 開く: every listed parameter holds a number.
        Using d As New Dialogs(DialogResult.Yes, file)
            Main.Data_Save.PerformClick()
            Assert.Equal(SelectMessage.message_save_ok, d.Last)
        End Using
        Assert.All(IO.File.ReadAllLines(file).Skip(33), Sub(l) Assert.Matches("^PRM\d+=,(-?\d+|\*\*|[0-9A-F]),", l))
        IO.File.Delete(file)
        Using d As New Dialogs(DialogResult.No)
            Main.New_Data.PerformClick()
        End Using
        Dim pnt = Main.DataGridViewPNT, prm = Main.DataGridViewPRM
        pnt(1, 0).Value = "A" : pnt(2, 0).Value = "12.50" : pnt(3, 0).Value = "100" : pnt(5, 0).Value = "first"
        pnt(1, 31).Value = "U" : pnt(2, 31).Value = "7.50" : pnt(3, 31).Value = "50" : pnt(4, 31).Value = "3"
        prm(1, 3).Value = 1 : prm(1, 22).Value = "B" : prm(1, 24).Value = 7

        Using d As New Dialogs(DialogResult.Yes, file)
            Main.Data_Save.PerformClick()
            Assert.Equal(SelectMessage.message_save_ok, d.Last)
        End Using
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(134, lines.Length)
        Assert.Equal("EW2C,,,,,,,,,", lines(0))
        ' Every line has ten comma-separated fields; text is quoted, and the unset column 4 stays
        ' an empty field.
        Assert.Equal("P0=,A,12.50,100,,""first"",,,,", lines(1))
        Assert.Equal("PRM0=,72,,,,,,,,", lines(33))
        ' Grid row 3 set to 1 is written as ** on PRM3, and row 22's B lands on PRM60, so grid
        ' rows and PRM numbers differ.
        Assert.Equal("PRM3=,**,,,,,,,,", lines(36))
        Assert.Equal("PRM60=,B,,,,,,,,", lines(93))

        Using d As New Dialogs(DialogResult.No)
            Main.New_Data.PerformClick()
        End Using
        ' New has cleared the point, so the values checked after Open can only come from the file.
        Assert.Equal("", pnt(1, 0).Value)
        Using d As New Dialogs(DialogResult.No, file)
            Main.Data_Open.PerformClick()
            Assert.Equal(SelectMessage.message_complete, d.Last)
        End Using

        ' Column 4 of row 0 was never set and comes back empty, and the quotes around first are
        ' dropped on reading.
        Assert.Equal({"A", "12.50", "100", "", "first"}, Enumerable.Range(1, 5).Select(Function(c) CStr(pnt(c, 0).Value)))
        Assert.Equal({"U", "7.50", "50", "3", ""}, Enumerable.Range(1, 5).Select(Function(c) CStr(pnt(c, 31).Value)))
        Assert.Equal("1", CStr(prm(1, 3).Value))
        Assert.Equal("B", CStr(prm(1, 22).Value))
        Assert.Equal("7", CStr(prm(1, 24).Value))
        ' The file stores only 72 in PRM0, yet Open restores the full model entry in the model
        ' box.
        Assert.Equal("72:EW2H8", Main.PRM0_Text.Text)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotADataFileShowsTheErrorAndLeavesTheGrids()
        StartOffline()
        Main.DataGridViewPNT(1, 2).Value = "C"
        Dim file = TempFile()
        ' An empty file fails at its first read; that must not keep the file open for the next save.
        IO.File.WriteAllText(file, "")
        Using d As New Dialogs(DialogResult.No, file)
            Main.Data_Open.PerformClick()
            Assert.Equal(SelectMessage.message_save_open_error, d.Last)
        End Using
        Dim saved = TempFile()
        Using d As New Dialogs(DialogResult.Yes, saved)
            Main.Data_Save.PerformClick()
            Assert.Equal(SelectMessage.message_save_ok, d.Last)
        End Using
        IO.File.Delete(saved)
        ' A non-empty file whose first field is not the expected header is the second bad input;
        ' either of two error texts is accepted.
        IO.File.WriteAllText(file, "hello,world" & vbCrLf)

        Using d As New Dialogs(DialogResult.No, file)
            Main.Data_Open.PerformClick()
            Assert.Contains(d.Last, {SelectMessage.message_open_file_error, SelectMessage.message_save_open_error})
        End Using
        ' The cell set before both failed opens is still there.
        Assert.Equal("C", Main.DataGridViewPNT(1, 2).Value)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ClosingAsksWhetherToSaveAndCancelKeepsTheWindow()
        StartOffline()
        ' Cancel on the save question must leave the main window shown.
        Using d As New Dialogs(DialogResult.Cancel)
            Main.閉じるToolStripMenuItem.PerformClick()
            Assert.Equal(SelectMessage.message_qsave, d.Last)
        End Using
        Assert.True(Main.Visible)
        ' A save that fails (no file can be made there) says so and keeps the window and its data.
        Using d As New Dialogs(DialogResult.Yes, "/sys/kernel/unsaved.csv")
            Main.閉じるToolStripMenuItem.PerformClick()
            Assert.Equal(SelectMessage.message_save_open_error, d.Last)
        End Using
        Assert.True(Main.Visible)
    End Sub
End Class
