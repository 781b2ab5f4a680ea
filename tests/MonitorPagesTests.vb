<Collection("Globals")>
Public Class MonitorPagesTests

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub ReadLogFillsTheGridUpToTheFirstUnknownRecord()
        Define.InitValue(1) = "1"
        Dim f As New Frm_ALC404_Event
        f.Show()
        Dim grid = Ctl(Of DataGridView)(f, "DataGridView1")
        ' Two decoded records, then an unknown one: ReadEventlog leaves " " in its kind and the rest Nothing.
        ReDim Define.EventLog(3, 4)
        Dim rows = {({"Start/Stop Event", "Start", "2024-05-17", "08:30:15", Nothing}),
                    ({"Shutdown Alarm Event", "ECU Shutdown", "2024-05-16", "23:59:00", "SPN : 100"})}
        For r = 0 To 1
            For c = 0 To 4
                Define.EventLog(r, c) = rows(r)(c)
            Next
        Next
        Define.EventLog(2, 0) = " "
        f.ReadLog()
        Assert.Equal(2, grid.Rows.Count)
        Assert.Equal("2024-05-17", grid.Rows(0).Cells(2).Value)
        Assert.Equal("SPN : 100", grid.Rows(1).Cells(4).Value)
        ' An empty log is EventLog(0, 0).
        ReDim Define.EventLog(0, 0)
        f.ReadLog()
        Assert.Equal(0, grid.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SetTimeQueuesThePcTimeForTheSevenClockRegisters()
        Define.InitValue(1) = "1"
        Define.ComData_Err = False
        Define.Com_Err = False
        Define.RealTimeData = New UInt16(143) {}
        Define.RealTimeData(119) = 24 : Define.RealTimeData(120) = 5 : Define.RealTimeData(121) = 17
        Define.ComCmd.WriteJZData = 0
        Define.WorkNum = 2
        Dim f As New Frm_Calibrate_DateTime
        f.Show()
        Assert.Equal("2024-05-17", Ctl(Of Label)(f, "Label_value_ContrDate").Text)
        Ctl(Of Button)(f, "Button_SetTime").PerformClick()
        Dim t = Now
        Assert.Equal(New UInt16() {1399, 1400, 1401, 1402, 1403, 1404, 1405}, Define.JZAddrBuf)
        Assert.Equal(New UInt16() {t.Year Mod 100, t.Month, t.Day, t.DayOfWeek, t.Hour}, Define.JZDataBuf.Take(5).ToArray())
        Assert.Equal(1399UI, Define.ComCmd.WriteJZData)
        Assert.Equal(8, Define.WorkNum)
        ' Closed, JZAddrBuf has one element again, as the voltage/current calibration expects.
        f.Close()
        Assert.Single(Define.JZAddrBuf)
        Define.ComCmd.WriteJZData = 0
    End Sub

    ' The program's serial port on a socat pty pair; Mono's SerialPort opens a pty only with stubs/ptyshim.c
    ' preloaded into the test host (it sets DTR/RTS, which a pty refuses).
    <Fact>
    Public Sub WriteSunriseSetDataSendsCityAndDelaysToSunAddr()
        Dim link = "/tmp/alc404-sun-" & Process.GetCurrentProcess().Id
        Dim socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & link & "a pty,raw,echo=0,link=" & link & "b") With {.UseShellExecute = False})
        ' Closes message boxes (Mono's MessageBoxForm): the result, or OpenCom's error without the pty shim.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    For Each m In Application.OpenForms.Cast(Of Form).Where(Function(b) b.GetType().Name = "MessageBoxForm").ToList()
                                        m.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            Dim until = Now.AddSeconds(5)
            While Not (IO.File.Exists(link & "a") And IO.File.Exists(link & "b")) And Now < until
                Threading.Thread.Sleep(50)
            End While
            Define.InitValue(1) = "1"
            Define.InitValue(2) = link & "a"
            Define.Com_Err = False
            Define.ModAddr = 1
            Define.IndataConfig = New UInt16(879) {}
            Define.IndataConfig(407) = 3
            Define.IndataConfig(413) = 20
            Define.IndataConfig(414) = 30
            ' The program's own OpenCom; USB_Com becomes False.
            Assert.True(GetType(Define).Assembly.GetType("ALC404.Common").GetMethod("OpenCom").Invoke(Nothing, Nothing))
            Dim frame(11) As Byte
            Using dev As New IO.Ports.SerialPort(link & "b")
                dev.ReadTimeout = 5000
                dev.Open()
                Dim device = Threading.Tasks.Task.Run(Sub()
                                                          Dim n = 0
                                                          While n < 12
                                                              n += dev.Read(frame, n, 12 - n)
                                                          End While
                                                          ' The 8-byte reply: the first six bytes and their CRC, low byte first.
                                                          Dim reply = frame.Take(8).ToArray()
                                                          NorleNix.Common.CRCH = &HFF : NorleNix.Common.CRCL = &HFF
                                                          For k = 0 To 5
                                                              NorleNix.Common.Calc_CRC(reply(k))
                                                          Next
                                                          reply(6) = NorleNix.Common.CRCL : reply(7) = NorleNix.Common.CRCH
                                                          dev.Write(reply, 0, 8)
                                                      End Sub)
                Call New Frm_Sunriseset().writeSunriseSetData()
                Assert.True(device.Wait(5000))
            End Using
            ' Address, function 7, start 8192, two words: city 3, then sunset 30 (high byte) and sunrise 20 (low byte).
            Assert.Equal(New Byte() {1, 7, &H20, 0, 0, 2, 0, 3, 30, 20}, frame.Take(10).ToArray())
            Assert.False(Define.USB_Com)
            Assert.False(Define.ComData_Err)
        Finally
            closer.Stop()
            Define.COM.Close()
            socat.Kill()
            IO.File.Delete(link & "a") : IO.File.Delete(link & "b")
        End Try
    End Sub
End Class
