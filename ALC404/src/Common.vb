''' <summary>
''' Shared helpers for talking to a controller over a USB HID link or a serial port using
''' Modbus-style request frames with a CRC-16, plus the conversions and lookups that turn replies
''' into display text. OpenCom picks the link from InitValue(2). ReadWriteData, ReadWriteData_SUN
''' and ReadWritePic then build frames, checksum them through Calc_CRC and ShiftR in the shared
''' CRCH/CRCL bytes, and wait on Tmr_Rxd for a reply. Read replies land in the shared InData array,
''' which ReadModConfig fills block by block. ReadInitValue and SaveConfig share one slot order in
''' Init.ini, and ReadWords must fill StrWord before the name helpers index into it.
''' </summary>
Module Common
  ''' <summary>
  ''' Shared receive timeout: each transfer clears Tmr_Rxd_Flag, sets Interval and enables it, and
  ''' Tmr_Rxd_Tick raises the flag to end the polling loop. A Tick event means a Windows Forms
  ''' timer, so it only fires while the wait loops pump messages with Application.DoEvents.
  ''' </summary>
  Public WithEvents Tmr_Rxd As New Timer

  ''' <summary>
  ''' Returns True when the chosen link is ready. InitValue(2) is either "USB" or a serial port
  ''' name. On USB the serial port is closed and only the USB_Com flags are set. On serial the port
  ''' is reopened only if its name changed or it was closed.
  ''' </summary>
  Public Function OpenCom() As Boolean
    On Error GoTo ErrFlag
    If InitValue(2) = "USB" Then
      If COM.IsOpen Then
        COM.Close()
      End If
      NorleNix.Common.USB_Com = True
      USB_Com = True
    Else
      NorleNix.Common.USB_Com = False
      USB_Com = False

      If COM.IsOpen Then
        ' Already open on the configured port: the error flags are cleared and success is returned
        ' without reopening.
        If COM.PortName <> InitValue(2) Then
          COM.Close()
        Else
          Com_Err = False
          NorleNix.Common.Com_Err = False

          Return True
        End If
      Else
        ' A closed port that failed last time under this same name is not retried, so the call
        ' returns False with no new message box until the name changes or Com_Err is cleared.
        If Com_Err = True And COM.PortName = InitValue(2) Then
          Return False
        End If
      End If

      COM.PortName = InitValue(2)
      COM.Open()
    End If

    ' The local flag and the other Common module's copy are kept in step on every path.
    Com_Err = False
    NorleNix.Common.Com_Err = False

    Return True

' Any failure shows the error and sets Com_Err in both the module and NorleNix.Common.
ErrFlag:
    MsgBox(Err.Description, MsgBoxStyle.Exclamation)
    Com_Err = True
    NorleNix.Common.Com_Err = True

    Return False
  End Function
  ''' <summary>
  ''' Reinterprets a 16-bit unsigned register as two's-complement signed: 65535 gives -1, 32768
  ''' gives -32768, and 100 stays 100.
  ''' </summary>
  Public Function Cint16(ByVal Data As UInt16) As Int16
    If Data < 32768 Then
      Return CInt(Data)
    Else
      Return CInt(Data) - 65536
    End If
  End Function

  ''' <summary>
  ''' Inverse of Cint16: -1 gives 65535 and -32768 gives 32768, while non-negative values pass
  ''' through.
  ''' </summary>
  Public Function Cuint16(ByVal Data As Int16) As UInt16
    If Data < 0 Then
      Return CUInt(65536 + Data)
    Else
      Return CInt(Data)
    End If
  End Function
  ''' <summary>
  ''' Reads the whole configuration image into InData in fixed blocks with function 3. Only the
  ''' first block decides the result: if it fails, nothing else is read and False is returned, while
  ''' a failure in a later block only leaves ComData_Err set by that call. The progress bar moves
  ''' only while ComCmd.WConfig is False.
  ''' </summary>
  Public Function ReadModConfig() As Boolean
    Dim OK As Boolean = False
    If OpenCom() = False Then
      Return OK
    End If
    If ControlType = ContrType.ALC404 Then
      ' Block sizes here must match the DataOffset table in ReadWriteData. Each offset is the sum
      ' of the earlier counts: 18 for the second block, 18+80=98 for the third, and so on up to
      ' 760+120=880 entries, which is InData(0 To 879).
      If ReadWriteData(ModAddr, 3, &H1000, 18) = True Then
        If ComCmd.WConfig = False Then
          FrmMain.ToolStripProgressBar1.Value = 10
        End If
        If ReadWriteData(ModAddr, 3, &H1100, 80) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 20
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1200, 40) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 30
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1300, 19) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 40
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1400, 8) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 50
          End If
        End If
        ' Hex counts continue the same running total: &H6C is 108, so the next block starts at
        ' offset 165+108=273.
        If ReadWriteData(ModAddr, 3, &H1500, &H6C) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 60
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1600, &H1E) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 70
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1700, &H31) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 80
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H1800, &H3F) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 90
          End If
        End If

        If ReadWriteData(ModAddr, 3, &H3000, &H19) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 90
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H8000, &H64) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 95
          End If
        End If
        If ReadWriteData(ModAddr, 3, &H9000, &H64) = True Then
          If ComCmd.WConfig = False Then
            FrmMain.ToolStripProgressBar1.Value = 95
          End If
        End If

        ' The two extra blocks are read last because they occupy offsets 640 and 760, the tail of
        ' InData.
        ReadSPN()

        OK = True
      End If

    End If

    Return OK
  End Function
  ''' <summary>
  ''' Reads two 120-register blocks (&amp;H78) to offsets 640 and 760, but only when
  ''' RealTimeData(&amp;H81) is at least 30. Otherwise those InData slots keep what they held, since
  ''' the array is resized with Preserve.
  ''' </summary>
  Public Sub ReadSPN()
    If RealTimeData(&H81) >= 30 Then
      If ReadWriteData(ModAddr, 3, &H8800, &H78) = True Then
        If ComCmd.WConfig = False Then
          FrmMain.ToolStripProgressBar1.Value = 100
        End If
      End If
      If ReadWriteData(ModAddr, 3, &H9800, &H78) = True Then
        If ComCmd.WConfig = False Then
          FrmMain.ToolStripProgressBar1.Value = 100
        End If
      End If
    End If

  End Sub
  Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
    '功能码：0x01(01)-读输出线圈.0x02(02)-读输入线圈.0x03(03)-读保持寄存器.0x04(04)-读输入寄存器
    '0x05(05)-写单个输出寄存器.0x06(06)-写单个保持寄存器.0x0F(15)-写多线圈.0x10(16)-写多个保持寄存器
    '始地址定义：“点”用从 0 开始编址。“寄存器”用从 1 开始编址
    '02,04,08,10,17,23功能是以"点"为单位读写线圈，其他都是以"寄存器"为单位读写。02读输入线圈功能码是相对开关量输入,05，15写线圈功能码是相对开关量输出.
    '数量：线圈和输入状态的读取数量最大为 2000 ，输入和保持寄存器的读取是 125 。
    Dim Data() As Byte
    Dim DataOffset As UInt16 = 0
    Dim TempDataLeng, I, K As UInt16
    Dim L As UInt16 = 0
    Dim OK As Boolean = False
    ' Three attempts in all: failures leave Tryni at 2, then 1, then 0, and only the third failure
    ' jumps to Err_Flag.
    Dim Tryni As Byte = 3
    ' Leni is the index of the first payload byte in the reply, and DataDef is the number of
    ' payload bytes.
    Dim Leni As Byte = 3
    Dim DataDef As UInt16 = 0

    ' Any exception, including a serial timeout, jumps to Err_Flag with OK still False, so the
    ' call reports failure and clears Com_Hold.
    On Error GoTo Err_Flag
    Com_Hold = True

    Do
      ' Over USB the address byte is replaced by a rolling sequence number in YzCode that runs
      ' from 1 to 255 and wraps back to 1, and a chunk carries at most &H5D (93) registers. Serial
      ' frames keep the caller's Addr and allow &H78 (120).
      If USB_Com Then
        I = &H5D
        If YzCode = 255 Then
          YzCode = 0
        End If
        YzCode += 1
        Addr = YzCode

      Else

        I = &H78
      End If


      ' Only function 3 is split: a 150-register serial read becomes 120 and then 30, but function
      ' 4 or 1 is sent with the full count.
      If DataLeng > I And FunNum = &H3 Then
        TempDataLeng = I
      Else
        TempDataLeng = DataLeng
      End If

' A retry jumps here, after the sequence number step, so the resent frame carries the same address
' byte.
Retry:

      OK = False

      ' A Com_Err set by OpenCom stops the call before anything is sent.
      If Com_Err Then
        Exit Do
      End If

      ' ByteNum is the expected reply length. When the caller passes 0, it is derived from the
      ' function code as address, function, byte count, payload and two CRC bytes.
      If ByteNum = 0 Then
        '功能码：0x01(01)-读输出线圈.0x02(02)-读输入线圈.0x03(03)-读保持寄存器.0x04(04)-读输入寄存器
        '0x05(05)-写单个输出寄存器.0x06(06)-写单个保持寄存器.0x0F(15)-写多线圈.0x10(16)-写多个保持寄存器.0x2B写系列号
        If FunNum = &H1 Then
          ' Coil reads pack 8 points per byte: 8 points give a 6-byte reply, 16 give 7, and 20
          ' give 20\8 + 1 + 5 = 8.
          If TempDataLeng <= 8 Then
            ByteNum = 6
          ElseIf TempDataLeng > 8 And TempDataLeng <= 16 Then
            ByteNum = 7
          Else
            ByteNum = CUShort(TempDataLeng \ 8 + IIf(TempDataLeng Mod 8 <> 0, 1, 0) + 5)
          End If
          DataDef = ByteNum - 5
          Leni = 3
        ElseIf FunNum = &H3 Or FunNum = &H4 Then
          ' Register reads return two bytes per register: 18 registers give 18*2+5 = 41 bytes,
          ' with 36 payload bytes starting at index 3.
          ByteNum = TempDataLeng * 2 + 5
          DataDef = ByteNum - 5
          Leni = 3
        ElseIf FunNum = &H5 Then '写单个输出继电器
          ' Single writes are echoed as an 8-byte frame, and the two value bytes at index 4 and 5
          ' are taken as payload.
          ByteNum = 8
          DataDef = ByteNum - 6
          Leni = 4
        ElseIf FunNum = &H6 Then '写单个输出寄存器
          ByteNum = 8
          DataDef = ByteNum - 6
          Leni = 4
        End If
      Else
        ' A caller-supplied length for function &HC has one header byte fewer before the payload,
        ' so the payload starts at index 2 and four framing bytes are excluded.
        If FunNum = &HC Then '写多字节
          DataDef = ByteNum - 4
          Leni = 2
        Else
          DataDef = ByteNum - 5
          Leni = 3
        End If
      End If

      ' Request frame: address, function, then start address and count as big-endian 16-bit
      ' values, then the CRC low byte before the high byte.
      ReDim Data(0 To 7)
      Data(0) = Addr
      Data(1) = FunNum
      Data(2) = (StartAddr + L) >> 8
      Data(3) = (StartAddr + L) And &HFF
      Data(4) = TempDataLeng >> 8
      Data(5) = TempDataLeng And &HFF
      ' CRCH and CRCL are module-wide accumulators, so they must be reset to &HFF before every
      ' frame or the previous checksum would carry over.
      CRCH = &HFF
      CRCL = &HFF
      Calc_CRC(Data(0), 8)
      Calc_CRC(Data(1), 8)
      Calc_CRC(Data(2), 8)
      Calc_CRC(Data(3), 8)
      Calc_CRC(Data(4), 8)
      Calc_CRC(Data(5), 8)
      Data(6) = CRCL
      Data(7) = CRCH


      '从串口发送数据

      If USB_Com Then
        ' A zero return from WriteReport counts as a failed send; one resend follows after 5 ms
        ' before giving up.
        If USB_HID.WriteReport(Data) = 0 Then
          System.Threading.Thread.Sleep(5)  '防止堵塞串口
          If USB_HID.WriteReport(Data) = 0 Then
            GoTo Err_Flag
          End If
        End If
      Else
        ' Both buffers are cleared before writing, so the BytesToRead check below sees only this
        ' reply.
        COM.WriteTimeout = &H2
        COM.ReadTimeout = 1
        COM.DiscardOutBuffer()
        COM.DiscardInBuffer()      '清空接收缓冲区
        COM.Write(Data, 0, 8)
      End If


      If ByteNum = 0 Then
        Return OK
      Else
        ReDim Data(0 To ByteNum - 1)
      End If
      ' The reply wait lasts up to 1000 ms and polls with DoEvents so the timer can tick.
      Tmr_Rxd_Flag = False
      Tmr_Rxd.Interval = 1000
      Tmr_Rxd.Enabled = True
      If USB_Com Then
        Do Until Tmr_Rxd_Flag
          If USB_HID.ReadReport(Data) Then
            Exit Do
          End If
          Application.DoEvents()
        Loop
        Tmr_Rxd.Enabled = False
      Else
        Do Until Tmr_Rxd_Flag
          ' The serial loop leaves early only when exactly ByteNum bytes are pending. Otherwise it
          ' waits out the timeout and still calls Read: with nothing received Read throws into
          ' Err_Flag, and a short reply is judged by the CRC check.
          If COM.BytesToRead = ByteNum Then
            Exit Do
          End If
          Application.DoEvents()
        Loop
        Tmr_Rxd.Enabled = False
        COM.Read(Data, 0, ByteNum)
        COM.DiscardInBuffer()  '清空接收缓冲区
      End If

      CRCH = &HFF
      CRCL = &HFF
      ' The CRC is recomputed over all but the last two bytes and compared with the received low
      ' and high bytes.
      For K = 0 To ByteNum - 3
        Calc_CRC(Data(K), 8)
        Application.DoEvents()
      Next

      DataOffset = 0

      If Data(ByteNum - 2) = CRCL And Data(ByteNum - 1) = CRCH Then
        ' During a configuration read, the start address chooses where the block lands in the
        ' 880-entry InData. Any other read starts at InData(0) in an array cut to 40 entries.
        If ComCmd.RConfig Or ComCmd.RModeConfig Then
          ReDim Preserve InData(0 To 879)
          ' Each offset is the running sum of the block lengths requested by ReadModConfig and
          ' ReadSPN, so changing one block size means shifting every later offset. An unlisted
          ' address lands at 0.
          Select Case StartAddr
            Case &H1000
              DataOffset = 0
            Case &H1100
              DataOffset = 18
            Case &H1200
              DataOffset = 98
            Case &H1300
              DataOffset = 138
            Case &H1400
              DataOffset = 157
            Case &H1500
              DataOffset = 165
            Case &H1600
              DataOffset = 273
            Case &H1700
              DataOffset = 303
            Case &H1800
              DataOffset = 352
            Case &H3000
              DataOffset = 415
            Case &H8000
              DataOffset = 440
            Case &H9000
              DataOffset = 540
            Case &H8800
              DataOffset = 640
            Case &H9800
              DataOffset = 760

            Case Else
              DataOffset = 0
          End Select
        Else
          ReDim Preserve InData(0 To 39)
          DataOffset = 0
        End If

        ' Coil bytes go to RealTimeByteData as received, and function &HC bytes go one per InData
        ' slot. Everything else is paired big-endian into one value per register: bytes &H01,&H2C
        ' become 300.
        If FunNum = &H1 Then
          For K = 0 To DataDef - 1
            RealTimeByteData(K) = Data(Leni + K)
          Next
        ElseIf FunNum = &HC Then
          For K = 0 To DataDef - 1
            InData(DataOffset + K + L) = Data(Leni + K)
          Next
        Else
          For K = 0 To DataDef - 1 Step 2
            InData(DataOffset + K \ 2 + L) = Data(Leni + K)
            InData(DataOffset + K \ 2 + L) = (InData(DataOffset + K \ 2 + L) << 8) + Data(Leni + K + 1)
          Next
        End If
        OK = True
      End If


      If OK = False Then
        Tryni -= 1   'CRC错误重试三次
        If Tryni > 0 Then
          GoTo Retry
        End If


        GoTo Err_Flag
      End If

      ' Only multi-register transfers continue. L moves on by one chunk and ByteNum is reset so
      ' the next reply length is recomputed.
      If DataLeng > I And FunNum <> &H1 And FunNum <> &H5 And FunNum <> &H6 Then
        L += I
        DataLeng -= I
        ByteNum = 0
      Else
        Exit Do
      End If

    Loop

' Reached after success, after the third failed attempt, on an exception, or when Com_Err is set.
' ComData_Err in both modules mirrors OK.
Err_Flag:
    If OK = False Then
      ComData_Err = True
      NorleNix.Common.ComData_Err = True
    Else
      ComData_Err = False
      NorleNix.Common.ComData_Err = False
    End If

    Com_Hold = False

    Return OK
  End Function
  ''' <summary>
  ''' Writes the values in Data as big-endian 16-bit registers with function 7 and checks only the
  ''' CRC of the reply. Over USB each frame holds at most &amp;H1C (28) values and uses the rolling
  ''' YzCode as address; over serial a frame holds up to &amp;H78 (120). DataLeng defaults to
  ''' Data.Length, and only function 7 is split across frames, with L indexing both the register
  ''' address and Data.
  ''' </summary>
  Public Function ReadWriteData_SUN(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal Data() As UInt16, Optional ByVal DataLeng As UInt16 = 0, Optional ByVal ByteNum As UInt16 = 0) As Boolean
    '功能码：0x01(01)-读输出线圈.0x02(02)-读输入线圈.0x03(03)-读保持寄存器.0x04(04)-读输入寄存器
    '0x05(05)-写单个输出寄存器.0x06(06)-写单个保持寄存器.0x0F(15)-写多线圈.0x10(16)-写多个保持寄存器
    '始地址定义：“点”用从 0 开始编址。“寄存器”用从 1 开始编址
    '02,04,08,10,17,23功能是以"点"为单位读写线圈，其他都是以"寄存器"为单位读写。02读输入线圈功能码是相对开关量输入,05，15写线圈功能码是相对开关量输出.
    '数量：线圈和输入状态的读取数量最大为 2000 ，输入和保持寄存器的读取是 125 。
    Dim Buff() As Byte
    Dim DataOffset As UInt16 = 0
    Dim TempDataLeng, I, K As UInt16
    Dim L As UInt16 = 0
    Dim OK As Boolean = False
    Dim Tryni As Byte = 3
    Dim Leni As Byte = 3
    Dim DataDef As UInt16 = 0

    On Error GoTo Err_Flag
    Com_Hold = True

    Do
      If USB_Com Then
        I = &H1C
        If YzCode = 255 Then
          YzCode = 0
        End If
        YzCode += 1
        Addr = YzCode
      Else

        I = &H78
      End If
      If DataLeng = 0 Then
        DataLeng = Data.Length
      End If

      If DataLeng > I And FunNum = &H7 Then
        TempDataLeng = I
      Else
        TempDataLeng = DataLeng
      End If

Retry:
      OK = False
      If Com_Err Then
        Exit Do
      End If


      If ByteNum = 0 Then
        '功能码：0x01(01)-读输出线圈.0x02(02)-读输入线圈.0x03(03)-读保持寄存器.0x04(04)-读输入寄存器
        '0x05(05)-写单个输出寄存器.0x06(06)-写单个保持寄存器.0x0F(15)-写多线圈.0x10(16)-写多个保持寄存器.0x2B写系列号
        If FunNum = &H7 Then
          ' Function 7 expects an 8-byte acknowledgement.
          ByteNum = 8
          DataDef = ByteNum - 6
          Leni = 3
        End If
      Else
        DataDef = ByteNum - 5
        Leni = 3
      End If
      ' Frame length is 8 bytes plus 2 per value: three values give bytes 0 to 13, with the CRC at
      ' 12 and 13.
      ReDim Buff(0 To 7 + TempDataLeng * 2)
      Buff(0) = Addr
      Buff(1) = FunNum
      Buff(2) = (StartAddr + L) >> 8
      Buff(3) = (StartAddr + L) And &HFF
      Buff(4) = TempDataLeng >> 8
      Buff(5) = TempDataLeng And &HFF

      For K = 0 To TempDataLeng - 1
        Buff(6 + K * 2) = Data(K + L) >> 8
        Buff(7 + K * 2) = Data(K + L) And &HFF
      Next

      CRCH = &HFF
      CRCL = &HFF
      ' The CRC covers the header and the values, bytes 0 to 5 + 2*TempDataLeng.
      For K = 0 To 5 + TempDataLeng * 2
        Calc_CRC(Buff(K), 8)
      Next
      Buff(6 + TempDataLeng * 2) = CRCL

      Buff(7 + TempDataLeng * 2) = CRCH


      If USB_Com Then
        If USB_HID.WriteReport(Buff) = 0 Then
          GoTo Err_Flag
        End If
      Else
        COM.WriteTimeout = 2
        COM.ReadTimeout = 1
        COM.DiscardOutBuffer()
        COM.DiscardInBuffer()      '清空接收缓冲区
        COM.Write(Buff, 0, 8 + TempDataLeng * 2)
      End If

      If ByteNum = 0 Then
        Return OK
      Else
        ReDim Buff(0 To ByteNum - 1)
      End If


      Tmr_Rxd_Flag = False
      Tmr_Rxd.Interval = 2300   '写从机需要较长时间
      Tmr_Rxd.Enabled = True
      If USB_Com Then
        Do Until Tmr_Rxd_Flag
          If USB_HID.ReadReport(Buff) Then
            Exit Do
          End If
          Application.DoEvents()
        Loop
        Tmr_Rxd.Enabled = False
      Else
        Do Until Tmr_Rxd_Flag
          If COM.BytesToRead = ByteNum Then
            Exit Do
          End If
          Application.DoEvents()
        Loop
        Tmr_Rxd.Enabled = False
        COM.Read(Buff, 0, ByteNum)
        COM.DiscardInBuffer()  '清空接收缓冲区
      End If
      CRCH = &HFF
      CRCL = &HFF
      For K = 0 To ByteNum - 3
        Calc_CRC(Buff(K), 8)
        Application.DoEvents()
      Next

      DataOffset = 0

      If Buff(ByteNum - 2) = CRCL And Buff(ByteNum - 1) = CRCH Then
        OK = True
      End If

      If OK = False Then
        Tryni -= 1   'CRC错误重试三次
        If Tryni > 0 Then
          GoTo Retry
        End If

        GoTo Err_Flag
      End If

      If DataLeng > I And FunNum = &H7 Then
        L += I
        DataLeng -= I
        ByteNum = 0
      Else
        Exit Do
      End If

    Loop

Err_Flag:
    If OK = False Then

      ComData_Err = True
      NorleNix.Common.ComData_Err = True
    Else
      ComData_Err = False
      NorleNix.Common.ComData_Err = False
    End If

    Com_Hold = False

    Return OK
  End Function
  ''' <summary>
  ''' Raises the flag that the polling loops test and disables the timer, so each armed wait times
  ''' out at most once.
  ''' </summary>
  Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Tick
    Tmr_Rxd_Flag = True
    Tmr_Rxd.Enabled = False
  End Sub
  ''' <summary>
  ''' Folds one byte into the running CRC held in CRCL/CRCH. The byte is XORed into the low byte;
  ''' then, for each of len_crc bits, the 16-bit value is shifted right and XORed with &amp;HA001 if
  ''' the bit shifted out was 1. This is the reflected Modbus CRC-16: callers start from &amp;HFFFF
  ''' and send CRCL first.
  ''' </summary>
  Public Sub Calc_CRC(ByVal Va As Byte, Optional ByVal len_crc As Byte = 8)
    CRCL = CRCL Xor Va
    For E As Integer = 0 To len_crc - 1  ' CRC校验高，低交换
      If (CRCL And 1) = 1 Then
        ShiftR(CRCH, CRCL)
        CRCH = CRCH Xor &HA0
        CRCL = CRCL Xor &H1
      Else

        ShiftR(CRCH, CRCL)
      End If
    Next
  End Sub

  ''' <summary>
  ''' Transfers picture data over USB in frames of at most 52 bytes, using the rolling YzCode as
  ''' address. Function 9 sends an 8-byte request. Function &amp;HA sends a start address, a
  ''' one-byte count and that many data bytes parsed from ByteNum, a hex string with two characters
  ''' per byte. The reply is expected to match the request length and is accepted on a good CRC,
  ''' with three attempts per frame.
  ''' </summary>
  Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt64, ByVal DataLeng As Integer, Optional ByVal ByteNum As String = "0") As Boolean
    '功能码：0x01(01)-读输出线圈.0x02(02)-读输入线圈.0x03(03)-读保持寄存器.0x04(04)-读输入寄存器
    '0x05(05)-写单个输出寄存器.0x06(06)-写单个保持寄存器.0x0F(15)-写多线圈.0x10(16)-写多个保持寄存器
    '始地址定义：“点”用从 0 开始编址。“寄存器”用从 1 开始编址
    '02,04,08,10,17,23功能是以"点"为单位读写线圈，其他都是以"寄存器"为单位读写。02读输入线圈功能码是相对开关量输入,05，15写线圈功能码是相对开关量输出.
    '数量：线圈和输入状态的读取数量最大为 2000 ，输入和保持寄存器的读取是 125 。

    Dim Data(0) As Byte
    Dim DataDef As UInt16 = 0
    Dim TempDataLeng, I, J, K, L As UInt16
    Dim OK As Boolean = False
    Dim Tryni As Byte = 3
    Dim Leni As Byte = 3
    Dim DataLengSum As Integer
    J = 0
    L = 0       'L计算每帧下传的起始地址
    DataLengSum = DataLeng

    On Error GoTo Err_Flag
    Com_Hold = True

    Do
      ' While a picture is being written, the progress bar steps by 4 and wraps back to 2 once it
      ' reaches 97.
      If NorleNix.Common.ComCmd.WritePicture Then
        If FrmMain.ToolStripProgressBar1.Value < 97 Then
          FrmMain.ToolStripProgressBar1.Value = FrmMain.ToolStripProgressBar1.Value + 4
        Else
          FrmMain.ToolStripProgressBar1.Value = 2
        End If
      End If
      If YzCode = 255 Then
        YzCode = 0
      End If
      YzCode += 1
      Addr = YzCode
      I = 52             '对于USB一次下传最大长度设为52字节
      If DataLeng > I Then
        TempDataLeng = I
      Else
        TempDataLeng = DataLeng
      End If

Retry:
      OK = False

      If Com_Err Then
        Exit Do
      End If
      If FunNum = &H9 Then  '获取图片信息同时清空缓存
        ReDim Data(0 To 7)
        Data(0) = Addr
        Data(1) = FunNum
        Data(2) = (StartAddr + L) >> 8
        Data(3) = (StartAddr + L) And &HFF
        Data(4) = TempDataLeng >> 8
        Data(5) = TempDataLeng And &HFF
        CRCH = &HFF
        CRCL = &HFF
        For K = 0 To 5  ' CRC校验高，低交换
          Calc_CRC(Data(K), 8)
        Next
        Data(6) = CRCL
        Data(7) = CRCH


      ElseIf FunNum = &HA Then '写文件初始地址和长度
        ' Frame bytes: 0 address, 1 function, 2-3 start address, 4 count, 5 onward data, and the
        ' last two are the CRC. Ten data bytes give 17 bytes in all.
        ReDim Data(0 To 6 + TempDataLeng)
        Data(0) = Addr
        Data(1) = FunNum
        Data(2) = (StartAddr + L) >> 8
        Data(3) = (StartAddr + L) And &HFF
        Data(4) = TempDataLeng And &HFF
        If TempDataLeng = 0 Then
          Data(5) = CByte("&h" & ByteNum.Substring(2 * L, 2))

        ElseIf TempDataLeng >= 1 Then
          For K = 0 To TempDataLeng - 1
            ' L counts the bytes already sent, so each frame reads hex characters from position
            ' 2*L: the second frame of a 60-byte upload starts at character 104.
            Data(5 + K) = CByte("&h" & ByteNum.Substring(2 * K + L * 2, 2))
          Next
        End If
        CRCH = &HFF
        CRCL = &HFF

        ' The CRC covers bytes 0 to 4 + TempDataLeng, everything before the two CRC bytes.
        For K = 0 To 6 + TempDataLeng - 2
          Calc_CRC(Data(K), 8)

        Next
        Data(5 + TempDataLeng) = CRCL
        Data(6 + TempDataLeng) = CRCH

      End If
      If USB_Com Then
        If USB_HID.WriteReport(Data) = 0 Then
          GoTo Err_Flag
        End If
      End If

      ' The reply is taken to be as long as the request, and the CRC check below works from
      ' Data.Length.
      If FunNum = &H9 Then
        ReDim Data(0 To 7)
      ElseIf FunNum = &HA Then
        ReDim Data(0 To 6 + TempDataLeng)
      End If

      Tmr_Rxd_Flag = False
      Tmr_Rxd.Interval = 1000
      Tmr_Rxd.Enabled = True
      Do Until Tmr_Rxd_Flag
        If USB_HID.ReadReport(Data) Then
          Exit Do
        End If

        If Tmr_Rxd_Flag Then
          Exit Do
        End If
        Application.DoEvents()
      Loop
      Tmr_Rxd.Enabled = False



      CRCH = &HFF
      CRCL = &HFF
      For K = 0 To Data.Length - 3
        Calc_CRC(Data(K), 8)
        Application.DoEvents()
      Next

      If Data(Data.Length - 2) = CRCL And Data(Data.Length - 1) = CRCH Then
        OK = True
      End If

      If OK = False Then
        Tryni -= 1   'CRC错误重试三次
        If Tryni > 0 Then
          GoTo Retry
        End If

        GoTo Err_Flag
      End If

      ' L advances by 52 bytes per frame until the rest of DataLeng fits in one frame.
      If DataLeng > I Then
        L += I
        DataLeng -= I
      Else
        Exit Do
      End If

    Loop


Err_Flag:
    If OK = False Then
      ComData_Err = True
      NorleNix.Common.ComData_Err = True
    Else
      ComData_Err = False
      NorleNix.Common.ComData_Err = False
    End If

    Com_Hold = False

    Return OK
  End Function
  ''' <summary>
  ''' Shifts the 16-bit value VH:VL right by one bit and carries VH's low bit into VL's top bit:
  ''' VH=&amp;H01, VL=&amp;H02 becomes VH=&amp;H00, VL=&amp;H81.
  ''' </summary>
  Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
    VL = VL \ 2
    If (VH And 1) = 1 Then
      VL = VL Or &H80
    End If
    VH = VH \ 2
  End Sub
  ''' <summary>
  ''' Returns the Chinese text for language 0 and the English text for any other InitValue(1).
  ''' </summary>
  Public Function Info(ByVal inftxt As ParaSet.info_Text) As String
    If InitValue(1) = 0 Then
      Return ParaSet.info_Text_C(inftxt)
    Else
      Return ParaSet.info_Text_E(inftxt)
    End If
  End Function
  ''' <summary>
  ''' Overwrites the 4-bit field starting at bit c of a with b and keeps the bits above and below.
  ''' For a=&amp;H1234, b=5, c=4: (&amp;H123 And &amp;HFFF0)+5 = &amp;H125, shifted to &amp;H1250,
  ''' plus a Mod 16 = 4, gives &amp;H1254. A b above 15 carries into the bits above the field.
  ''' </summary>
  Public Function ValueSet(ByVal a As UInt16, ByVal b As UInt16, ByVal c As UInt16) As UInt16
    Dim InValue As UInt16 = &HF
    InValue = Not InValue
    Return CUShort((CUShort(((a >> (c And &HF)) And InValue) + b) << (c And &HF)) + a Mod 2 ^ c)  '将第C位位置，不改变其他位的值
  End Function
  ''' <summary>
  ''' Sets or clears bit b (taken mod 16) of a: a=0, b=3, checked gives 8, and a=&amp;HF, b=0,
  ''' unchecked gives &amp;HE.
  ''' </summary>
  Public Function BitSet(ByVal Checked As Boolean, ByVal a As UInt16, ByVal b As UInt16) As UInt16
    Return IIf(Checked, a Or CUShort(1 << (b And &HF)), a And Not CUShort(1 << (b And &HF)))
  End Function
  ''' <summary>
  ''' Shows a closed or open switch image according to bit bit1 of Bit.
  ''' </summary>
  Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.Image = My.Resources.开关_合
    Else
      Pbox.Image = My.Resources.开关_断
    End If
  End Sub
  ''' <summary>
  ''' Works like the other LED helpers but takes the flag from the BitData word table by point
  ''' number through BitState.
  ''' </summary>
  Public Sub LedDisplay(ByRef Pbox As PictureBox, ByVal Bit As UInt16)
    If BitState(Bit) Then
      Pbox.Image = My.Resources.Red_Light
    Else
      Pbox.Image = My.Resources.Red_Ulight
    End If
  End Sub

  ''' <summary>
  ''' Looks up point D in word D\16 of BitData with the two bytes of each word swapped: points 0-7
  ''' of a word are bits 8-15, and points 8-15 are bits 0-7. D=19 reads word 1 shifted right by
  ''' 3+8=11.
  ''' </summary>
  Public Function BitState(ByVal D As UInt16) As Boolean
    If (D Mod 16) < 8 Then
      Return IIf((CUShort(BitData(D \ 16) >> ((D Mod 16 + 8) And &HF)) And 1) = 1, True, False)
    Else
      Return IIf((CUShort(BitData(D \ 16) >> ((D Mod 16 - 8) And &HF)) And 1) = 1, True, False)
    End If
  End Function
  ''' <summary>
  ''' Color 1 is green, 2 is yellow and any other value is red; bit bit1 of Bit chooses the lit or
  ''' unlit image.
  ''' </summary>
  Public Sub LedDisplayN_3c(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16, ByVal Color As UInt16)
    If BitDataN(Bit, bit1) Then
      If Color = 1 Then
        Pbox.Image = My.Resources.Green_Light
      ElseIf Color = 2 Then
        Pbox.Image = My.Resources.Yellow_Light
      Else
        Pbox.Image = My.Resources.Red_Light
      End If
    Else
      If Color = 1 Then
        Pbox.Image = My.Resources.Green_Ulight
      ElseIf Color = 2 Then
        Pbox.Image = My.Resources.Yellow_Ulight
      Else
        Pbox.Image = My.Resources.Red_Ulight
      End If
    End If
  End Sub
  Public Sub LedDisplayN_Red(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.Image = My.Resources.Red_Light
    Else
      Pbox.Image = My.Resources.Red_Ulight
    End If
  End Sub
  Public Sub LedDisplayN_Yellow(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.Image = My.Resources.Yellow_Light
    Else
      Pbox.Image = My.Resources.Yellow_Ulight
    End If
  End Sub
  Public Sub LedDisplayN_Green(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.Image = My.Resources.Green_Light
    Else
      Pbox.Image = My.Resources.Green_Ulight
    End If
  End Sub
  Public Sub LedDisplayN_Green_L(ByRef Pbox As Button, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.BackgroundImage = My.Resources.LED_Light_G
    Else
      Pbox.BackgroundImage = My.Resources.LED_Ulight_G
    End If
  End Sub
  Public Sub LedDisplayN_Green_L(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
    If BitDataN(Bit, bit1) Then
      Pbox.Image = My.Resources.LED_Light_G
    Else
      Pbox.Image = My.Resources.LED_Ulight_G
    End If
  End Sub
  ''' <summary>
  ''' True when bit d1 (mod 16) of D is set: D=&amp;H0004 with d1=2 gives True.
  ''' </summary>
  Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
    Return IIf((CUShort(D >> (d1 And &HF)) And 1) = 1, True, False)
  End Function

  ''' <summary>
  ''' Builds the text for an event-log entry. Type 0 maps codes 0-12 to start and stop reasons in
  ''' the UI language, and gives an empty string for any other code or for a language other than 0
  ''' or 1. Types 1 and 2 add &amp;H20 and &amp;H60 to the code before GetActionName, types 5 and 6
  ''' pass it unchanged, and any other type gives a single space.
  ''' </summary>
  Public Function EventLogName(num As Byte, Num1 As Byte) As String
    Dim EvLinfo As String = ""
    Select Case num
      Case 0
        If InitValue(1) = 0 Then

          Select Case Num1
            Case 0
              EvLinfo = "手动开机"
            Case 1
              EvLinfo = "远程开机"
            Case 2
              EvLinfo = "定时开机"
            Case 3
              EvLinfo = "日落开机"
            Case 4
              EvLinfo = "短信开机"
            Case 5
              EvLinfo = "起动电池欠压开机"
            Case 6
              EvLinfo = "手动关机"
            Case 7
              EvLinfo = "远程关机"
            Case 8
              EvLinfo = "定时关机"
            Case 9
              EvLinfo = "日出关机"
            Case 10
              EvLinfo = "短信关机"
            Case 11
              EvLinfo = "模式混乱关机"
            Case 12
              EvLinfo = "起动电池充电完成关机"

          End Select
        ElseIf InitValue(1) = 1 Then
          Select Case Num1
            Case 0
              EvLinfo = "Manual Start"
            Case 1
              EvLinfo = "Remote Start"
            Case 2
              EvLinfo = "Timer Start"
            Case 3
              EvLinfo = "Sunset Start"
            Case 4
              EvLinfo = "SMS Start"
            Case 5
              EvLinfo = "Low Bat. Volt. Start"
            Case 6
              EvLinfo = "Manual Stop"
            Case 7
              EvLinfo = "Remote Stop"
            Case 8
              EvLinfo = "Timer Stop"
            Case 9
              EvLinfo = "Sunrise Stop"
            Case 10
              EvLinfo = "SMS Stop"
            Case 11
              EvLinfo = "Mode Fault Stop"
            Case 12
              EvLinfo = "Charge Completed Stop"
          End Select
        End If
        Return EvLinfo
      Case 1
        Return GetActionName(&H20 + Num1)
      Case 2
        Return GetActionName(&H60 + Num1)
      Case 5
        Return GetActionName(Num1)
      Case 6
        Return GetActionName(Num1)
      Case Else
        Return " "
    End Select
  End Function

  Public Sub ReadWords()
    Dim wordNum As Short
    Dim endflag As Boolean '记录注释结束标记
    Dim tempWord As String
    Dim filePath As String
    Dim CurrentLine As Short = 0
    Dim MulitFlag As Boolean = False
    Dim NoAvailableStr(12) As String
    tempWord = ""
    Try

      filePath = Application.StartupPath + "\fonts.h"

      wordNum = FreeFile()
      FileOpen(wordNum, filePath, OpenMode.Input)

      StrWord = ""
      Do While Not EOF(wordNum)
        My.Application.DoEvents()
        Input(wordNum, tempWord)
        '三种坑：1，/*和*/不在同一行。2，/*和*/在同一行。3，代码中有部分文字在注释中
        If endflag = False Then
          If (InStr(tempWord, "/*") > 0) Then
            MulitFlag = True
          ElseIf (MulitFlag = True) Then
            If (InStr(tempWord, "*/") > 0) Then
              MulitFlag = False
              endflag = True
              Exit Do
            Else
              StrWord = StrWord + Trim(tempWord)
            End If
          End If
        Else
          '出现注释结束标记后不再检查
        End If

      Loop
      FileClose(wordNum)
    Catch ex As Exception
      ' On any open or read error the font-table message is shown, and StrWord keeps whatever it
      ' held when the error occurred.
      MsgBox(Info(ParaSet.info_Text.字库不正确_请与厂家联系), MsgBoxStyle.Critical)
      FileClose(wordNum)
      Exit Sub
    End Try
  End Sub
  ''' <summary>
  ''' Picks the output name table by language (0 Chinese, 2 the TW table, otherwise English) and
  ''' drops the first four characters of the entry.
  ''' </summary>
  Public Function OutItemStr(ByVal data As UInt16) As String
    If InitValue(1) = 0 Then
      Return MonitoringControl.Output_C(data).Substring(4)
    ElseIf InitValue(1) = 2 Then
      Return MonitoringControl.Output_TW(data).Substring(4)
    Else
      Return MonitoringControl.Output_E(data).Substring(4)
    End If
  End Function
  ''' <summary>
  ''' Uses the same language choice as OutItemStr but drops three characters. An index outside the
  ''' table, or any other exception, falls back to entry 0.
  ''' </summary>
  Public Function DInItemStr(ByVal data As UInt16) As String
    Try
      If InitValue(1) = 0 Then
        Return MonitoringControl.Input_C(data).Substring(3)
      ElseIf InitValue(1) = 2 Then
        Return MonitoringControl.Input_TW(data).Substring(3)
      Else
        Return MonitoringControl.Input_E(data).Substring(3)
      End If
    Catch ex As Exception
      If InitValue(1) = 0 Then
        Return MonitoringControl.Input_C(0).Substring(3)
      ElseIf InitValue(1) = 2 Then
        Return MonitoringControl.Input_TW(0).Substring(3)
      Else
        Return MonitoringControl.Input_E(0).Substring(3)
      End If
    End Try

  End Function
  ''' <summary>
  ''' Formats Sec*multiple as days, hours, minutes and seconds, leaving out zero minutes or seconds
  ''' below one day: 45 gives "45s", 90 gives "1min 30s", 3725 gives "1h 2min 5s", 7200 gives "2h "
  ''' and 90061 gives "1d 1h 1min 1s". A fractional multiple keeps its fraction only in the seconds:
  ''' 5 with 0.1 gives "0.5s".
  ''' </summary>
  Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
    Dim tempSec As Decimal = Sec * multiple
    If tempSec < 60 Then
      Return tempSec & "s"
    ElseIf tempSec < 3600 Then
      If tempSec Mod 60S = 0 Then
        Return (Int(tempSec) \ 60S) & "min "
      Else
        Return (Int(tempSec) \ 60S) & "min " & tempSec Mod 60S & "s"
      End If
    ElseIf tempSec < 86400 Then
      If Int(tempSec Mod 3600S) \ 60S = 0 Then
        If tempSec Mod 3600S Mod 60S = 0 Then
          Return (Int(tempSec) \ 3600S) & "h "
        Else
          Return (Int(tempSec) \ 3600S) & "h " & tempSec Mod 3600S Mod 60S & "s"
        End If
      Else
        If tempSec Mod 3600S Mod 60S = 0 Then
          Return (Int(tempSec) \ 3600S) & "h " & (Int(tempSec Mod 3600S) \ 60S) & "min "
        Else
          Return (Int(tempSec) \ 3600S) & "h " & (Int(tempSec Mod 3600S) \ 60S) & "min " & tempSec Mod 3600S Mod 60S & "s"
        End If
      End If
    Else
      Return (Int(tempSec) \ 86400) & "d " & (Int(tempSec Mod 86400) \ 3600S) & "h " & (Int(tempSec Mod 86400 Mod 3600S) \ 60S) & "min " & tempSec Mod 86400 Mod 3600S Mod 60S & "s"
    End If
  End Function
  ''' <summary>
  ''' Applies the language to the given form, to Frm_Out_Delay_User and to each MDI child of the
  ''' form; any failure is passed on to the caller.
  ''' </summary>
  Public Sub changeLanguage(ByVal languageName As String, ByVal frm As Form)
    Try
      LanguageHelper.SetLanguage(languageName, frm)
      LanguageHelper.SetLanguage(languageName, Frm_Out_Delay_User)
      For Each childFrm As Form In frm.MdiChildren
        LanguageHelper.SetLanguage(languageName, childFrm)
      Next
    Catch ex As Exception
      Throw ex
    End Try
  End Sub
  ''' <summary>
  ''' Fills InitValue from Init.ini, one slot per field in file order. The text after the first "="
  ''' is kept and the key is ignored, so the order written by SaveConfig gives each slot its
  ''' meaning: 0 module, 1 language, 2 port, 3 baud rate, 4-6 the three passwords, 7 city, 8-12
  ''' location and time zone. A missing or unreadable file falls back to fixed defaults.
  ''' </summary>
  Public Sub ReadInitValue()
    Dim i As Byte
    Dim inifile As Integer
    Dim a As String = ""
    Dim InitPath As String
    InitPath = System.Windows.Forms.Application.StartupPath + "\Init.ini"
    If Not System.IO.File.Exists(InitPath) Then
      InitValue(0) = "ALC404"
      InitValue(2) = "USB"
      InitValue(3) = "9600"
      ' A UI culture name starting with "zh" selects language 0, and any other selects 1.
      If Mid(System.Threading.Thread.CurrentThread.CurrentUICulture.CompareInfo.Name, 1, 2) = "zh" Then
        InitValue(1) = 0
        InitValue(7) = "城市名"
      Else
        InitValue(1) = 1
        InitValue(7) = "Name"
      End If
      InitValue(8) = 116
      InitValue(9) = 23
      InitValue(10) = 39
      InitValue(11) = 54
      InitValue(12) = 80
    Else
      Try
        inifile = FreeFile()
        FileOpen(inifile, InitPath, OpenMode.Input)
        Do While Not EOF(inifile)
          Input(inifile, a)
          ' IndexOf returns -1 when a field has no "=", so that field is kept whole.
          a = a.Substring(a.IndexOf("=") + 1)
          InitValue(i) = a
          i += 1
        Loop

        FileClose(inifile)

        OperatePW(0, 0) = InitValue(4)
        OperatePW(0, 1) = InitValue(5)
        OperatePW(1, 0) = InitValue(6)

        ' Only 0 and 1 survive reading; any other language value, including 2, becomes 1.
        If InitValue(1) <> 0 And InitValue(1) <> 1 Then
          InitValue(1) = 1
        End If
      Catch ex As Exception
        ' This path sets the defaults and returns early, so the password fix-ups below are
        ' skipped.
        FileClose(inifile)
        InitValue(0) = "ALC404"
        InitValue(2) = "USB"
        InitValue(3) = "9600"
        If Mid(System.Threading.Thread.CurrentThread.CurrentUICulture.CompareInfo.Name, 1, 2) = "zh" Then
          InitValue(1) = 0
          InitValue(7) = "城市名"
        Else
          InitValue(1) = 1
          InitValue(7) = "Name"
        End If

        InitValue(8) = 116
        InitValue(9) = 23
        InitValue(10) = 39
        InitValue(11) = 54
        InitValue(12) = 80
        Exit Sub
      End Try
    End If

    ' A missing file leaves OperatePW unassigned here, so unset passwords become empty strings
    ' rather than Nothing.
    If OperatePW(0, 0) Is Nothing Then
      OperatePW(0, 0) = ""
    End If
    If OperatePW(0, 1) Is Nothing Then
      OperatePW(0, 1) = ""
    End If
    If OperatePW(1, 0) Is Nothing Then
      OperatePW(1, 0) = ""
    End If
  End Sub
  ''' <summary>
  ''' Rewrites Init.ini as key=value lines in the slot order ReadInitValue expects, first copying
  ''' the three passwords from OperatePW into slots 4-6. Key names follow the language, but only
  ''' their order matters when the file is read back. For a language other than 0 or 1, InitStr
  ''' keeps the keys it already had.
  ''' </summary>
  Public Sub SaveConfig()
    Dim i As Byte
    Dim inifile As Integer
    Dim a As String = ""
    Dim InitPath As String

    InitPath = System.Windows.Forms.Application.StartupPath + "\Init.ini"
    inifile = FreeFile()
    FileOpen(inifile, InitPath, OpenMode.Output)

    InitValue(4) = OperatePW(0, 0)
    InitValue(5) = OperatePW(0, 1)
    InitValue(6) = OperatePW(1, 0)

    If InitValue(1) = 0 Then
      InitStr(0) = "模块"
      InitStr(1) = "语言"
      InitStr(2) = "端口"
      InitStr(3) = "波特率"
      InitStr(4) = "技术员1"
      InitStr(5) = "技术员2"
      InitStr(6) = "工程师"
      InitStr(7) = "城市名称"
      InitStr(8) = "城市经度"
      InitStr(9) = "城市经度分"
      InitStr(10) = "城市纬度"
      InitStr(11) = "城市纬度分"
      InitStr(12) = "城市时区"
    ElseIf InitValue(1) = 1 Then
      InitStr(0) = "Module"
      InitStr(1) = "Languange"
      InitStr(2) = "COM"
      InitStr(3) = "Baud Rate"
      InitStr(4) = "Technician1"
      InitStr(5) = "Technician2"
      InitStr(6) = "Engineer"
      InitStr(7) = "City"
      InitStr(8) = "Longitude"
      InitStr(9) = "Longitude_0"
      InitStr(10) = "Latitude"
      InitStr(11) = "Latitude_0"
      InitStr(12) = "Timezone"
    End If

    For i = 0 To UBound(InitStr)
      Print(inifile, InitStr(i) + "=" + InitValue(i) + vbCrLf)
    Next

    FileClose(inifile)
  End Sub
  ''' <summary>
  ''' Decodes a name stored as Str_Len+1 words (ten by default) from the table chosen by
  ''' Config_flag. Each word holds two bytes, low byte first. A byte below &amp;HFA is a character
  ''' code; a byte of &amp;HFA or more is the lead of a glyph index (lead-&amp;HFA)*256 + next byte
  ''' into StrWord. A glyph may straddle two words, and tempAdd carries its lead byte over.
  ''' </summary>
  Public Function Get_Str_Name(ByVal str_Num As Integer, Optional ByVal Config_flag As Byte = 0, Optional ByVal Str_Len As Byte = &H9) As String
    '========================================================
    'Config_flag:0=Config,1=ModConfig,9=InData,其他=IndataConfig
    '功能:获取模块名称
    Dim tempIn As Byte = 0  '字符组里的字符下标
    Dim ConfAdd As UInt16 = 0
    Dim tempAdd As UInt16 = 0
    Dim tempConfig As UInt16 = 0
    Get_Str_Name = ""

    For tempIn = 0 To Str_Len

      Select Case Config_flag
        Case 0
          tempConfig = InitConfig(str_Num + tempIn)
        Case 1
          tempConfig = ModConfig(str_Num + tempIn)
        Case 9
          tempConfig = InData(str_Num + tempIn)
        Case Else
          tempConfig = IndataConfig(str_Num + tempIn)
      End Select


      ' Swaps the word so the first stored byte sits in the high half: a stored &H4241 becomes
      ' &H4142 and reads as "A" then "B".
      ConfAdd = ((tempConfig And &HFF) * 256 + (tempConfig >> 8))
      '一个配置空间放两个字节
      If tempAdd = 0 Then
        ' The whole word is one glyph: a stored &H05FA becomes &HFA05, giving index 0*256+5 and so
        ' character 6 of StrWord, since Mid is 1-based.
        If ConfAdd >= &HFA00 Then '直接有字库编码
          tempConfig = (((ConfAdd >> 8) - &HFA) * 256 + (ConfAdd And &HFF))
          Get_Str_Name = Get_Str_Name + Mid(StrWord, tempConfig + 1, 1)
        Else
          Get_Str_Name = Get_Str_Name + Chr(ConfAdd >> 8)
          If (ConfAdd And &HFF) >= &HFA Then   '是字库编码
            tempAdd = ConfAdd And &HFF
          Else
            Get_Str_Name = Get_Str_Name + Chr(ConfAdd And &HFF)
            tempAdd = 0
          End If
        End If
      Else
        ' Completes a glyph whose lead byte ended the previous word, using the first byte of this
        ' word.
        tempConfig = ((tempAdd - &HFA) * 256 + (ConfAdd >> 8))
        Get_Str_Name = Get_Str_Name + Mid(StrWord, tempConfig + 1, 1)
        If (ConfAdd And &HFF) >= &HFA Then   '是字库编码
          tempAdd = ConfAdd And &HFF
        Else
          Get_Str_Name = Get_Str_Name + Chr(ConfAdd And &HFF)
          tempAdd = 0
        End If
      End If

    Next

    Get_Str_Name = Trim(Get_Str_Name)

  End Function
  ''' <summary>
  ''' Encodes str into ten words of the table chosen by Indata_fig, the inverse of Get_Str_Name. An
  ''' ASCII character takes one byte. Any other character takes a lead byte &amp;HFA +
  ''' (p-1)&gt;&gt;8 and a trail byte (p-1) And &amp;HFF, where p is its 1-based position in
  ''' StrWord; a character missing from StrWord becomes two spaces. Bytes are packed two per word,
  ''' first byte low, and unused words are filled with spaces, so "AB" gives &amp;H4241 followed by
  ''' nine &amp;H2020 words.
  ''' </summary>
  Public Sub Set_Str_Name(ByVal str_Num As Integer, ByVal str As String, Optional ByVal Indata_fig As Byte = 0)
    Dim str_temp As String = ""
    Dim i As UInt16
    Dim J As UInt16
    '========================================================
    'Indata_fig:0=Config,1=ModConfig,其他=IndataConfig
    '功能:保存模块名称

    Dim tempdata_H As UInt16 = &H1FF
    Dim tempdata_L As UInt16 = &H1FF
    Dim tempdata_t As UInt16 = &H1FF
    J = 0
    If Len(str) > 0 Then

      str = Trim(str)

      For i = 1 To Len(str)

        str_temp = Mid(str, i, 1)
        If AscW(str_temp) >= 128 Or AscW(str_temp) < 0 Then
          tempdata_H = InStr(StrWord, str_temp, CompareMethod.Text)   '字库文件
          If tempdata_H = 0 Then
            tempdata_H = &H20
            tempdata_L = &H20
          Else
            tempdata_H = tempdata_H - 1
            tempdata_L = tempdata_H And &HFF
            tempdata_H = (tempdata_H >> 8) + &HFA
          End If
        Else
          tempdata_H = Asc(str_temp)
          tempdata_L = &H1FF
        End If

        If tempdata_t = &H1FF Then
          tempdata_t = tempdata_H
          tempdata_H = tempdata_L
          tempdata_L = &H1FF
        End If

        If tempdata_H <> &H1FF Then
          ' In the tenth word a glyph lead would have no room left for its trail byte, so a space
          ' is stored instead.
          If J = 9 Then
            If tempdata_H >= &HFA Then tempdata_H = &H20 '结尾必需是空格
          End If
          Select Case Indata_fig
            Case 0
              InitConfig(str_Num + J) = (tempdata_H << 8) + tempdata_t
            Case 1
              ModConfig(str_Num + J) = (tempdata_H << 8) + tempdata_t
            Case Else
              IndataConfig(str_Num + J) = (tempdata_H << 8) + tempdata_t
          End Select

          ' Characters beyond what fits in ten words are dropped.
          If J >= 9 Then '定义的长度到达则退出
            Exit Sub
          Else
            tempdata_t = tempdata_L
            tempdata_H = &H1FF
            tempdata_L = &H1FF
            J = J + 1
          End If
        End If

      Next i

      ' Padding starts at word J: the first padding word keeps any pending low byte with a space
      ' above it, and later words are &H2020.
      If tempdata_t = &H1FF Then tempdata_t = &H20
      tempdata_H = &H20
      tempdata_L = &H20
      For i = J To 9
        Select Case Indata_fig
          Case 0
            InitConfig(str_Num + i) = (tempdata_H << 8) + tempdata_t
          Case 1
            ModConfig(str_Num + i) = (tempdata_H << 8) + tempdata_t
          Case Else
            IndataConfig(str_Num + i) = (tempdata_H << 8) + tempdata_t
        End Select
        tempdata_t = &H20
      Next i

    Else
      ' An empty string sets all ten words to spaces.
      For i = 0 To 9
        Select Case Indata_fig
          Case 0
            InitConfig(str_Num + i) = &H2020
          Case 1
            ModConfig(str_Num + i) = &H2020
          Case Else
            IndataConfig(str_Num + i) = &H2020
        End Select
      Next i

    End If

  End Sub
  ''' <summary>
  ''' Returns Name_Costom with each non-ASCII character that has no glyph in StrWord removed. When
  ''' Display_Bool is True, the removed characters are listed in a message.
  ''' </summary>
  Public Function Str_sd(ByVal Name_Costom As String, Optional ByVal Display_Bool As Boolean = True) As String
    Dim i As Integer
    Dim tempstr As String = ""
    Dim str_error As String = ""
    Str_sd = ""
    For i = 1 To Len(Name_Costom)
      tempstr = Mid(Name_Costom, i, 1)
      If tempstr = "" Then
      ElseIf AscW(tempstr) < 0 Or AscW(tempstr) > 128 Then
        If InStr(StrWord, tempstr, CompareMethod.Text) = 0 Then
          str_error = str_error + tempstr
        Else
          Str_sd = Str_sd + tempstr
        End If
      Else

        Str_sd = Str_sd + tempstr
      End If
    Next
    If Len(str_error) > 0 And Display_Bool Then
      MsgBox(" <" & str_error & ">" & Info(ParaSet.info_Text.字符不存在_请选用其它字符), MsgBoxStyle.Information)
    End If


  End Function
  ''' <summary>
  ''' Keeps only digits and a leading "+", dropping other characters and any "+" after the first
  ''' position without a message: "+86 12-3" gives "+86123".
  ''' </summary>
  Public Function Str_Tel(ByVal Name_Costom As String, Optional ByVal Display_Bool As Boolean = True) As String
    Dim Allowchar As String = "0123456789+"
    Dim i As Integer
    Dim tempstr As String = ""
    Dim str_error As String = ""
    Str_Tel = ""
    For i = 1 To Len(Name_Costom)
      tempstr = Mid(Name_Costom, i, 1)
      If tempstr = "" Then
      ElseIf InStr(Allowchar, tempstr, CompareMethod.Text) = 0 Then
        str_error = str_error + tempstr
      ElseIf i > 1 And tempstr = "+" Then

      Else

        Str_Tel = Str_Tel + tempstr
      End If
    Next

  End Function
  ''' <summary>
  ''' Formats a raw sensor reading by sensor type. Types 1-7 show the two codes &amp;H7FFF and
  ''' &amp;H7FFE as marker text, type 8 uses &amp;HFFFF and &amp;HFFFE instead, and unknown types
  ''' give an empty string.
  ''' </summary>
  Public Function Get_Sensor_DisData(ByVal Config_Sensor_Num As UInt16, ByVal Data_Num As UInt16) As String
    Select Case Config_Sensor_Num
      Case 1
        If Data_Num = &H7FFF Then
          Return "++++°C,++++°F"
        ElseIf Data_Num = &H7FFE Then
          Return "####°C,####°F"
        Else
          ' Type 1 is signed °C, with °F = 32 + 1.8*°C rounded to a whole number: &HFFF6 is -10
          ' and shows "-10°C,14°F".
          Return Cint16(Data_Num) & "°C," & Format(32 + Cint16(Data_Num) * 1.8, "0;-0;0") & "°F" '求与显示
        End If
      Case 2
        If Data_Num = &H7FFF Then
          Return "++++kPa,++++Bar,++++Psi"
        ElseIf Data_Num = &H7FFE Then
          Return "####kPa,####Bar,####Psi"
        Else
          ' Type 2 is kPa, also shown as Bar (/100) and Psi (*0.145): 200 shows
          ' "200kPa,2.00Bar,29.00Psi".
          Return Data_Num & "kPa," & Format(Data_Num / 100, "0.00") & "Bar," & Format(Data_Num * 0.145, "0.00") & "Psi"  '求与显示
        End If
      Case 3
        If Data_Num = &H7FFF Then
          Return "++++%"
        ElseIf Data_Num = &H7FFE Then
          Return "####%"
        Else
          Return Data_Num & "%"
        End If
      ' Types 5, 6 and 7 show the raw value, tenths and hundredths: a raw 1234 shows as 1234,
      ' 123.4 and 12.34.
      Case 5
        If Data_Num = &H7FFF Then
          Return "+ + +"
        ElseIf Data_Num = &H7FFE Then
          Return "x x x"
        Else
          Return Data_Num

        End If
      Case 6
        If Data_Num = &H7FFF Then
          Return "+ + +"
        ElseIf Data_Num = &H7FFE Then
          Return "x x x"
        Else
          Return Format(Data_Num / 10, "#0.0")

        End If
      Case 7
        If Data_Num = &H7FFF Then
          Return "+ + +"
        ElseIf Data_Num = &H7FFE Then
          Return "x x x"
        Else
          Return Format(Data_Num / 100, "#0.00")

        End If
      Case 8
        If Data_Num = &HFFFF Then
          Return "+ + +"
        ElseIf Data_Num = &HFFFE Then
          Return "x x x"
        Else
          Return Format(Data_Num / 10, "#0.0")
        End If
      Case Else
        Return ""
    End Select

  End Function
  ''' <summary>
  ''' Formats a signed value with units by type: 0 and 1 as °C with °F, 2 as kPa with Psi and Bar, 3
  ''' as a percentage. Any other type falls back to the temperature form.
  ''' </summary>
  Public Function Unit_Signed(ByVal i As Integer, ByVal Val As Integer) As String
    Select Case i
      Case 0, 1
        Return Val & "°C(" & Format(32 + Val * 1.8, "0;-0;0") & "°F)"
      Case 2
        Return Val & "kPa(" & Format(Val * 0.145, "0.00") & "Psi," & Format(Val / 100, "0.00") & "Bar)"
      Case 3
        Return Val & "%"
    End Select
    Return Val & "°C(" & Format(32 + Val * 1.8, "0;-0;0") & "°F)"
  End Function

  ''' <summary>
  ''' Uses the custom text from Config_string_define_dis only when the input's config word is 1, the
  ''' text is not empty and Dis_str is True. Otherwise it returns the language-table entry for the
  ''' config word minus its first three characters.
  ''' </summary>
  Public Function Get_Input_String(ByVal Config_I0_Num As UInt16, ByVal Data_Num As UInt16, Optional ByVal Dis_str As Boolean = True) As String
    Dim str As String
    str = Config_string_define_dis(Data_Num)
    If ModConfig(Config_I0_Num) = 1 And Len(str) <> 0 And Dis_str = True Then
      Return str
    ElseIf InitValue(1) = 0 Then
      Return ParaSet.Input_C(ModConfig(Config_I0_Num)).Substring(3)
    Else
      Return ParaSet.Input_E(ModConfig(Config_I0_Num)).Substring(3)
    End If
  End Function
  ''' <summary>
  ''' The name comes from the output's config word with bit 15 masked off, in Chinese for language 0
  ''' and in English otherwise.
  ''' </summary>
  Public Function Get_Output_String(ByVal Config_I0_Num As UInt16, ByVal Data_Num As UInt16, Optional ByVal Dis_str As Boolean = True) As String
    If InitValue(1) = 0 Then
      Return ParaSet.Output_C(ModConfig(Config_I0_Num) And &H7FFF).Substring(4)
    Else
      Return ParaSet.Output_E(ModConfig(Config_I0_Num) And &H7FFF).Substring(4)
    End If
  End Function
  ''' <summary>
  ''' Shows the custom sensor text when its first character code is non-zero. An empty text makes
  ''' Asc throw, and the Catch turns that, like any other failure, into the numbered default name.
  ''' </summary>
  Public Function Get_Sensor_String(ByVal Config_Sensor_Num As UInt16, ByVal Data_Num As UInt16, Optional ByVal Dis_str As Boolean = True) As String
    Dim str As String
    Try
      str = Config_string_define_dis(Data_Num)
      If Asc(str) <> 0 And Dis_str = True Then
        Return str
      Else
        If InitValue(1) = 0 Then
          Return "传感器" & Config_Sensor_Num
        Else
          Return "Sensor" & Config_Sensor_Num
        End If
      End If
    Catch ex As Exception
      If InitValue(1) = 0 Then
        Return "传感器" & Config_Sensor_Num
      Else
        Return "Sensor" & Config_Sensor_Num
      End If

    End Try


  End Function
  ''' <summary>
  ''' Refreshes the tree labels: custom strings 0-4 name the inputs and 5-7 name the sensors, copied
  ''' alike into the Chinese, TW and English tables, while the seven outputs get fixed numbered
  ''' names.
  ''' </summary>
  Public Sub Sensor_Tree_display()
    '**********************

    Input_String_C(0) = Config_string_define_dis(0)
    Input_String_C(1) = Config_string_define_dis(1)
    Input_String_C(2) = Config_string_define_dis(2)
    Input_String_C(3) = Config_string_define_dis(3)
    Input_String_C(4) = Config_string_define_dis(4)

    Input_String_TW(0) = Config_string_define_dis(0)
    Input_String_TW(1) = Config_string_define_dis(1)
    Input_String_TW(2) = Config_string_define_dis(2)
    Input_String_TW(3) = Config_string_define_dis(3)
    Input_String_TW(4) = Config_string_define_dis(4)

    Input_String_E(0) = Config_string_define_dis(0)
    Input_String_E(1) = Config_string_define_dis(1)
    Input_String_E(2) = Config_string_define_dis(2)
    Input_String_E(3) = Config_string_define_dis(3)
    Input_String_E(4) = Config_string_define_dis(4)

    '*******************************************************

    Output_String_C(0) = "输出口1"
    Output_String_C(1) = "输出口2"
    Output_String_C(2) = "输出口3"
    Output_String_C(3) = "输出口4"
    Output_String_C(4) = "输出口5"
    Output_String_C(5) = "输出口6"
    Output_String_C(6) = "输出口7"

    Output_String_TW(0) = "输出口1"
    Output_String_TW(1) = "输出口2"
    Output_String_TW(2) = "输出口3"
    Output_String_TW(3) = "输出口4"
    Output_String_TW(4) = "输出口5"
    Output_String_TW(5) = "输出口6"
    Output_String_TW(6) = "输出口7"

    Output_String_E(0) = "Output1"
    Output_String_E(1) = "Output2"
    Output_String_E(2) = "Output3"
    Output_String_E(3) = "Output4"
    Output_String_E(4) = "Output5"
    Output_String_E(5) = "Output6"
    Output_String_E(6) = "Output7"
    '*******************************************************

    Sensor_String_C(0) = Config_string_define_dis(5)
    Sensor_String_C(1) = Config_string_define_dis(6)
    Sensor_String_C(2) = Config_string_define_dis(7)

    Sensor_String_TW(0) = Config_string_define_dis(5)
    Sensor_String_TW(1) = Config_string_define_dis(6)
    Sensor_String_TW(2) = Config_string_define_dis(7)

    Sensor_String_E(0) = Config_string_define_dis(5)
    Sensor_String_E(1) = Config_string_define_dis(6)
    Sensor_String_E(2) = Config_string_define_dis(7)
  End Sub
  ''' <summary>
  ''' Chooses the controller object from the type code in RealTimeData(&amp;H76). Below 9000 the
  ''' module name in InitValue(0) is used, and only the one recognised name builds an object, so any
  ''' other name leaves MonitoringControl as it was. From 9000 up, the name is "ALC" plus the code,
  ''' and every code builds the same class under that name.
  ''' </summary>
  Public Sub SetMonitoringControl()
    Dim ConName As String
    If RealTimeData(&H76) < 9000 Then
      Select Case InitValue(0)
        Case "ALC404"
          MonitoringControl = New ALC404(InitValue(0))
        Case Else
      End Select
    Else
      If RealTimeData(&H76) = ContrType.ALC404 Then
        ConName = "ALC404"
      Else
        ConName = "ALC" & RealTimeData(&H76)
      End If
      Select Case ConName
        Case "ALC404"
          MonitoringControl = New ALC404(ConName)
        Case Else
          MonitoringControl = New ALC404(ConName)
      End Select
    End If
  End Sub
  ''' <summary>
  ''' Creates or replaces MonitoringControl when its ConName no longer matches the current type
  ''' code. On the first call a plain Controller is installed before SetMonitoringControl, so
  ''' MonitoringControl is not Nothing afterwards.
  ''' </summary>
  Public Sub Check_MonitoringControl()
    If MonitoringControl Is Nothing Then
      MonitoringControl = New Controller
      SetMonitoringControl()
    Else
      If RealTimeData(&H76) = ContrType.ALC404 Then
        If MonitoringControl.ConName <> "ALC404" Then
          SetMonitoringControl()
        End If
      Else
        If MonitoringControl.ConName <> "ALC" & RealTimeData(&H76) Then
          SetMonitoringControl()
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' Reads 16 input registers (function 4) from &amp;H300. That address is not in the offset table,
  ''' so the words land at InData(0 To 15). Words 0-9 give a 20-character module name and words
  ''' 10-14 a 10-character version, each word low byte first. Returns False on a failed read or when
  ''' ErrorFunNumFlag is set.
  ''' </summary>
  Public Function ReadMoudleInfo() As Boolean
    Dim i As Integer
    Dim MoudleInfoStr As String
    Dim Model As UInt16
    Dim strModel As String

    If ReadWriteData(ModAddr, 4, &H300, &H10) = False Then
      Return False
    End If
    If ErrorFunNumFlag Then
      Return False
    End If
    MoudleInfoStr = ""
    For i = 0 To 9
      MoudleInfoStr = MoudleInfoStr + Chr(InData(i) And &HFF)
      MoudleInfoStr = MoudleInfoStr + Chr(InData(i) >> 8)
    Next
    Model = InData(15)
    MoudleInfoStr = Trim(MoudleInfoStr)
    NorleNix.Common.CurrentDiffName = MoudleInfoStr
    strModel = Trim(MoudleInfoStr)
    ' One known name is mapped to a different display name, and any other name is shown as read.
    If strModel = "ALC404" Then
      CurrentMonitorModuleName = "HGM4010N"
    Else
      CurrentMonitorModuleName = MoudleInfoStr
    End If

    MoudleInfoStr = ""
    For i = 10 To 14
      MoudleInfoStr = MoudleInfoStr + Chr(InData(i) And &HFF)
      MoudleInfoStr = MoudleInfoStr + Chr(InData(i) >> 8)
    Next

    CurrentMonitorModuleVer = Trim(MoudleInfoStr)
    Return True
  End Function

End Module
