Imports System.Globalization
Imports System.Threading

Public Class SharedFunTests

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    <Fact>
    Public Sub MonitorValueSignedSentinelsAndDecimals()
        Assert.Equal("++++", SharedFun.GetMonitorValue(&H7FFF))
        Assert.Equal("####", SharedFun.GetMonitorValue(&H7FFE))
        Assert.Equal("LLLL", SharedFun.GetMonitorValue(&H8000))
        Assert.Equal("HHHH", SharedFun.GetMonitorValue(&H8001))
        Assert.Equal("-1.0", SharedFun.GetMonitorValue(65526, 1))
        Assert.Equal("-0.10", SharedFun.GetMonitorValue(65526, 2))
        Assert.Equal("-10", SharedFun.GetMonitorValue(65526))
    End Sub

    <Fact>
    Public Sub MonitorValueUnsignedKeepsHighWords()
        Assert.Equal("++++", SharedFun.GetMonitorValue(&HFFFF, -1, 0))
        Assert.Equal("####", SharedFun.GetMonitorValue(&HFFFE, -1, 0))
        Assert.Equal("32768", SharedFun.GetMonitorValue(&H8000, -1, 0))
        Assert.Equal("6553.3", SharedFun.GetMonitorValue(65533, 1, 0))
        Assert.Equal("1.25", SharedFun.GetMonitorValue(125, 2, 0))
    End Sub

    <Fact>
    Public Sub TemperatureAndPressureConversions()
        Assert.Equal("25°C , 77°F", SharedFun.GetTempValue(25))
        Assert.Equal("-10°C , 14°F", SharedFun.GetTempValue(65526))
        Assert.Equal("++++°C , ++++°F", SharedFun.GetTempValue(&H7FFF))
        Assert.Equal("25 °C", SharedFun.GetTempValue(25, 1))
        Assert.Equal("250kPa , 2.50 Bar , 36.25 Psi", SharedFun.GetPressValue(250))
        Assert.Equal("LLLLkPa , LLLL Bar , LLLL Psi", SharedFun.GetPressValue(&H8000))
        Assert.Equal("250 kPa", SharedFun.GetPressValue(250, 1))
    End Sub

    <Fact>
    Public Sub WordConversions()
        Assert.Equal(CShort(-1), SharedFun.Cint16(65535))
        Assert.Equal(Short.MinValue, SharedFun.Cint16(32768))
        Assert.Equal(CShort(32767), SharedFun.Cint16(32767))
        Assert.Equal(-1, SharedFun.Cint32(UInteger.MaxValue))
        Assert.Equal(Integer.MaxValue, SharedFun.Cint32(CUInt(Integer.MaxValue)))
        Assert.Equal("65538", SharedFun.CU16toInt32(1, 2))
        Assert.Equal("-1", SharedFun.CU16toInt32(&HFFFF, &HFFFF))
        Assert.Equal("++++", SharedFun.CU16toInt32(&H7FFF, &HFFFF))
        Assert.Equal("####", SharedFun.CU16toInt32(&H7FFF, &HFFFE))
    End Sub

    <Fact>
    Public Sub LanguageStringFallBacks()
        Dim saved = Common.Language
        Try
            Dim c = {"中"}, tw = {"中TW"}, e = {"E"}
            Common.Language = Common._Language.简体中文
            Assert.Equal("中", SharedFun.GetLanString(0, c, tw, e))
            Assert.Equal("******", SharedFun.GetLanString(1, c, tw, e))
            Common.Language = Common._Language.繁体中文
            Assert.Equal("中TW", SharedFun.GetLanString(0, c, tw, e))
            Common.Language = Common._Language.英文
            Assert.Equal("E", SharedFun.GetLanString(0, c, tw, e))
            Assert.Equal("******", SharedFun.GetLanString(0, c, tw, Nothing))

            ' Blank user text falls back to the built-in name without the suffix.
            Assert.Equal("E", SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {"  "}, ":"))
            Assert.Equal("user:", SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {"user"}, ":"))
            Common.Language = Common._Language.简体中文
            Assert.Equal("u:", SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {""}, ":"))
            Assert.Equal("******", SharedFun.GetUserConfigLanString(0, 3, c, tw, e, {"u"}, {"t"}, {""}, ":"))
        Finally
            Common.Language = saved
        End Try
    End Sub

    <Fact>
    Public Sub BitByteNUsesLowThreeBits()
        Assert.True(SharedFun.BitByteN(&H2, 1))
        Assert.False(SharedFun.BitByteN(&H2, 0))
        Assert.True(SharedFun.BitByteN(&H2, 9))
        Assert.True(SharedFun.BitByteN(&H80, 7))
    End Sub

    <Fact>
    Public Sub CalcCrcIsModbusCrc16()
        Common.CRCH = &HFF : Common.CRCL = &HFF
        For Each b As Byte In New Byte() {1, 3, 0, 0, 0, 1}
            Common.Calc_CRC(b)
        Next
        Assert.Equal(CByte(&H84), Common.CRCL)
        Assert.Equal(CByte(&HA), Common.CRCH)
    End Sub

End Class
