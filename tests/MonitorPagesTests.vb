''' <summary>
''' Opens three forms directly and checks what they do with the shared Define state: the event grid
''' filled from EventLog, the clock write queued from the PC time, and the sunrise/sunset frame sent
''' over a PtyPair. Ctl looks controls up by name through every nested container.
''' </summary>
<Collection("Globals")>
Public Class MonitorPagesTests

    ''' <summary>
    ''' Find searches nested containers; a missing name throws at (0), and a wrong type throws at
    ''' CType.
    ''' </summary>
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
        ' Year, month and day words 24, 5 and 17 show as 2024-05-17.
        Define.RealTimeData(119) = 24 : Define.RealTimeData(120) = 5 : Define.RealTimeData(121) = 17
        Define.ComCmd.WriteJZData = 0
        Define.WorkNum = 2
        Dim f As New Frm_Calibrate_DateTime
        f.Show()
        Assert.Equal("2024-05-17", Ctl(Of Label)(f, "Label_value_ContrDate").Text)
        Ctl(Of Button)(f, "Button_SetTime").PerformClick()
        ' Minutes and seconds are left out of the comparison because they may change between the
        ' click and Now.
        Dim t = Now
        ' Seven consecutive registers from 1399; WriteJZData holds the first address and WorkNum
        ' becomes 8.
        Assert.Equal(New UInt16() {1399, 1400, 1401, 1402, 1403, 1404, 1405}, Define.JZAddrBuf)
        Assert.Equal(New UInt16() {t.Year Mod 100, t.Month, t.Day, t.DayOfWeek, t.Hour}, Define.JZDataBuf.Take(5).ToArray())
        Assert.Equal(1399UI, Define.ComCmd.WriteJZData)
        Assert.Equal(8, Define.WorkNum)
        ' Closed, JZAddrBuf has one element again, as the voltage/current calibration expects.
        f.Close()
        Assert.Single(Define.JZAddrBuf)
        Define.ComCmd.WriteJZData = 0
    End Sub

    <Fact>
    Public Sub WriteSunriseSetDataSendsCityAndDelaysToSunAddr()
        Using pty As New PtyPair("alc-sun"), answer As New MsgBoxAnswer
            pty.Connect()
            Define.InitValue(1) = "1"
            Define.ModAddr = 1
            Define.IndataConfig = New UInt16(879) {}
            ' City at 407, sunrise at 413 and sunset at 414 of the config map.
            Define.IndataConfig(407) = 3
            Define.IndataConfig(413) = 20
            Define.IndataConfig(414) = 30
            ' The device answers function 7 with the first six bytes and their CRC.
            Dim device = Threading.Tasks.Task.Run(Function()
                                                      ' Twelve bytes: six header bytes, two data words and
                                                      ' two CRC bytes.
                                                      Dim frame = pty.ReadFrame(12)
                                                      pty.Reply(frame.Take(6).ToArray())
                                                      Return frame
                                                  End Function)
            ' Called on a form that is never shown.
            Call New Frm_Sunriseset().writeSunriseSetData()
            ' Address, function 7, start 8192, two words: city 3, then sunset 30 (high byte) and sunrise 20 (low byte).
            Assert.Equal(New Byte() {1, 7, &H20, 0, 0, 2, 0, 3, 30, 20}, device.Result.Take(10).ToArray())
            Assert.Equal({ParaSet.info_Text_E(ParaSet.info_Text.日出日落信息写入完成)}, answer.Texts)
        End Using
    End Sub
End Class
