''' <summary>
''' The jobs that need the controller, run by the program's own state machine against the device
''' stand-in (stubs/ALC404Device), over the serial line and over the USB_HID stand-in.
''' </summary>
<Collection("Globals")>
Public Class DeviceTests
    Implements IDisposable

    ''' <summary>
    ''' The Far ends go to the device process and the Port ends go to the program: serial.Port for
    ''' the COM line, and usb.Port through ALC404_USB_PORT.
    ''' </summary>
    Private ReadOnly serial As New PtyPair("alc-dev-serial", False)
    Private ReadOnly usb As New PtyPair("alc-dev-usb", False)
    Private ReadOnly device As Process
    ''' <summary>
    ''' Collects the texts of the message boxes shown during the test; assertions and the
    ''' stuck-state failure message read them.
    ''' </summary>
    Private ReadOnly answer As New MsgBoxAnswer

    Public Sub New()
        ' Seeded, as stubs/start.sh seeds it, from the program's factory defaults.
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        ' The paths are quoted so a directory with spaces stays a single argument; output is
        ' redirected so the readiness lines below can be read.
        device = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(dir, "ALC404Device.exe") & """ """ & IO.Path.Combine(dir, "defaults.hgm") & """ " & serial.Far & " " & usb.Far) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Both reads block until the device has printed two lines, so no test talks to it before
        ' then.
        device.StandardOutput.ReadLine()
        device.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("ALC404_USB_PORT", usb.Port)
        TestGlobals.Reset()
    End Sub

    ''' <summary>
    ''' Runs ALC404_Main, as TmrMain does, until the condition holds.
    ''' </summary>
    Private Sub RunUntil(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        Do Until done()
            ' The 20-second deadline turns a hang into a failure that names the current WorkNum
            ' and every message shown.
            Assert.True(Now < until, "state machine stuck at " & Define.WorkNum & ": " & String.Join("|", answer.Texts))
            ALC404_MainF.ALC404_Main()
            ' Lets pending window messages run between steps, as a running UI would between timer
            ' ticks.
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Connects on the given port and polls once.
    ''' </summary>
    Private Sub Connect(ByVal port As String)
        ' "USB" selects the USB link, as RemoteOutputTurnsOn confirms through USB_Com; any other
        ' value is taken as a serial port name.
        Define.InitValue(2) = port
        Define.Com_Err = False
        Define.WorkNum = 0
        RunUntil(Function() Define.WorkNum = 3)
        Define.WorkNum = 2
        ' A single step in state 2 polls the device; word 118 of the real-time data must come back
        ' as 404.
        ALC404_MainF.ALC404_Main()
        Assert.False(Define.ComData_Err)
        Assert.Equal(404US, Define.RealTimeData(118))
    End Sub

    Private Sub ReadConfiguration()
        Define.ComCmd.RConfig = True
        Define.WorkNum = 4
        ' The state machine clears the request flag when the read finishes, and that ends the
        ' loop.
        RunUntil(Function() Not Define.ComCmd.RConfig)
    End Sub

    <Fact>
    Public Sub ReadConfigurationOverTheSerialLine()
        Connect(serial.Port)
        Define.IndataConfig(540) = 0
        ReadConfiguration()
        Assert.Equal({ParaSet.info_Text_E(ParaSet.info_Text.读取配置完成)}, answer.Texts)
        Assert.Equal("Input1", Define.Config_string_define_US(0))
        Assert.Equal(Define.ModConfig, Define.IndataConfig)
    End Sub

    ' Labels seeded from a saved file read back unchanged: the device holds them as the program
    ' encodes them, font-table characters as &HFA-led pairs.
    <Fact>
    Public Sub SeededLabelsReadBackInBothLanguages()
        ' The font table is the line between /* and */ of fonts.h.
        Define.StrWord = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fonts.h"))(1)
        Connect(serial.Port)
        ReadConfiguration()
        Assert.Equal("发动机温度", Define.Config_string_define_CN(5))
        Assert.Equal("Engine Temp.", Define.Config_string_define_US(5))
        Dim read = Define.IndataConfig.Skip(490).Take(10).ToArray()
        ALC404.Common.Set_Str_Name(490, "发动机温度", 2)
        ' Encoding the same label again gives the same ten words (490-499) as the device returned.
        Assert.Equal(Define.IndataConfig.Skip(490).Take(10).ToArray(), read)
    End Sub

    ' Over USB a boot picture chosen before goes out with the write, once.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub WrittenWordReadsBack(ByVal overUsb As Boolean)
        Connect(If(overUsb, "USB", serial.Port))
        ReadConfiguration()
        Assert.Equal(0, Define.ReadWriteFlag)
        ' The picture is queued only for the USB run; the write must clear the flag, as checked
        ' after it finishes.
        NorleNix.Common.ComCmd.WritePicture = overUsb
        Define.IndataConfig(0) = 42
        Define.ComCmd.WConfig = True
        Define.WorkNum = 5
        RunUntil(Function() Not Define.ComCmd.WConfig)
        Assert.Equal(ParaSet.info_Text_E(ParaSet.info_Text.模块配置写入完成), answer.Texts.Last())
        Assert.False(NorleNix.Common.ComCmd.WritePicture)
        ' Word 0 is cleared before the second read, so 42 can only come from the device.
        Define.IndataConfig(0) = 0
        ReadConfiguration()
        Assert.Equal(42US, Define.IndataConfig(0))
    End Sub

    <Fact>
    Public Sub EventLogReadsAndClears()
        Connect(serial.Port)
        Define.ComCmd.ReadEventLog = True
        Define.WorkNum = 6
        RunUntil(Function() Not Define.ComCmd.ReadEventLog)
        Assert.Equal(ParaSet.info_Text_E(ParaSet.info_Text.读历史记录成功), answer.Texts.Last())
        Assert.False(String.IsNullOrEmpty(Define.EventLog(0, 1)))

        Define.ComCmd.ClrEventLog = True
        Define.WorkNum = 7
        RunUntil(Function() Not Define.ComCmd.ClrEventLog)
        Assert.Equal(ParaSet.info_Text_E(ParaSet.info_Text.清除历史记录成功), answer.Texts.Last())
        Define.ComCmd.ReadEventLog = True
        Define.WorkNum = 6
        RunUntil(Function() Not Define.ComCmd.ReadEventLog)
        ' After clearing, the log has a single row with an empty first column.
        Assert.Equal(0, Define.EventLog.GetUpperBound(0))
        Assert.Null(Define.EventLog(0, 0))
    End Sub

    <Fact>
    Public Sub CalibrationWordIsWritten()
        Connect(serial.Port)
        Define.JZDataBuf = {1100US}
        Define.ComCmd.WriteJZData = 6403
        Define.WorkNum = 8
        ' Runs state 8 until the state machine resets WriteJZData to 0; the poll that follows
        ' shows the written value in JZSJData(3).
        RunUntil(Function() Define.ComCmd.WriteJZData = 0)
        Define.WorkNum = 2
        ALC404_MainF.ALC404_Main()
        Assert.Equal(1100US, Define.JZSJData(3))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub RemoteOutputTurnsOn(ByVal overUsb As Boolean)
        Connect(If(overUsb, "USB", serial.Port))
        Assert.Equal(overUsb, Define.USB_Com)
        Define.RemoteContorlFlag = 1
        Define.ComCmd.RemoteControl = 17
        Define.WorkNum = 3
        ' One step in state 3 sends the remote command and clears it; the next poll shows bit 1 of
        ' real-time byte 27 set.
        ALC404_MainF.ALC404_Main()
        Assert.Equal(CByte(0), Define.ComCmd.RemoteControl)
        Define.WorkNum = 2
        ALC404_MainF.ALC404_Main()
        Assert.True(NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(27), 1))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        ' The COM port is closed before the device is killed, and the terminal pairs are released
        ' last.
        If Define.COM.IsOpen Then Define.COM.Close()
        If Not device.HasExited Then device.Kill()
        serial.Dispose()
        usb.Dispose()
    End Sub

End Class
