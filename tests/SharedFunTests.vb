Imports System.Globalization
Imports System.Threading

Public Class SharedFunTests

    Public Sub New()
        ' Invariant culture keeps "." as the decimal separator in the expected strings.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    <Fact>
    Public Sub MonitorValueSignedSentinelsAndDecimals()
        ' In the signed default, &H7FFF through &H8001 are sentinels; 65526 reads as -10, and a
        ' second argument of 1 or 2 places the point, giving -1.0 and -0.10.
        Assert.Equal("++++", NorleNix.SharedFun.GetMonitorValue(&H7FFF))
        Assert.Equal("####", NorleNix.SharedFun.GetMonitorValue(&H7FFE))
        Assert.Equal("LLLL", NorleNix.SharedFun.GetMonitorValue(&H8000))
        Assert.Equal("HHHH", NorleNix.SharedFun.GetMonitorValue(&H8001))
        Assert.Equal("-1.0", NorleNix.SharedFun.GetMonitorValue(65526, 1))
        Assert.Equal("-0.10", NorleNix.SharedFun.GetMonitorValue(65526, 2))
        Assert.Equal("-10", NorleNix.SharedFun.GetMonitorValue(65526))
    End Sub

    <Fact>
    Public Sub MonitorValueUnsignedKeepsHighWords()
        ' A third argument of 0 reads the word unsigned: the sentinels move to &HFFFF and &HFFFE,
        ' &H8000 is plain 32768, and 65533 with one decimal is 6553.3.
        Assert.Equal("++++", NorleNix.SharedFun.GetMonitorValue(&HFFFF, -1, 0))
        Assert.Equal("####", NorleNix.SharedFun.GetMonitorValue(&HFFFE, -1, 0))
        Assert.Equal("32768", NorleNix.SharedFun.GetMonitorValue(&H8000, -1, 0))
        Assert.Equal("6553.3", NorleNix.SharedFun.GetMonitorValue(65533, 1, 0))
        Assert.Equal("1.25", NorleNix.SharedFun.GetMonitorValue(125, 2, 0))
    End Sub

    <Fact>
    Public Sub TemperatureAndPressureConversions()
        ' Fahrenheit is C × 9 / 5 + 32: -18 °C gives -0.4, shown as 0. A second argument of 1
        ' gives Celsius alone.
        Assert.Equal("25°C , 77°F", NorleNix.SharedFun.GetTempValue(25))
        Assert.Equal("-10°C , 14°F", NorleNix.SharedFun.GetTempValue(65526))
        Assert.Equal("-18°C , 0°F", NorleNix.SharedFun.GetTempValue(65518))
        Assert.Equal("++++°C , ++++°F", NorleNix.SharedFun.GetTempValue(&H7FFF))
        Assert.Equal("25 °C", NorleNix.SharedFun.GetTempValue(25, 1))
        ' 250 kPa is 2.50 bar and 250 × 0.145 = 36.25 psi; a sentinel replaces all three numbers.
        Assert.Equal("250kPa , 2.50 Bar , 36.25 Psi", NorleNix.SharedFun.GetPressValue(250))
        Assert.Equal("LLLLkPa , LLLL Bar , LLLL Psi", NorleNix.SharedFun.GetPressValue(&H8000))
        Assert.Equal("250 kPa", NorleNix.SharedFun.GetPressValue(250, 1))
    End Sub

    <Fact>
    Public Sub WordConversions()
        ' Bits are reinterpreted, not range-checked: 65535 becomes -1 and 32768 becomes
        ' Short.MinValue.
        Assert.Equal(CShort(-1), NorleNix.SharedFun.Cint16(65535))
        Assert.Equal(Short.MinValue, NorleNix.SharedFun.Cint16(32768))
        Assert.Equal(CShort(32767), NorleNix.SharedFun.Cint16(32767))
        Assert.Equal(-1, NorleNix.SharedFun.Cint32(UInteger.MaxValue))
        Assert.Equal(Integer.MaxValue, NorleNix.SharedFun.Cint32(CUInt(Integer.MaxValue)))
        ' The first word is high: 1 × 65536 + 2 = 65538; &H7FFF with &HFFFF or &HFFFE gives the
        ' 32-bit sentinels.
        Assert.Equal("65538", NorleNix.SharedFun.CU16toInt32(1, 2))
        Assert.Equal("-1", NorleNix.SharedFun.CU16toInt32(&HFFFF, &HFFFF))
        Assert.Equal("++++", NorleNix.SharedFun.CU16toInt32(&H7FFF, &HFFFF))
        Assert.Equal("####", NorleNix.SharedFun.CU16toInt32(&H7FFF, &HFFFE))
    End Sub

    <Fact>
    Public Sub LanguageStringFallBacks()
        ' Language is shared, so the Finally puts it back.
        Dim saved = NorleNix.Common.Language
        Try
            ' These are one-element arrays: index 1, or a Nothing array for the current language,
            ' yields "******".
            Dim c = {"中"}, tw = {"中TW"}, e = {"E"}
            NorleNix.Common.Language = NorleNix.Common._Language.简体中文
            Assert.Equal("中", NorleNix.SharedFun.GetLanString(0, c, tw, e))
            Assert.Equal("******", NorleNix.SharedFun.GetLanString(1, c, tw, e))
            NorleNix.Common.Language = NorleNix.Common._Language.繁体中文
            Assert.Equal("中TW", NorleNix.SharedFun.GetLanString(0, c, tw, e))
            NorleNix.Common.Language = NorleNix.Common._Language.英文
            Assert.Equal("E", NorleNix.SharedFun.GetLanString(0, c, tw, e))
            Assert.Equal("******", NorleNix.SharedFun.GetLanString(0, c, tw, Nothing))

            ' Blank user text falls back to the built-in name without the suffix.
            Assert.Equal("E", NorleNix.SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {"  "}, ":"))
            ' Non-blank user text for the current language wins and gets the suffix: "user:" in
            ' English and "u:" in simplified Chinese. 3 as the second argument yields "******".
            Assert.Equal("user:", NorleNix.SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {"user"}, ":"))
            NorleNix.Common.Language = NorleNix.Common._Language.简体中文
            Assert.Equal("u:", NorleNix.SharedFun.GetUserConfigLanString(0, 0, c, tw, e, {"u"}, {"t"}, {""}, ":"))
            Assert.Equal("******", NorleNix.SharedFun.GetUserConfigLanString(0, 3, c, tw, e, {"u"}, {"t"}, {""}, ":"))
        Finally
            NorleNix.Common.Language = saved
        End Try
    End Sub

    <Fact>
    Public Sub BitByteNUsesLowThreeBits()
        ' The bit number uses only its low three bits: 9 And 7 = 1, so bit 1 of &H2 is read.
        Assert.True(NorleNix.SharedFun.BitByteN(&H2, 1))
        Assert.False(NorleNix.SharedFun.BitByteN(&H2, 0))
        Assert.True(NorleNix.SharedFun.BitByteN(&H2, 9))
        Assert.True(NorleNix.SharedFun.BitByteN(&H80, 7))
    End Sub

    <Fact>
    Public Sub CalcCrcIsModbusCrc16()
        ' Seeded with &HFF, the frame 01 03 00 00 00 01 gives CRC &H0A84, and its low byte &H84 is
        ' sent first.
        NorleNix.Common.CRCH = &HFF : NorleNix.Common.CRCL = &HFF
        For Each b As Byte In New Byte() {1, 3, 0, 0, 0, 1}
            NorleNix.Common.Calc_CRC(b)
        Next
        Assert.Equal(CByte(&H84), NorleNix.Common.CRCL)
        Assert.Equal(CByte(&HA), NorleNix.Common.CRCH)
    End Sub

End Class
