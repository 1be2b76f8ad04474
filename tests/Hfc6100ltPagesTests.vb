Imports FormMain
Imports HFC6100LT.Define_4020T

''' <summary>The HFC6100LT pages built from rows: each edits its own words.</summary>
Partial Public Class Hfc6100ltTests
    <Fact>
    Public Sub SensorPageEditsTheBlockOfItsSensor()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        Try
            Open(Main, "Sensor3")
            Dim Page As HFC6100LT.Frm_Sensor = Assert.IsType(Of HFC6100LT.Frm_Sensor)(NorleNix.Common.fr)
            ' Sensor 3's block starts at 3 + 36 × 2 = 75, so its sixth row is word 80.
            Dim Row As UserControl.EditConfig_ = Page.FlowLayoutPanel1.Controls(5)
            Assert.Equal(CLng(BigConfig_1000.ConfigList(80).IndataValue), Row.CValue)
            Dim Sensor1 As UShort = BigConfig_1000.ConfigList(8).IndataValue
            Row.CValue = 123
            ' Leaving the page stores its rows.
            Open(Main, "Fan")
            Assert.Equal(123US, BigConfig_1000.ConfigList(80).IndataValue)
            Assert.Equal(Sensor1, BigConfig_1000.ConfigList(8).IndataValue)
        Finally
            Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub CalibrationWriteQueuesOnlyTheEditedWords()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        Try
            Open(Main, "DataAdjust")
            Dim Page As HFC6100LT.Frm_Calibrate_VoltCurrent_4020T = NorleNix.Common.fr
            Dim Row As UserControl.EditConfig_ = Page.FlowLayoutPanel1.Controls(2)
            Row.CValue = JZSJData(2) + 5
            Page.Button1.PerformClick()
            Assert.Equal(CULng(HFC6100LT.Mod_Enum_4020T.Addr_Adjust_9000), NorleNix.Common.ComCmd.WriteJZData)
            Assert.Equal(11, JZDataBuf.Length)
            Assert.Equal(CUShort(JZSJData(2) + 5), JZDataBuf(2))
            Assert.Equal(UShort.MaxValue, JZDataBuf(0))
        Finally
            NorleNix.Common.ComCmd.WriteJZData = 0
            Done(Main, Old)
        End Try
    End Sub
End Class
