Imports FormMain

''' <summary>
''' Rules of HGM4020T pages beyond "opens and keeps a value": the scheduled-not-run day/week
''' words, the sensor name words, the date/time writes queued for the cycle, and the electricity
''' display.
''' </summary>
Public Class Hgm4020tPagesTests
    ''' <summary>
    ''' Shows the main window and picks the HGM4020T model through its menu. DoEvents lets the
    ''' click's handlers finish before any tree node is selected.
    ''' </summary>
    Private Shared Function OpenMain() As Frm_MDI
        Dim Main As New Frm_MDI
        Main.Show()
        Main.HGM4020TMenu.PerformClick()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>
    ''' Selects the node whose Name equals Key at any depth. The (0) throws if there is none.
    ''' DoEvents lets the selection open its page, and the page is then read from
    ''' NorleNix.Common.fr. The cast throws if another page is open. Opening another page is how the
    ''' tests make the current page write its controls back to its block.
    ''' </summary>
    Private Shared Function OpenPage(Of T As Form)(ByVal Main As Frm_MDI, ByVal Key As String) As T
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
        Return CType(NorleNix.Common.fr, T)
    End Function

    ''' <summary>Lets the page's timer tick (at most 3 s) until Done holds.</summary>
    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        ' The wait ends after three seconds even if Done never holds. The caller's assertion then
        ' reports the failure.
        Dim Deadline As Date = Now.AddSeconds(3)
        While Not Done() And Now < Deadline
            Application.DoEvents()
            ' The short sleep gives the page's timer time to fire between message pumps.
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub ScheduledNotRunKeepsTheWeekDayInWeekModeAndTheDayOtherwise()
        Using Main As Frm_MDI = OpenMain()
            With HGM4020T.Define_4020T.BigConfig_2100.ConfigList
                Dim Page = OpenPage(Of HGM4020T.Frm_Stop_4020T)(Main, "Scheduled Not Run")
                ' Mode index 1 is the week mode. Day index 3 is stored unchanged as word 3, and
                ' the mode goes to word 1.
                Page.ComboBox1.SelectedIndex = 1
                Page.ComboBox2.SelectedIndex = 3
                ' Leaving the page is what writes the combos into ConfigList.
                OpenPage(Of Form)(Main, "Maintenance")
                Assert.Equal(1, CInt(.Item(1).IndataValue))
                Assert.Equal(3, CInt(.Item(3).IndataValue))
                Page = OpenPage(Of HGM4020T.Frm_Stop_4020T)(Main, "Scheduled Not Run")
                ' In week mode the day combo holds seven entries, and the stored week day is
                ' selected again on reopening.
                Assert.Equal(7, Page.ComboBox2.Items.Count)
                Assert.Equal(3, Page.ComboBox2.SelectedIndex)
                ' In the other mode the day index is stored one higher, in word 2: index 4 becomes
                ' 5. Word 3 keeps the week day 3.
                Page.ComboBox1.SelectedIndex = 0
                Page.ComboBox2.SelectedIndex = 4
                OpenPage(Of Form)(Main, "Maintenance")
                Assert.Equal(5, CInt(.Item(2).IndataValue))
                Assert.Equal(3, CInt(.Item(3).IndataValue))
            End With
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FlexibleSensorNameIsTwoCharactersAWordLowByteFirst()
        Using Main As Frm_MDI = OpenMain()
            Dim Page = OpenPage(Of HGM4020T.Frm_Sensor1_4020T)(Main, "FlexibleSensor1")
            ' Each word of the name holds two characters, the first in the low byte. "Room"
            ' becomes 'R' + 'o' * 256 in word 73 and 'o' + 'm' * 256 in word 74. Words 82 and 106
            ' hold &H2020, two spaces.
            Page.TextBox1.Text = "Room"
            OpenPage(Of Form)(Main, "FlexibleSensor2")
            With HGM4020T.Define_4020T.BigConfig_1600.ConfigList
                Assert.Equal(AscW("R"c) + AscW("o"c) * 256, CInt(.Item(73).IndataValue))
                Assert.Equal(AscW("o"c) + AscW("m"c) * 256, CInt(.Item(74).IndataValue))
                Assert.Equal(&H2020, CInt(.Item(82).IndataValue))
                Assert.Equal(&H2020, CInt(.Item(106).IndataValue))
            End With
            ' Reading the words back gives exactly "Room", with no padding spaces in the box.
            Page = OpenPage(Of HGM4020T.Frm_Sensor1_4020T)(Main, "FlexibleSensor1")
            Assert.Equal("Room", Page.TextBox1.Text)
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DateTimePageQueuesClockAndTotalsAsTheCycleWritesThem()
        Using Main As Frm_MDI = OpenMain()
            Dim Page = OpenPage(Of HGM4020T.Frm_TimeAdjust_4020T)(Main, "TimeAdjust")
            ' Clearing the pending address means the assertion sees only what the button queues.
            NorleNix.Common.ComCmd.WriteJZData = 0
            Page.DateTimePicker1.Value = New Date(2031, 2, 3)
            Page.DateTimePicker2.Value = New Date(2031, 2, 3, 4, 5, 6)
            ' Button1 queues the clock. It sets WriteJZData to AddrAdjustDateTime and fills
            ' JZDataBuf with seven values: the year's last two digits, month, day, weekday, hour,
            ' minute and second. The weekday is Monday for the chosen day.
            Page.Button1.PerformClick()
            Assert.Equal(CULng(HGM4020T.Mod_Enum_4020T.AddrAdjustDateTime), NorleNix.Common.ComCmd.WriteJZData)
            Assert.Equal(New Long() {31, 2, 3, DayOfWeek.Monday, 4, 5, 6}, HGM4020T.Define_4020T.JZDataBuf)
            ' A write still queued is not replaced.
            Page.NumericUpDown1.Value = 12345
            Page.NumericUpDown2.Value = 6
            ' WriteJZData is still nonzero, so Button3 leaves the seven clock values in the
            ' buffer.
            Page.Button3.PerformClick()
            Assert.Equal(7, HGM4020T.Define_4020T.JZDataBuf.Length)
            NorleNix.Common.ComCmd.WriteJZData = 0
            ' With the queue empty, Button3 queues the totals. 12345 is split as 1 * 10000 + 2345,
            ' then comes the second box's 6, then 0.
            Page.Button3.PerformClick()
            Assert.Equal(CULng(HGM4020T.Mod_Enum_4020T.Monitor.油机运行累计小时高位), NorleNix.Common.ComCmd.WriteJZData)
            Assert.Equal(New Long() {1, 2345, 6, 0}, HGM4020T.Define_4020T.JZDataBuf)
            ' Resetting the queue keeps a pending write out of later tests.
            NorleNix.Common.ComCmd.WriteJZData = 0
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ElectricityDisplayShowsTheMonitorWordsAndBlanksThemWithoutALink()
        Using Main As Frm_MDI = OpenMain()
            NorleNix.Common.ComData_Err = False
            ' RealTimeData is shared, so the words are set before the page opens and reads them.
            HGM4020T.Define_4020T.RealTimeData(0) = 230
            HGM4020T.Define_4020T.RealTimeData(14) = 123
            HGM4020T.Define_4020T.RealTimeData(48) = 1
            HGM4020T.Define_4020T.RealTimeData(49) = 2345
            Dim Page = OpenPage(Of HGM4020T.Frm_Electric_4020T)(Main, "Electricity Display")
            Dim Values = Function() Page.ListView1.Items.Cast(Of ListViewItem).Select(Function(I) I.SubItems(1).Text).ToList()
            ' Opening this page switches monitor reading on.
            Assert.True(NorleNix.Common.ComCmd.ReadMonitorData)
            Assert.Contains("230 V", Values())
            ' Word 14 holds 123, which is shown with one decimal as 12.3 A. Words 48 and 49 hold 1
            ' and 2345, which combine as 1 * 10000 + 2345 = 12345 kWh.
            Assert.Contains("12.3 A", Values())
            Assert.Contains("12345 kWh", Values())
            ' With the link marked as failed, the page's timer blanks every row. WaitFor is needed
            ' because this happens only on a tick.
            NorleNix.Common.ComData_Err = True
            WaitFor(Function() Values()(0) = "- - -")
            Assert.All(Values(), Sub(V) Assert.Equal("- - -", V))
            NorleNix.Common.ComData_Err = False
            ' Zeroing the shared words keeps these readings out of other tests.
            Array.Clear(HGM4020T.Define_4020T.RealTimeData, 0, HGM4020T.Define_4020T.RealTimeData.Length)
            ' Leaving the page switches monitor reading off again.
            OpenPage(Of Form)(Main, "Timer")
            Assert.False(NorleNix.Common.ComCmd.ReadMonitorData)
            Main.Close()
        End Using
    End Sub
End Class
