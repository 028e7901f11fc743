' Tests the port window's offline starts. Choosing Not connected hands over to the controller
' selection form. The language choice switches the shared message texts and the grid labels.
' StartOffline with a model and an address opens the main window with that model's 25 parameter
' rows.
Imports EW2C_SupportSoftware

<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub NotConnectedAndOkOpensTheControllerSelection()
        Dim com = Forms.ComSetForm
        com.Show()
        Assert.Equal("English", com.ComboBox1.Text)
        Assert.Contains("Not connected", com.COM_BOX.Items.Cast(Of String)())

        com.COM_BOX.Text = "Not connected"
        com.COM_SET.PerformClick()

        Assert.False(com.Visible)
        Assert.True(Forms.SelectForm_SelectController.Visible)
    End Sub

    <Fact>
    Public Sub JapaneseChoiceGivesJapaneseTextsAndKeepsTheParameterRows()
        Dim com = Forms.ComSetForm
        com.Show()
        Try
            ' These settings persist for later tests in the Program collection, so the Finally
            ' block below restores English.
            com.ComboBox1.Text = "Japanese"
            com.COM_BOX.Text = "Not connected"
            com.COM_SET.PerformClick()

            Assert.Equal("CSVファイル (*.csv)|*.csv", SelectMessage.message_file_format)
            Assert.Equal("データ受信でエラーが発生しました。", SelectMessage.message_reseive_error)
            Assert.Equal("受信データが正しくありません。", SelectMessage.message_receive_error)
            ' The row count stays at 25 after the switch, so only the texts change.
            Assert.Equal(25, Main.DataGridViewPRM.Rows.Count)
            Assert.Equal("原点復帰方向", Main.DataGridViewPRM.Item(5, 3).Value)
        Finally
            com.ComboBox1.Text = "English"
            ' Calling this after resetting the combo is what returns the texts to English, as the
            ' check after the block confirms.
            SelectMessage.select_language_change()
        End Try
        Assert.Equal("Origin return direction", Main.DataGridViewPRM.Item(5, 3).Value)
    End Sub

    <Fact>
    Public Sub ModelAndAddressOpenTheMainWindowWithThatModelsParameters()
        StartOffline("84:EW2HL28", "2")

        Assert.True(Main.Visible)
        Assert.Equal("84:EW2HL28", Main.PRM0_Text.Text)
        Assert.Equal("2", Main.Act_No.Text)
        Dim grid = Main.DataGridViewPRM
        Assert.Equal(25, grid.Rows.Count)
        ' Column 0 holds each row's parameter number, and the numbers skip values. For example,
        ' row 3 is number 5, row 13 is number 21 and row 20 is number 35.
        Dim numbers = Enumerable.Range(0, 25).Select(Function(r) CInt(grid.Item(0, r).Value)).ToArray()
        Assert.Equal(New Integer() {0, 1, 2, 5, 7, 8, 9, 10, 14, 17, 18, 19, 20, 21, 24, 25, 26, 31, 32, 33, 35, 36, 60, 61, 62}, numbers)
        Assert.Equal("0.01mm", grid.Item(3, 13).Value)
        Assert.Equal(2600, grid.Item(4, 13).Value)
        Assert.Equal("-9995 - 9995", grid.Item(2, 20).Value)
        ' Row 8 is parameter number 14, which this model marks as unused.
        Assert.Equal("unused", grid.Item(5, 8).Value)
    End Sub
End Class
