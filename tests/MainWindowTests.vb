Imports FormMain

''' <summary>The program's start: the main window with its settings, menus and tree.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensMainWindowWithSettings()
        Using Main As New Frm_MDI
            Main.Show()
            Application.DoEvents()
            ' The ModName setting becomes InitValue(0), and the window title starts with it.
            Assert.Equal(FormMain.My.MySettings.Default.ModName, InitValue(0))
            Assert.Equal(FormMain.My.MySettings.Default.COM, Main.PortBox.Text)
            ' Starting the window publishes it and its progress bar through NorleNix.Common for
            ' other code to use.
            Assert.Same(Main, NorleNix.Common.Frm_MDI)
            Assert.Same(Main.ProgressBar, NorleNix.Common.ProgressBar)
            Assert.True(Main.IsMdiContainer)
            Assert.StartsWith(InitValue(0), Main.Text)
            Assert.Contains("USB", Main.PortBox.Items.Cast(Of String))
            Assert.Contains("TCP/IP", Main.PortBox.Items.Cast(Of String))
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LanguageChoiceChangesMenusAndIsSaved()
        Using Main As New Frm_MDI
            Main.Show()
            Main.EnglishMenu.PerformClick()
            Assert.Equal("File", Main.FileMenu.Text)
            Assert.Equal(NorleNix.Common._Language.English, NorleNix.Common.Language)
            Main.TaiwanMenu.PerformClick()
            Assert.Equal("通訊", Main.ComMenu.Text)
            ' The Taiwan choice is recorded as "2" in InitValue(1). Closing the window saves it to
            ' the Languange setting.
            Assert.Equal("2", InitValue(1))
            Main.Close()
            Assert.Equal("2", FormMain.My.MySettings.Default.Languange)
            ' Switching back to Chinese and saving keeps the Taiwan choice out of later runs.
            Main.ChineseMenu.PerformClick()
            SaveConfig()
        End Using
    End Sub
End Class
