Imports NorleNix

''' <summary>The value formatting, conversion and language rules the pages rest on.</summary>
Public Class SharedFunTests
    <Fact>
    Public Sub MonitorValuesShowSentinelsAndDecimalPoints()
        ' 32767 shows "++++" and 32766 shows "####", whatever the decimals. Larger words are read
        ' as signed: 65436 is -100, shown as -10.0 with one decimal, and 65535 is -1.
        Assert.Equal("++++", SharedFun.GetMonitorValue(32767, 1))
        Assert.Equal("####", SharedFun.GetMonitorValue(32766))
        Assert.Equal("-10.0", SharedFun.GetMonitorValue(65436, 1))
        Assert.Equal("2.35", SharedFun.GetMonitorValue(235, 2))
        Assert.Equal("-1", SharedFun.GetMonitorValue(65535))
        ' 25 °C converts to 25 * 9 / 5 + 32 = 77 °F.
        Assert.Equal("25°C , 77°F", SharedFun.GetTempValue(25))
        Assert.Equal("####°C , ####°F", SharedFun.GetTempValue(32766))
        ' 65436 is -100 kPa, which is -1.00 Bar and -14.50 Psi.
        Assert.Equal("-100kPa , -1.00 Bar , -14.50 Psi", SharedFun.GetPressValue(65436))
    End Sub

    <Fact>
    Public Sub SignedConversionsRoundTrip()
        Assert.Equal(-1S, SharedFun.Cint16(65535))
        Assert.Equal(65535US, SharedFun.Cuint16(-1))
        Assert.Equal(-2, SharedFun.Cint32(4294967294UI))
        Assert.Equal(4294967294UI, SharedFun.CUint32(-2))
        ' A high word of 32767 and a low word of 65535 give Int32's largest value. It shows as
        ' "++++" unless the third argument is True.
        Assert.Equal("++++", SharedFun.CU16toInt32(32767, 65535))
        Assert.Equal("2147483647", SharedFun.CU16toInt32(32767, 65535, True))
        ' The high word counts 65536, so 1 and 1 give 65537.
        Assert.Equal(65537UI, SharedFun.CU16toU32(1, 1))
        Assert.True(SharedFun.BitByteN(2, 9))
        Assert.False(SharedFun.BitUshortN(&H8000US, 14))
    End Sub

    <Fact>
    Public Sub LanguageStringsFollowLanguageAndFallBack()
        Dim C() As String = {"开"}, TW() As String = {"開"}, E() As String = {"On"}
        ' Language is shared, so the Finally puts it back even if an assertion fails.
        Dim Saved = Common.Language
        Try
            Common.Language = Common._Language.繁体中文
            Assert.Equal("開", SharedFun.GetLanString(0, C, TW, E))
            Common.Language = Common._Language.English
            Assert.Equal("On", SharedFun.GetLanString(0, C, TW, E))
            ' An index outside the array gives "******". So does a missing array for the current
            ' language.
            Assert.Equal("******", SharedFun.GetLanString(1, C, TW, E))
            Assert.Equal("******", SharedFun.GetLanString(0, C, TW, Nothing))
        Finally
            Common.Language = Saved
        End Try
    End Sub
End Class
