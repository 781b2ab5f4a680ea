Imports System.Globalization
Imports System.Threading

''' <summary>
''' The module code of the program: the serial link, the configuration map, labels, times and
''' Init.ini.
''' </summary>
<Collection("Globals")>
Public Class ModuleTests

    ''' <summary>
    ''' Invariant culture keeps formatted decimals such as DisTime's "0.5s" independent of the
    ''' machine locale.
    ''' </summary>
    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        TestGlobals.Reset()
    End Sub

    ''' <summary>
    ''' Formats each request as function:address:value, with bytes 2–3 and 4–5 read big-endian; {0,
    ''' 6, &amp;H11, &amp;H02, 0, 5, …} gives "6:4354:5". For function 3 the last field is the
    ''' count.
    ''' </summary>
    Private Shared Function Registers(ByVal log As List(Of Byte())) As List(Of String)
        Return log.Select(Function(f) f(1) & ":" & (f(2) * 256 + f(3)) & ":" & (f(4) * 256 + f(5))).ToList()
    End Function

    <Fact>
    Public Sub ReadWriteDataChunksAndRetriesOnBadCrc()
        Using pty As New PtyPair("alc-rw")
            pty.Connect()
            ' 144 registers come in a 120 and a 24 register chunk, each reply 2n + 5 bytes long.
            Dim reader As New Thread(
                Sub()
                    ' The first request gets a bad-CRC reply, so ReadWriteData has to ask for the
                    ' 120-register chunk again before the good chunks.
                    pty.ReadFrame(8)
                    pty.Reply(New Byte() {1, 3, 240}.Concat(Enumerable.Repeat(CByte(0), 240)).ToArray(), True)
                    For Each n In {120, 24}
                        Dim req = pty.ReadFrame(8)
                        Dim r As New List(Of Byte) From {1, 3, CByte(2 * n)}
                        For k = 0 To n - 1
                            ' Each register's value is its request's low address byte plus k. The
                            ' second chunk starts at 1280 + 120 = 1400 = &H578, so InData(120)
                            ' becomes &H78.
                            r.Add(0) : r.Add(CByte(req(3) + k))
                        Next
                        pty.Reply(r.ToArray())
                    Next
                End Sub)
            reader.Start()
            Assert.True(ALC404.Common.ReadWriteData(1, 3, 1280, 144))
            reader.Join()
            Assert.Equal(0US, Define.InData(0))
            Assert.Equal(119US, Define.InData(119))
            Assert.Equal(CUShort(&H78), Define.InData(120))
            Assert.False(Define.ComData_Err)

            ' Three bad replies in one call end it with ComData_Err set.
            Dim bad As New Thread(
                Sub()
                    ' Three bad-CRC replies in a row use up the retries of one call.
                    For i = 1 To 3
                        pty.ReadFrame(8)
                        pty.Reply({1, 3, 2, 0, 1}, True)
                    Next
                End Sub)
            bad.Start()
            Assert.False(ALC404.Common.ReadWriteData(1, 3, 1398, 1))
            bad.Join()
            Assert.True(Define.ComData_Err)
        End Using
    End Sub

    <Fact>
    Public Sub ReadModConfigPlacesEachBlockAtItsOffset()
        Using pty As New PtyPair("alc-cfg")
            pty.Connect()
            Dim log As New List(Of Byte())
            pty.Serve(log)
            Define.ComCmd.RConfig = True
            Assert.True(ALC404.Common.ReadModConfig())
            ' Twelve block reads; Serve fills each register with its own address, so each InData
            ' value reveals where its block landed.
            Assert.Equal({"3:4096:18", "3:4352:80", "3:4608:40", "3:4864:19", "3:5120:8", "3:5376:108", "3:5632:30", "3:5888:49", "3:6144:63", "3:12288:25", "3:32768:100", "3:36864:100"}, Registers(log))
            ' Blocks sit back to back in request order: &H1400's 8 words start at 138 + 19 = 157,
            ' so index 160 holds &H1403.
            For Each pair In {({0, &H1000}), ({17, &H1011}), ({18, &H1100}), ({98, &H1200}), ({138, &H1300}), ({160, &H1403}), ({165, &H1500}), ({272, &H156B}), ({273, &H1600}), ({303, &H1700}), ({352, &H1800}), ({414, &H183E}), ({415, &H3000}), ({440, &H8000}), ({540, &H9000}), ({639, &H9063})}
                Assert.Equal(CUShort(pair(1)), Define.InData(pair(0)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WriteConfigMapsIndexesToRegisters()
        Using pty As New PtyPair("alc-wr")
            pty.Connect()
            Dim log As New List(Of Byte())
            pty.Serve(log)
            ' Reset made IndataConfig equal ModConfig, so only these three words differ from the
            ' module copy.
            Define.IndataConfig(20) = 5
            Define.IndataConfig(300) = 7
            Define.IndataConfig(160) = 9
            Define.IFWriteContrPassword = False
            Assert.True(ALC404_MainF.WriteConfig())
            ' Writes go to address 0; the password word is held back and restored.
            Assert.Equal({"6:4354:5", "6:5659:7"}, Registers(log))
            Assert.All(log, Sub(f) Assert.Equal(0, CInt(f(0))))
            ' Without the password flag, word 160 is not sent and is set back to 0.
            Assert.Equal(0US, Define.IndataConfig(160))

            log.Clear()
            Define.IndataConfig(160) = 9
            Define.IFWriteContrPassword = True
            Assert.True(ALC404_MainF.WriteConfig())
            Assert.Contains("6:5123:9", Registers(log))
        End Using
    End Sub

    <Fact>
    Public Sub LabelsRoundTrip()
        ' Two characters go in each word, the first in the low byte: "In" gives &H6E49, and the
        ' rest is space-filled through word 449.
        ALC404.Common.Set_Str_Name(440, "Input1", 2)
        Assert.Equal({&H6E49US, &H7570US, &H3174US, &H2020US}, Define.IndataConfig.Skip(440).Take(4).ToArray())
        Assert.Equal(&H2020US, Define.IndataConfig(449))
        Assert.Equal("Input1", ALC404.Common.Get_Str_Name(440, 2))
        ' Other characters are stored as their place in the font table, lead byte &HFA up.
        Define.StrWord = "输入口"
        ALC404.Common.Set_Str_Name(450, "输入口2", 2)
        ' 输 is first in StrWord, so its word is &HFA with a zero high byte.
        Assert.Equal(&HFAUS, Define.IndataConfig(450))
        Assert.Equal("输入口2", ALC404.Common.Get_Str_Name(450, 2))
        ' 门 is not in StrWord, so Str_sd drops it; the ASCII digit passes through.
        Assert.Equal("口2", ALC404.Common.Str_sd("口门2", False))
    End Sub

    <Fact>
    Public Sub DisTimeLeavesOutZeroParts()
        ' 3725 s is 1 h, 2 min and 5 s. Zero parts vanish, 120 leaves a trailing space, and the
        ' second argument scales 5 by 0.1.
        Assert.Equal("1h 2min 5s", ALC404.Common.DisTime(3725))
        Assert.Equal("1h 5s", ALC404.Common.DisTime(3605))
        Assert.Equal("2min ", ALC404.Common.DisTime(120))
        Assert.Equal("1d 1h 1min 1s", ALC404.Common.DisTime(90061))
        Assert.Equal("0.5s", ALC404.Common.DisTime(5, 0.1D))
    End Sub

    <Fact>
    Public Sub SaveConfigThenReadInitValueGivesTheValuesBack()
        ' Thirteen Init.ini values; the three passwords also sit in OperatePW, whose (1, 0) entry
        ' is read back separately.
        Dim values = {"ALC404", "1", "/dev/ttyUSB9", "19200", "t1", "t2", "eng", "City", "100", "1", "30", "2", "70"}
        For i = 0 To 12
            Define.InitValue(i) = values(i)
        Next
        Define.OperatePW(0, 0) = "t1" : Define.OperatePW(0, 1) = "t2" : Define.OperatePW(1, 0) = "eng"
        ALC404.Common.SaveConfig()
        Try
            For i = 0 To 12
                Define.InitValue(i) = ""
            Next
            Define.OperatePW(1, 0) = ""
            ALC404.Common.ReadInitValue()
            Assert.Equal(values, Define.InitValue.Take(13).ToArray())
            Assert.Equal("eng", Define.OperatePW(1, 0))
        Finally
            ' SaveConfig writes Init.ini beside the program, so the file is deleted even when an
            ' assertion fails.
            IO.File.Delete(Application.StartupPath + "\Init.ini")
        End Try
    End Sub

    <Fact>
    Public Sub RestoreInitPasswordRestoresWord160()
        Define.InitConfig(160) = 0
        Define.IndataConfig(160) = 1234
        Define.IFWriteContrPassword = True
        ' RestoreInitPassword copies InitConfig(160) back and clears the flag.
        ALC404_MainF.RestoreInitPassword()
        Assert.Equal(0US, Define.IndataConfig(160))
        Assert.False(Define.IFWriteContrPassword)
    End Sub

End Class
