Imports FormMain
Imports HFC6100LT.Define_4020T

''' <summary>The HFC6100LT pages built from rows: a sensor page edits its own sensor's words.</summary>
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
End Class
