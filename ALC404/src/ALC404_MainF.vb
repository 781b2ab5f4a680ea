''' <summary>
''' Runs the PC side of the link to an ALC404 controller. Works sizes the shared buffers, seeds the
''' configuration from defaults and enables the main timer; ALC404_Main is then a step machine, one
''' step per call with WorkNum as the step number, that opens the port, polls live data and serves
''' requests flagged in ComCmd: configuration read and write, event-log read and clear, JZ data and
''' sunrise/sunset writes. Configuration sits in three 880-word arrays: InitConfig holds defaults,
''' ModConfig holds the module's values at the last read, and IndataConfig holds the values to send;
''' WriteConfig sends only words where the last two differ. Text parameters are stored 10 words per
''' name from word 440 up, and config_to_string and string_to_indataconfig move them between those
''' words and the string arrays. Steps that change the module first pass ReadModulePassword, and
''' most failures call RestoreInitPassword before showing a message.
''' </summary>
Module ALC404_MainF
    ''' <summary>
    ''' Outcome of ReadModulePassword. 通讯失败 is 0, so an unset value reads as a communication
    ''' failure. Every password-gated step in ALC404_Main exits on 通讯失败 or 密码错误 and goes on for any
    ''' other value.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败 = 0
        密码正确
        密码错误
    End Enum
    ''' <summary>
    ''' Sizes every shared buffer, fills InitConfig with defaults, then copies it into both
    ''' IndataConfig and ModConfig so the two start equal and WriteConfig sees nothing to send. The
    ''' order matters: the ReDims must come before InitConfig_Init and the CopyTo calls, and the
    ''' main timer is enabled only after config_to_string has filled the string arrays.
    ''' </summary>
    Public Sub Works()
        ' Index 0..879 gives 880 words, enough for the last SPN name block, which ends at word 760
        ' + 10 * 11 + 9 = 879.
        ReDim IndataConfig(879)
        ReDim ModConfig(879)
        ' 34 bytes hold the 16 * 17 = 272 bits read in step 3 of ALC404_Main.
        ReDim BitData(33)
        ReDim RealTimeData(143)
        ' 23 words, matching the 23-word read at 6400 in step 3.
        ReDim JZSJData(22)
        ReDim GetName(879)
        ReDim InitConfig(879)
        ' While JZAddrBuf has a single element, step 9 of ALC404_Main writes the JZDataBuf values
        ' to consecutive addresses instead of using this buffer.
        ReDim JZAddrBuf(0)
        ReadInitValue()
        ReadWords()
        InitConfig_Init()
        AlarmName()
        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)
        ' Flag 0 fills both the display and the working string arrays from the defaults just
        ' copied.
        config_to_string()
        FrmMain.TmrMain.Enabled = True
    End Sub
    ''' <summary>
    ''' Packs the string arrays back into IndataConfig ahead of a config write. Each name takes 10
    ''' words, with the CN names at 440..539 and the US names at 540..639; for example, i = 3 puts
    ''' the CN name into 470..479. Nothing happens unless InitValue(0) is "ALC404".
    ''' </summary>
    Public Sub string_to_indataconfig()
        Dim i As UInt16
        If (InitValue(0) = "ALC404") Then
            For i = 0 To 9
                Set_Str_Name(440 + 10 * i, Config_string_define_CN(i), 2)
                Set_Str_Name(540 + 10 * i, Config_string_define_US(i), 2)
            Next
            ' SPN names are packed only when RealTimeData(129) is at least 30, the same test that
            ' decides in step 6 whether writeSPN sends these blocks. Because i starts at 2, the CN
            ' names fill 660..759 and the US names fill 780..879; words 640..659 and 760..779 are
            ' not touched here.
            If (RealTimeData(129) >= 30) Then
                For i = 2 To 11
                    Set_Str_Name(640 + 10 * i, Config_string_SPN_CN(i), 2)
                    Set_Str_Name(760 + 10 * i, Config_string_SPN_US(i), 2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unpacks the 10-word string blocks into the string arrays. config_flag chooses which arrays
    ''' receive them and is also handed on to Get_Str_Name. Flag 1 fills only the *_dis display
    ''' arrays and then redraws the sensor tree; flag 2 fills only the working arrays plus the SPN
    ''' names; any other value fills both sets. In every branch, InitValue(1) = 0 picks the CN
    ''' string for the language-neutral array and any other value picks the US one.
    ''' </summary>
    Public Sub config_to_string(Optional ByVal config_flag As Byte = 0)
        Dim i As UInt16
        If (InitValue(0) = "ALC404") Then
            If (config_flag = 1) Then
                For i = 0 To 9
                    Config_string_define_CN_dis(i) = Get_Str_Name(440 + 10 * i, config_flag, 9)
                    Config_string_define_US_dis(i) = Get_Str_Name(540 + 10 * i, config_flag, 9)
                    If (InitValue(1) = 0) Then
                        Config_string_define_dis(i) = Config_string_define_CN_dis(i)
                    Else
                        Config_string_define_dis(i) = Config_string_define_US_dis(i)
                    End If
                Next
            ElseIf (config_flag = 2) Then
                For i = 0 To 9
                    Config_string_define_CN(i) = Get_Str_Name(440 + 10 * i, config_flag, 9)
                    Config_string_define_US(i) = Get_Str_Name(540 + 10 * i, config_flag, 9)
                    If (InitValue(1) = 0) Then
                        Config_string_define(i) = Config_string_define_CN(i)
                    Else
                        Config_string_define(i) = Config_string_define_US(i)
                    End If
                Next
                If (RealTimeData(129) >= 30) Then
                    For i = 2 To 11
                        Config_string_SPN_CN(i) = Get_Str_Name(640 + 10 * i, config_flag, 9)
                        Config_string_SPN_US(i) = Get_Str_Name(760 + 10 * i, config_flag, 9)
                    Next
                End If
            Else
                For i = 0 To 9
                    Config_string_define_CN(i) = Get_Str_Name(440 + 10 * i, config_flag, 9)
                    Config_string_define_US(i) = Get_Str_Name(540 + 10 * i, config_flag, 9)
                    If (InitValue(1) = 0) Then
                        Config_string_define_dis(i) = Config_string_define_CN(i)
                        Config_string_define(i) = Config_string_define_CN(i)
                    Else
                        Config_string_define_dis(i) = Config_string_define_US(i)
                        Config_string_define(i) = Config_string_define_US(i)
                    End If
                Next
                If (RealTimeData(129) >= 30) Then
                    For i = 2 To 11
                        Config_string_SPN_CN(i) = Get_Str_Name(640 + 10 * i, config_flag, 9)
                        Config_string_SPN_US(i) = Get_Str_Name(760 + 10 * i, config_flag, 9)
                    Next
                End If
            End If
            ' The tree is redrawn only after a read from the module (flag 1), once the display
            ' strings are in place.
            If (config_flag = 1) Then
                Sensor_Tree_display()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the module's configuration into ModConfig, so that WriteConfig later compares edits
    ''' against what the module held at this read, then refreshes the display strings and alarm
    ''' names. It returns False with no traffic while Com_Hold is set. It shows an error box and
    ''' returns False when ReadModConfig fails.
    ''' </summary>
    Public Function ReadConfig() As Boolean
        ReadConfig = False
        If Com_Hold = True Then
            Exit Function
        End If
        ReadWriteFlag = 1
        If Not ReadModConfig() Then
            MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Critical)
            Exit Function
        Else
            ' CopyTo copies all of InData starting at slot 0, so InData must be no longer than
            ' ModConfig's 880 slots or the call throws.
            InData.CopyTo(ModConfig, 0)
            config_to_string(1)
            AlarmName()
            ReadConfig = True
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Marks all ten string slots as writable. WriteConfig skips the 10 words of any slot whose
    ''' entry here isn't 1.
    ''' </summary>
    Private Sub Config_string_addr_init()
        Dim i As UInt16
        For i = 0 To 9
            Config_string_addr(i) = 1
        Next

    End Sub
    ''' <summary>
    ''' Sends every word among 0..639 where IndataConfig differs from ModConfig, one single-word
    ''' write per change, after mapping the array index to a module register block by block. The
    ''' progress bar runs from 30 to 100 as i goes from 0 to 639. The result is True only when the
    ''' bar ends at 100, so a cancel, a refused retry, or a skipped loop (InitValue(0) isn't
    ''' "ALC404") returns False unless the bar already stood at 100.
    ''' </summary>
    Public Function WriteConfig() As Boolean
        Dim i As Integer
        Dim Local_Addr As UInt16
        Dim err_flag As Boolean = False
        Dim ok_flag As Boolean = False
        WriteConfig = False
        If Com_Hold = True Then
            Exit Function
        End If
        Config_string_addr_init()

        If InitValue(0) = "ALC404" Then
            For i = 0 To 639
                ' CancelFlag 0 means cancelled. It is checked on every index, changed or not, and
                ' the branch below then hides the bar and returns False at once. Step 6 of
                ' ALC404_Main sets it back to 1 after each write.
                If (ModConfig(i) <> IndataConfig(i) And CancelFlag <> 0) Then
                    ' Each block of indexes maps onto its own register base: 0..17 to 4096, 18..97
                    ' to 4352, 98..137 to 4608, 138..156 to 4864, 157..164 to 5120, 165..272 to
                    ' 5376, 273..302 to 5632, 303..351 to 5888, 352..414 to 6144, and 415..439 to
                    ' 12288, each plus the offset into its block. For example, i = 20 gives 4352 +
                    ' 2 = 4354, and i = 98 gives 4608.
                    If (i < 18) Then
                        Local_Addr = 4096 + i
                    Else
                        If (i < 98) Then
                            Local_Addr = 4352 + (i - 18)
                        ElseIf (i < 138) Then
                            Local_Addr = 4608 + (i - 98)
                        ElseIf (i < 157) Then
                            Local_Addr = 4864 + (i - 138)
                        ElseIf (i < 165) Then
                            ' Index 160 maps to 5120 + 3 = 5123, the register ReadModulePassword
                            ' reads. Unless IFWriteContrPassword is set, the edit is dropped by
                            ' copying ModConfig into IndataConfig, so the word matches and isn't
                            ' sent. RestoreInitPassword clears the flag again after failures.
                            If i = 160 And IFWriteContrPassword = 0 Then '屏蔽修改第163号参数串口软件口令(163未完全屏蔽不能写的一个字节）
                                IndataConfig(i) = ModConfig(i)
                                Continue For
                            End If
                            Local_Addr = 5120 + (i - 157)
                        ElseIf (i < 273) Then  '暂定平时段
                            Local_Addr = 5376 + (i - 165)
                        ElseIf (i < 303) Then
                            Local_Addr = 5632 + (i - 273)
                        ElseIf (i < 352) Then
                            Local_Addr = 5888 + (i - 303)
                        ElseIf (i < 415) Then
                            Local_Addr = 6144 + (i - 352)
                        ElseIf (i < 440) Then
                            Local_Addr = 12288 + (i - 415)
                        ElseIf (i < 540) Then '字符串参数
                            ' Local_Addr first holds the slot number 0..9; for example, i = 457
                            ' gives 17 \ 10 = 1. For a slot not marked 1, i jumps to the slot's
                            ' last word (459 for slot 1) and err_flag suppresses the write, so the
                            ' loop resumes at the next slot. Otherwise the word goes to 32768 +
                            ' offset, which is 32785 for i = 457.
                            Local_Addr = CUShort((i - 440) \ 10)
                            If Config_string_addr(Local_Addr) <> 1 Then
                                err_flag = True
                                i = 440 + (Local_Addr + 1) * 10 - 1
                            End If
                            Local_Addr = 32768 + (i - 440)

                        ElseIf (i < 640) Then
                            ' The US strings use the same scheme: i = 545 is in slot 0 and goes to
                            ' 36864 + 5 = 36869.
                            Local_Addr = CUShort((i - 540) \ 10)
                            If (Config_string_addr(Local_Addr) <> 1) Then
                                err_flag = True
                                i = 540 + (Local_Addr + 1) * 10 - 1
                            End If
                            Local_Addr = 36864 + (i - 540)
                        Else
                            err_flag = True
                        End If
                    End If
                    If (err_flag = False) Then
                        ' Writes the one word IndataConfig(i) to the mapped register. Choosing
                        ' Retry decrements i so the For loop repeats the same index, with no limit
                        ' on retries. Cancel leaves the loop with the bar short of 100, so the
                        ' function returns False.
                        If Not ReadWriteData(0, 6, Local_Addr, IndataConfig(i), 0) Then
                            If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Question + MsgBoxStyle.RetryCancel + MsgBoxStyle.Critical) = MsgBoxResult.Retry Then
                                i = i - 1
                            Else
                                Exit For
                            End If
                        End If
                    Else
                        ' Cleared here so that a skipped string slot does not block the next
                        ' index.
                        err_flag = False
                    End If
                ElseIf (CancelFlag = 0) Then
                    ok_flag = False
                    FrmMain.ToolStripProgressBar1.Visible = False
                    FrmMain.Button_cancel.Visible = False
                    Exit Function
                End If
                ' Integer division keeps the bar within 30..100: i = 319 gives 30 + 22330 \ 639 =
                ' 64, and only i = 639 reaches 100.
                FrmMain.ToolStripProgressBar1.Value = 30 + (i * 70 \ (640 - 1))
            Next
        End If
        If FrmMain.ToolStripProgressBar1.Value = 100 Then
            ok_flag = True
        End If
        Return ok_flag
    End Function
    ''' <summary>
    ''' Runs one step of the communication cycle per call, chosen by WorkNum after it is
    ''' incremented. Step 1 opens the port, step 2 detects the controller type, step 3 polls live
    ''' data, and steps 4 to 10 each serve one request flag in ComCmd. A step whose flag is clear
    ''' sets WorkNum to 2, so the next call polls again. A communication failure sets it to 0, so
    ''' the next call reopens the port in step 1. A finished step may leave WorkNum unchanged so the
    ''' next call falls into the following step when that step's flag is already set.
    ''' </summary>
    Public Sub ALC404_Main()

        Dim i As Integer
        WorkNum += 1
        Select Case WorkNum
            Case 1
                ' Every pending request is dropped when the link starts over, so a request made
                ' before a port failure is not replayed.
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.RData = True
                ComCmd.RModeConfig = True
                ComCmd.WriteJZData = 0
                ComCmd.RemoteControl = 0
                NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.无报警
                ' If Com_Err is set or the port fails to open, WorkNum returns to 0 and the next
                ' call tries step 1 again.
                If Com_Err = False Then
                    If Not OpenCom() Then
                        WorkNum = 0
                    End If
                Else
                    WorkNum = 0
                End If
            Case 2
                ' Reads one word at 1398 into ControlType. Only for an ALC404 is the real-time
                ' block at 1280 read and copied into RealTimeData, whose entry 129 later gates all
                ' SPN handling.
                If (ComCmd.RModeConfig = True) Then
                    If (Not ReadWriteData(ModAddr, 3, 1398, 1, 0)) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ControlType = InData(0)
                    If (ControlType = ContrType.ALC404) Then
                        If Not ReadWriteData(ModAddr, 3, 1280, 143, 0) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        For i = 0 To 143
                            RealTimeData(i) = InData(i)
                        Next
                    End If  '根据RealTime的数据确定控制器类型
                    If (ControlType = ContrType.ALC404) Then
                        InitValue(0) = "ALC404"
                        FrmMain.ALC404ToolStripMenuItem.Checked = True
                        FrmMain.TreeLanguage()
                        FrmMain.TreeView1.SelectedNode = FrmMain.TreeView1.Nodes(1)   '子节点 可修改
                    End If  '目前用于选择传感器的状态
                End If
            Case 3
                If (ControlType = ContrType.ALC404) Then

                    ' Reads 16 * 17 = 272 bits starting at address 0. RealTimeByteData then holds
                    ' them as 34 bytes, which are copied into a fresh BitData.
                    If (Not ReadWriteData(ModAddr, 1, &H0, 16 * 17, 0)) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ReDim BitData(33)
                    For i = 0 To 33
                        BitData(i) = RealTimeByteData(i)
                    Next
                    ' Bits 1, 2 and 3 of the first byte are tested in that order, so when several
                    ' are set the earliest one decides AlarmType. With none set, it is reset to
                    ' 无报警.
                    If (BitDataN(BitData(0), 1)) Then
                        NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.警告
                    ElseIf (BitDataN(BitData(0), 2)) Then
                        NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.报警停机
                    ElseIf (BitDataN(BitData(0), 3)) Then
                        NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.跳闸停机
                    Else
                        NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.无报警
                    End If
                    If (Not ReadWriteData(ModAddr, 3, 1280, 144, 0)) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ' ReDim without Preserve gives a new zeroed array. It runs only after a
                    ' successful read, so a failed read keeps the previous values.
                    ReDim RealTimeData(143)
                    For i = 0 To 143
                        RealTimeData(i) = InData(i)
                    Next

                    If (Not ReadWriteData(ModAddr, 3, 6400, 23, 0)) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ReDim JZSJData(22)

                    For i = 0 To 22
                        JZSJData(i) = InData(i)
                    Next

                    ' The title is updated only when Tag_treeview is at least 1024 * 1024 + 64 *
                    ' 1024 = 1114112. RealTimeData(118) picks the model shown; any other value
                    ' shows the type-checking text in the language set by InitValue(1).
                    If (Tag_treeview >= (1024 * 1024 + 64 * 1024)) Then
                        If (RealTimeData(118) = ContrType.ALC704) Then
                            FrmMain.Text = "ALC704" & "  V" & System.Windows.Forms.Application.ProductVersion
                        ElseIf (RealTimeData(118) = ContrType.ALC708) Then
                            FrmMain.Text = "ALC708" & "  V" & System.Windows.Forms.Application.ProductVersion
                        ElseIf (RealTimeData(118) = ContrType.ALC404) Then
                            FrmMain.Text = "ALC404" & "  V" & System.Windows.Forms.Application.ProductVersion
                        Else
                            FrmMain.Text = IIf(InitValue(1) = 0, "型号检测中", "Type is checking ") & "  V" & System.Windows.Forms.Application.ProductVersion
                        End If
                    End If
                Else
                    If (Tag_treeview >= (1024 * 1024 + 64 * 1024)) Then
                        FrmMain.Text = IIf(InitValue(1) = 0, "型号检测中", "Type is checking ") & "  V" & System.Windows.Forms.Application.ProductVersion
                    End If
                End If
                If ControlType <> ContrType.ALC704 Or ControlType <> ContrType.ALC708 Or ControlType <> ContrType.ALC404 Then
                    Exit Sub
                End If
                If WorkNum = 3 And ComCmd.RemoteControl = 0 Then
                    WorkNum = 2
                End If
            Case 4
                ' RemoteControl holds the target number plus one, so 0 means no request, and
                ' RemoteControl = 3 writes to target 2.
                If (ComCmd.RemoteControl = 0) Then
                    WorkNum = 2
                    Exit Sub
                End If
                ' The value sent is 0 while RemoteContorlFlag is 0 and &HFF00 otherwise. The flag
                ' is set to 1 after every successful write, so only a request made while it is 0
                ' sends 0.
                If (RemoteContorlFlag = 0) Then
                    If Not ReadWriteData(ModAddr, 5, ComCmd.RemoteControl - 1, 0, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                Else
                    If Not ReadWriteData(ModAddr, 5, ComCmd.RemoteControl - 1, &HFF00, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 0
                ' With RConfig set, WorkNum stays 4 and the next call runs step 5.
                If WorkNum = 4 And Not ComCmd.RConfig Then '急停
                    WorkNum = 2
                End If
            Case 5 '读取配置
                If (Not ComCmd.RConfig) Then
                    WorkNum = 2
                    Exit Sub
                End If
                ' The controller type is re-read before each configuration read. ALC704 and ALC708
                ' both set InitValue(0) to "ALC704", and any other type, unknown ones included, is
                ' treated as "ALC404".
                If (Not ReadWriteData(ModAddr, 3, 1398, 1, 0)) Then
                    WorkNum = 0
                    Exit Sub
                End If
                Display_Output_Costom = True
                ControlType = InData(0)
                If (ControlType = ContrType.ALC708) Then
                    InitValue(0) = "ALC704"
                ElseIf (ControlType = ContrType.ALC704) Then
                    InitValue(0) = "ALC704"
                Else
                    InitValue(0) = "ALC404"
                End If
                If (ReadConfig()) Then
                    FrmMain.ToolStripProgressBar1.Value = 100
                    FrmMain.ToolStripProgressBar1.Visible = False
                    FrmMain.ToolStripProgressBar1.Value = 0
                    ' IndataConfig now equals ModConfig, so no edit is pending right after a read.
                    InData.CopyTo(IndataConfig, 0)
                    config_to_string(2)
                    ' When RealTimeData(129) is below 25, word 16 is forced to 1 in IndataConfig
                    ' only. If the module holds another value there, the next WriteConfig sends it
                    ' to register 4096 + 16 = 4112.
                    If RealTimeData(129) < 25 Then
                        IndataConfig(16) = 1
                    End If
                    ' ReadWriteFlag is 1 during this Enabled toggle, marking it as a read; step 6
                    ' makes the same toggle with 2.
                    ReadWriteFlag = 1
                    FrmMain.fr.Enabled = False
                    FrmMain.fr.Enabled = True
                    ' The request is one-shot: a page that leaves it set would reload at every
                    ' later Enabled change, which Mono makes around each modal box.
                    ReadWriteFlag = 0
                    FrmMain.TreeLanguage()
                    FrmMain.TreeView1.Nodes(0).Expand()
                    FrmMain.TreeView1.SelectedNode = FrmMain.TreeView1.Nodes(0)   '子节点 可修改
                    FrmMain.ToolStripLabel_name_configFile.Text = IIf(InitValue(1) = 1, "Current Module:", "当前模块：")
                    FrmMain.ToolStripLabel_name_configFile.Visible = True
                    If (InitValue(0) = "ALC404") Then
                        FrmMain.ToolStripTextBox_configFileAddress.Text = IIf(InitValue(1) = 1, "ALC404Module", "ALC404模块")
                        FrmMain.ALC404ToolStripMenuItem.Checked = True
                    End If
                    FrmMain.ToolStripTextBox_configFileAddress.Visible = True
                    MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))
                Else
                    ' A failed read also drops any pending password change, through
                    ' RestoreInitPassword.
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
                ' The request is cleared whatever the outcome, so a failed read isn't retried by
                ' itself.
                ComCmd.RConfig = False
                Display_Output_Costom = False
                If WorkNum = 5 And Not ComCmd.WConfig Then
                    WorkNum = 2
                End If
            Case 6 '写入配置
                If (Not ComCmd.WConfig) Then
                    WorkNum = 2
                    Exit Sub
                End If
                ' The password check runs before anything is sent. On 通讯失败, ReadModulePassword has
                ' already set WorkNum to 0, so the next call reopens the port. On 密码错误, WorkNum
                ' stays 6, so the next call lands on step 7, which falls back to 2 unless an
                ' event-log read is pending.
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        NorleNix.Common.ComCmd.WConfig = False
                        ComCmd.WConfig = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))

                        Exit Sub
                    Case ReadPWResult.密码错误
                        NorleNix.Common.ComCmd.WConfig = False
                        NorleNix.Common.ProgressBar.Visible = False
                        ComCmd.WConfig = False
                        FrmMain.ToolStripProgressBar1.Visible = False
                        Exit Sub
                    Case ReadPWResult.密码正确
                    Case Else

                End Select
                FrmMain.ToolStripProgressBar1.Value = 0
                FrmMain.ToolStripProgressBar1.Visible = True
                ' CancelFlag is what WriteConfig checks for a cancel, and it is set back to 1 at
                ' the end of this step whatever the outcome.
                FrmMain.Button_cancel.Text = IIf(InitValue(1) = 1, "Cancel", "取消")
                FrmMain.Button_cancel.Visible = True
                ReadWriteFlag = 2

                ' This is the same Enabled toggle as in step 5 but with ReadWriteFlag 2. It comes
                ' before string_to_indataconfig, so whatever reacts to it runs before the strings
                ' are packed into IndataConfig.
                FrmMain.fr.Enabled = False
                FrmMain.fr.Enabled = True
                ReadWriteFlag = 0

                ' The strings must be packed into IndataConfig before writeSPN and WriteConfig
                ' read those words.
                string_to_indataconfig()

                ' The picture is sent before the configuration. If it fails, nothing else is
                ' written, and WorkNum 0 sends the next call to step 1.
                If NorleNix.Common.ComCmd.WritePicture = True Then
                    If Not WritePicture() Then
                        WorkNum = 0
                        NorleNix.Common.ComCmd.WConfig = False
                        FrmMain.ToolStripProgressBar1.Visible = Not NorleNix.Common.ProgressBar.Visible
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                    ' Sent once: the next write goes without it.
                    NorleNix.Common.ComCmd.WritePicture = False
                End If
                FrmMain.ToolStripProgressBar1.Value = 0
                Dim flag As Boolean = True
                ' The SPN blocks go out only when RealTimeData(129) is at least 30: words 640..759
                ' under &H501 and words 760..879 under &H601. A failure only clears flag; the main
                ' write still runs, and flag picks the message at the end.
                If RealTimeData(129) >= 30 Then
                    If Not writeSPN(&H501, 640, 760) Then
                        flag = False
                    End If
                    If Not writeSPN(&H601, 760, 880) Then
                        flag = False
                    End If
                End If


                ' The module's configuration is re-read right before writing, so WriteConfig
                ' compares against what the module holds now. If this read fails, nothing from
                ' WriteConfig is sent.
                If (ReadModConfig()) Then
                    InData.CopyTo(ModConfig, 0)
                    If (Not WriteConfig()) Then
                        ' WriteConfig returns False on a cancel, on a refused retry, or when the
                        ' bar didn't reach 100. WorkNum 0 then reopens the port on the next call,
                        ' and no completion message appears.
                        WorkNum = 0
                    Else
                        InData.CopyTo(ModConfig, 0)
                        config_to_string(1)
                        AlarmName()
                        If (ControlType = ContrType.ALC404) Then
                            InitValue(0) = "ALC404"
                            FrmMain.ALC404ToolStripMenuItem.Checked = True
                            FrmMain.TreeLanguage()

                        End If
                        If flag = False Then
                            RestoreInitPassword()
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Else
                            FrmMain.ToolStripProgressBar1.Visible = False
                            FrmMain.Button_cancel.Visible = False
                            MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
                        End If
                    End If
                Else
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
                ' Reset so the next write doesn't start already cancelled.
                CancelFlag = 1
                ComCmd.WConfig = False
                If WorkNum = 6 And Not ComCmd.ReadEventLog Then
                    WorkNum = 2
                End If
            Case 7 '历史记录
                If (Not ComCmd.ReadEventLog) Then
                    WorkNum = 2
                    Exit Sub
                End If

                ' ReadEventlog fills EventLog and the event form; this step only reports the
                ' result and hides the bar.
                If ReadEventlog() Then
                    MsgBox(Info(info_Text.读历史记录成功))
                Else
                    MsgBox(Info(info_Text.读历史记录失败))
                End If
                FrmMain.ToolStripProgressBar1.Visible = False
                FrmMain.ToolStripProgressBar1.Value = 0
                ComCmd.ReadEventLog = False
                If WorkNum = 7 And Not ComCmd.ClrEventLog Then '清除历史记录
                    WorkNum = 2
                End If
            Case 8
                If Not ComCmd.ClrEventLog Then
                    WorkNum = 2
                    Exit Sub
                End If
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        NorleNix.Common.ComCmd.ClrEventLog = False
                        ComCmd.ClrEventLog = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.密码错误
                        NorleNix.Common.ComCmd.ClrEventLog = False
                        NorleNix.Common.ProgressBar.Visible = False
                        ComCmd.ClrEventLog = False
                        FrmMain.ToolStripProgressBar1.Visible = False
                        Exit Sub
                    Case ReadPWResult.密码正确

                    Case Else

                End Select

                ' &H6000 is 24576, where ReadEventlog reads its two header words. Both words are
                ' zeroed in order, and the second write is skipped if the first fails. With the
                ' first word at 0, the next ReadEventlog takes its early-return path.
                If (Not ReadWriteData(0, 6, &H6000, 0, 0)) Then
                    MsgBox(Info(info_Text.清除历史记录失败))
                Else
                    If (Not ReadWriteData(0, 6, &H6001, 0, 0)) Then
                        MsgBox(Info(info_Text.清除历史记录失败))
                    Else
                        ' The shown rows are cleared only after both writes succeed.
                        Frm_ALC404_Event.DataGridView1.Rows.Clear()
                        Frm_ALC404_Event.DataGridView1.Refresh()
                        MsgBox(Info(info_Text.清除历史记录成功))
                    End If
                End If
                ComCmd.ClrEventLog = False
                If WorkNum = 8 And ComCmd.WriteJZData = 0 Then  '校准数据
                    WorkNum = 2
                End If
            Case 9 '校准数据
                If (ComCmd.WriteJZData = 0) Then
                    WorkNum = 2
                    Exit Sub
                End If
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        NorleNix.Common.ComCmd.WriteJZData = 0
                        ComCmd.WriteJZData = 0
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.密码错误
                        NorleNix.Common.ComCmd.WriteJZData = 0
                        NorleNix.Common.ProgressBar.Visible = False
                        ComCmd.WriteJZData = 0
                        FrmMain.ToolStripProgressBar1.Visible = False
                        Exit Sub
                    Case ReadPWResult.密码正确

                    Case Else

                End Select

                ' While JZAddrBuf holds one element, value i goes to the low 16 bits of
                ' WriteJZData plus i; for example, WriteJZData = 6400 with three values writes
                ' 6400, 6401 and 6402. Otherwise JZDataBuf(i) goes to JZAddrBuf(i), so JZAddrBuf
                ' must be at least as long as JZDataBuf, and a single explicit address in
                ' JZAddrBuf is not used. Any failed write stops the loop, sets WorkNum to 0 and
                ' drops the request.
                For i = 0 To JZDataBuf.Length - 1
                    If JZAddrBuf.Length = 1 Then
                        If (Not ReadWriteData(0, 6, (ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0)) Then
                            WorkNum = 0
                            ComCmd.WriteJZData = 0
                            Exit Sub
                        End If
                    Else
                        If (Not ReadWriteData(0, 6, JZAddrBuf(i), CType(JZDataBuf(i), UInt16), 0)) Then
                            WorkNum = 0
                            ComCmd.WriteJZData = 0
                            Exit Sub
                        End If
                    End If
                Next i
                ComCmd.WriteJZData = 0
                ' Unlike the earlier steps, this one returns to 2 without looking at the next
                ' request flag.
                If WorkNum = 9 Then
                    WorkNum = 2
                End If
            Case 10 '写日出日落设定
                ' This is the same password gate as steps 6, 8 and 9, except that 密码错误 here also
                ' sets WorkNum to 2 so the next call polls.
                If (ComCmd.WriteSunrise_setData = False) Then
                    WorkNum = 2
                    Exit Sub
                End If
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        NorleNix.Common.ComCmd.WriteSunrise_setData = False
                        ComCmd.WriteSunrise_setData = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.密码错误
                        NorleNix.Common.ComCmd.WriteSunrise_setData = False
                        NorleNix.Common.ProgressBar.Visible = False
                        ComCmd.WriteSunrise_setData = False
                        FrmMain.ToolStripProgressBar1.Visible = False
                        WorkNum = 2
                        Exit Sub
                    Case ReadPWResult.密码正确

                    Case Else

                End Select
                Call Frm_Sunriseset.writeSunriseSetData()
                ComCmd.WriteSunrise_setData = False
                If WorkNum = 10 Then
                    WorkNum = 2
                End If
            ' A WorkNum above 10 restarts at 1, so the next call runs step 2 and the port is not
            ' reopened.
            Case Else
                WorkNum = 1
        End Select
    End Sub
    ''' <summary>
    ''' Joins two 16-bit words, high word first: H16 = 1 and L16 = 2 give 65538. H16 is widened with
    ''' CUInt before the shift because Visual Basic masks a UInt16 shift count to 0..15, so shifting
    ''' the UInt16 by 16 would not move it at all.
    ''' </summary>
    Public Function CU16toUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        CU16toUInt32 = (CUInt(H16) << 16) + L16
    End Function
    ''' <summary>
    ''' Reads the module's event log into EventLog, newest record first, then has the event form
    ''' load it. Two header words at 24576 give the start and end values, and each record is five
    ''' words at 24578 + 5 * slot. It returns False on a failed read. Exceptions are caught only
    ''' around the SPN preparation and the header read.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        Dim bak_SPN(9), bak_fault(9) As String
        Dim i, j As Integer
        Dim SPNvalue As UInt32
        Dim Config_string_SPN_CN_bak(11), Config_string_SPN_US_bak(11) As String
        Dim EventLogStart As Byte
        Dim EventLogEnd As Byte
        Try
            ' When RealTimeData(129) is at least 30, ReadSPN is called and ten 32-bit SPN values
            ' are taken from InData, low word first: slot 0 joins word 641 (high) with word 640
            ' (low). The SPN names are saved here as well, for labelling records below.
            If RealTimeData(129) >= 30 Then
                ReadSPN()
                For i = 0 To 9
                    bak_SPN(i) = CU16toUInt32(InData(640 + (i * 2 + 1)), InData(640 + (i * 2)))
                    bak_fault(i) = CU16toUInt32(InData(760 + (i * 2 + 1)), InData(760 + (i * 2)))
                Next
                For i = 2 To 11
                    Config_string_SPN_CN_bak(i) = Get_Str_Name(640 + 10 * i, 9, 9)
                    Config_string_SPN_US_bak(i) = Get_Str_Name(760 + 10 * i, 9, 9)
                Next
            End If
            If (Not ReadWriteData(ModAddr, 3, 24576, 2, 0)) Then
                ReadEventlog = False
                Exit Function
            End If
            FrmMain.ToolStripProgressBar1.Value = 2
            FrmMain.ToolStripProgressBar1.Visible = True
            EventLogStart = InData(0)
            EventLogEnd = InData(1)
        Catch ex As Exception
            MsgBox(Info(info_Text.读取数据失败))
            ReadEventlog = False
            Exit Function
        End Try
        ' A start of 0, or a start or end above 99, yields a one-cell EventLog and True without
        ' calling ReadLog, so the form isn't reloaded.
        If (EventLogStart = 0 Or EventLogStart > 99 Or EventLogEnd > 99) Then
            ReDim EventLog(0, 0)
            ReadEventlog = True
            Exit Function
        End If
        ' There is one row per record counted by the start value, with five columns: type, name,
        ' date, time and SPN text.
        ReDim EventLog(EventLogStart - 1, 4)
        Dim EventLogNumber As Byte = 0
        Dim Eevent_log_time, event_log_number As Short
        Dim Event_log_time_byte As Byte
        Dim EventLogName_str As String
        ' There are three read orders. With start below 99, slots are read from start - 1 down to
        ' 0, and the same holds with start 99 and end 0. With start 99 and end nonzero, slots end
        ' - 1 down to 0 are read first and then 98 down to end; for end 5 that is 4..0 then 98..5,
        ' 99 records in all.
        If (EventLogStart < 99) Then
            For Eevent_log_time = 1 To EventLogStart '读取历史记录，每条5个字节
                ' The slot for each pass is start - t, so a start of 3 reads slots 2, 1 and 0 at
                ' 24588, 24583 and 24578.
                If (Not ReadWriteData(ModAddr, 3, 24576 + 5 * (EventLogStart - Eevent_log_time) + 2, 5, 0)) Then
                    ReadEventlog = False
                    Exit Function
                End If
                FrmMain.ToolStripProgressBar1.Value = Eevent_log_time * 100 \ EventLogStart
                ' Bits 8..11 of the first word give the record type, and its low byte is the event
                ' code looked up by EventLogName. >> binds tighter than And, so the shift happens
                ' first.
                Event_log_time_byte = InData(0) >> 8 And &HF
                Select Case Event_log_time_byte
                    Case 0 '开停机记录
                        EventLog(EventLogNumber, 0) = Info(info_Text.开停机事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case 1
                        EventLog(EventLogNumber, 0) = Info(info_Text.停机报警事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                        ' For type 1 with code 36, when RealTimeData(129) is at least 30, the SPN
                        ' is the top four bits of word 0 placed above word 4: top bits 1 and word
                        ' 4 = 5 give 65541. InitValue(1) = 0 matches it against bak_SPN and uses
                        ' the CN names; otherwise it matches against bak_fault and uses the US
                        ' names. suffix is 2 plus the match index because the name arrays start at
                        ' 2, and a suffix of 0 means no name is appended.
                        If RealTimeData(129) >= 30 And (InData(0) Mod 256 = 36) Then
                            SPNvalue = CU16toUInt32(InData(0) >> 12, InData(4))
                            Dim suffix As Integer = 0
                            If (InitValue(1) = 0) Then
                                For event_log_number = 0 To 9
                                    If (bak_SPN(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_CN_bak(suffix), "")
                            Else
                                For event_log_number = 0 To 9
                                    If (bak_fault(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_US_bak(suffix), "")
                            End If
                        End If
                    Case 2 '跳闸事件，停机报警
                        EventLog(EventLogNumber, 0) = Info(info_Text.跳闸停机报警)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case Else
                        EventLog(EventLogNumber, 0) = " "
                        EventLogName_str = ""
                End Select
                ' A record with an empty name ends the read, so later rows stay empty and
                ' EventLogNumber counts only the rows filled. The date is "20" plus the high byte
                ' of word 1, then its low byte, then the high byte of word 2. The time is the low
                ' byte of word 2, then both bytes of word 3.
                If Len(EventLogName_str) <> 0 Then
                    EventLog(EventLogNumber, 1) = EventLogName_str
                    EventLog(EventLogNumber, 2) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(EventLogNumber, 3) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    EventLogNumber += 1
                Else
                    Exit For
                End If
            Next

        ElseIf (EventLogEnd = 0) Then
            ' Same as the loop above; start is 99 here because the first branch took every start
            ' below 99.
            For Eevent_log_time = 1 To EventLogStart
                If (Not ReadWriteData(ModAddr, 3, 24576 + 5 * (EventLogStart - Eevent_log_time) + 2, 5, 0)) Then
                    ReadEventlog = False
                    Exit Function
                End If

                FrmMain.ToolStripProgressBar1.Value = Eevent_log_time * 100 \ EventLogStart

                Event_log_time_byte = InData(0) >> 8 And &HF
                Select Case Event_log_time_byte
                    Case 0 '开停机记录
                        EventLog(EventLogNumber, 0) = Info(info_Text.开停机事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case 1
                        EventLog(EventLogNumber, 0) = Info(info_Text.停机报警事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                        If RealTimeData(129) >= 30 And (InData(0) Mod 256 = 36) Then
                            SPNvalue = CU16toUInt32(InData(0) >> 12, InData(4))
                            Dim suffix As Integer = 0
                            If (InitValue(1) = 0) Then
                                For event_log_number = 0 To 9
                                    If (bak_SPN(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_CN_bak(suffix), "")
                            Else
                                For event_log_number = 0 To 9
                                    If (bak_fault(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_US_bak(suffix), "")
                            End If
                        End If
                    Case 2 '跳闸事件，停机报警
                        EventLog(EventLogNumber, 0) = Info(info_Text.跳闸停机报警)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case Else
                        EventLog(EventLogNumber, 0) = " "
                        EventLogName_str = ""
                End Select
                If Len(EventLogName_str) <> 0 Then
                    EventLog(EventLogNumber, 1) = EventLogName_str
                    EventLog(EventLogNumber, 2) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(EventLogNumber, 3) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    EventLogNumber += 1
                Else
                    Exit For
                End If
            Next
        Else
            For Eevent_log_time = 1 To EventLogEnd
                ' Wrapped log: the slots below end are read first, newest first.
                If (Not ReadWriteData(ModAddr, 3, 24576 + 5 * (EventLogEnd - Eevent_log_time) + 2, 5, 0)) Then
                    ReadEventlog = False
                    Exit Function
                End If
                ' Progress is scaled by start in both wrap loops, so the bar reaches end * 100 \
                ' start after the first loop and 100 at the last record.
                FrmMain.ToolStripProgressBar1.Value = Eevent_log_time * 100 \ EventLogStart
                Event_log_time_byte = InData(0) >> 8 And &HF
                Select Case Event_log_time_byte
                    Case 0 '开停机记录
                        EventLog(EventLogNumber, 0) = Info(info_Text.开停机事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case 1
                        EventLog(EventLogNumber, 0) = Info(info_Text.停机报警事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                        If RealTimeData(129) >= 30 And (InData(0) Mod 256 = 36) Then
                            SPNvalue = CU16toUInt32(InData(0) >> 12, InData(4))
                            Dim suffix As Integer = 0
                            If (InitValue(1) = 0) Then
                                For event_log_number = 0 To 9
                                    If (bak_SPN(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_CN_bak(suffix), "")
                            Else
                                For event_log_number = 0 To 9
                                    If (bak_fault(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_US_bak(suffix), "")
                            End If
                        End If
                    Case 2 '跳闸事件，停机报警
                        EventLog(EventLogNumber, 0) = Info(info_Text.跳闸停机报警)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case Else
                        EventLog(EventLogNumber, 0) = " "
                        EventLogName_str = ""
                End Select
                If Len(EventLogName_str) <> 0 Then
                    EventLog(EventLogNumber, 1) = EventLogName_str
                    EventLog(EventLogNumber, 2) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(EventLogNumber, 3) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    EventLogNumber += 1
                Else
                    Exit For
                End If
            Next
            For Eevent_log_time = EventLogEnd + 1 To EventLogStart
                ' Slot start - t + end runs from start - 1 down to end: for start 99 and end 5, t
                ' = 6 reads slot 98 and t = 99 reads slot 5.
                If (Not ReadWriteData(ModAddr, 3, 24576 + 5 * (EventLogStart - Eevent_log_time + EventLogEnd) + 2, 5, 0)) Then
                    ReadEventlog = False
                    Exit Function
                End If
                FrmMain.ToolStripProgressBar1.Value = Eevent_log_time * 100 \ EventLogStart
                Event_log_time_byte = InData(0) >> 8 And &HF
                Select Case Event_log_time_byte
                    Case 0 '开停机记录
                        EventLog(EventLogNumber, 0) = Info(info_Text.开停机事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case 1
                        EventLog(EventLogNumber, 0) = Info(info_Text.停机报警事件)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                        If RealTimeData(129) >= 30 And (InData(0) Mod 256 = 36) Then
                            SPNvalue = CU16toUInt32(InData(0) >> 12, InData(4))
                            Dim suffix As Integer = 0
                            If (InitValue(1) = 0) Then
                                For event_log_number = 0 To 9
                                    If (bak_SPN(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_CN_bak(suffix), "")
                            Else
                                For event_log_number = 0 To 9
                                    If (bak_fault(event_log_number) = SPNvalue) Then
                                        suffix = 2 + event_log_number
                                        Exit For
                                    End If
                                Next
                                EventLog(EventLogNumber, 4) = "SPN : " & CU16toUInt32(InData(0) >> 12, InData(4)) & IIf(suffix > 0, " ," & Config_string_SPN_US_bak(suffix), "")
                            End If
                        End If
                    Case 2 '跳闸事件，停机报警
                        EventLog(EventLogNumber, 0) = Info(info_Text.跳闸停机报警)
                        EventLogName_str = EventLogName(Event_log_time_byte, InData(0) Mod 256)
                    Case Else
                        EventLog(EventLogNumber, 0) = " "
                        EventLogName_str = ""
                End Select
                If Len(EventLogName_str) <> 0 Then
                    EventLog(EventLogNumber, 1) = EventLogName_str
                    EventLog(EventLogNumber, 2) = "20" & Format(InData(1) >> 8, "00") & "-" & Format(InData(1) Mod 256, "00") & "-" & Format(InData(2) >> 8, "00")
                    EventLog(EventLogNumber, 3) = Format(InData(2) Mod 256, "00") & ":" & Format(InData(3) >> 8, "00") & ":" & Format(InData(3) Mod 256, "00")
                    EventLogNumber += 1
                Else
                    Exit For
                End If
            Next
        End If
        ' ReadLog runs only after all rows are filled.
        Frm_ALC404_Event.ReadLog()
        ReadEventlog = True
    End Function
    ''' <summary>
    ''' Sends NorleNix.Common.PicData to the module as a command sequence: command 9 with 0, then 9
    ''' with 1, the data with command 10, and finally 9 with 2. Any failed step returns False at
    ''' once, and the rest is not sent.
    ''' </summary>
    Public Function WritePicture() As Boolean
        Dim i, j As Integer
        Dim HexString As String

        FrmMain.ToolStripProgressBar1.Value = 0
        If (Not ReadWritePic(0, 9, 0, 0, "0")) Then '上位机闲置则不用再发
            WritePicture = False
            Exit Function
        End If
        If (Not ReadWritePic(0, 9, 0, 1, "0")) Then '开始图形更新
            WritePicture = False
            Exit Function
        End If

        HexString = ""
        ' Each cell becomes two hex digits, row by row; for example, 10 becomes "0A" through
        ' Right("0" & "A", 2). The length passed with command 10 is the character count divided by
        ' 2, one per cell.
        For i = 0 To NorleNix.Common.PicData.GetLength(0) - 1
            For j = 0 To NorleNix.Common.PicData.GetLength(1) - 1
                HexString = HexString & Right(("0" & Hex(NorleNix.Common.PicData(i, j))), 2)
            Next
        Next

        If (Not ReadWritePic(0, 10, 0, Len(HexString) / 2, HexString)) Then '发送图形数据
            WritePicture = False
            Exit Function
        End If
        FrmMain.ToolStripProgressBar1.Value = 90

        If (Not ReadWritePic(0, 9, 0, 2, "0")) Then '图形数据更新完成
            WritePicture = False
            Exit Function
        End If
        FrmMain.ToolStripProgressBar1.Value = 100
        WritePicture = True
    End Function
    ''' <summary>
    ''' Reads the password word at 5123, the register WriteConfig maps index 160 to, into
    ''' ModPassword. If it equals ContrPassword, no prompt appears; otherwise the InPW dialog must
    ''' close with OK. A failed read sets WorkNum to 0 for the caller.
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If (Not ReadWriteData(ModAddr, 3, 5123, 1, 0)) Then
            WorkNum = 0
            Return ReadPWResult.通讯失败
        End If
        ModPassword = InData(0)
        If ModPassword <> ContrPassword Then
            ' Using disposes of the dialog on every exit, including the early Return.
            Using inp As New InPW
                If (inp.ShowDialog() <> Windows.Forms.DialogResult.OK) Then
                    Return ReadPWResult.密码错误
                End If
            End Using
        End If
        Return ReadPWResult.密码正确
    End Function
    ''' <summary>
    ''' Undoes a pending password change after a failed operation: WriteConfig skips index 160
    ''' again, and that IndataConfig word returns to its default from InitConfig.
    ''' </summary>
    Public Sub RestoreInitPassword()
        IFWriteContrPassword = False
        IndataConfig(160) = InitConfig(160)
    End Sub
    ''' <summary>
    ''' Sends IndataConfig words startAddr..endAddr - 1 under address, using the same 9/0, 9/1, 10,
    ''' 9/2 sequence as WritePicture, and returns False at the first failed step. Each word is sent
    ''' low byte first, so &amp;H1234 becomes "34" then "12"; 120 words therefore give 240 bytes.
    ''' </summary>
    Public Function writeSPN(ByVal address As Integer, ByVal startAddr As Integer, ByVal endAddr As Integer) As Boolean
        If Not ReadWritePic(0, 9, address, 0, "0") Then Return False
        If Not ReadWritePic(0, 9, address, 1, "0") Then Return False
        Dim j As Integer
        Dim HexString As String
        HexString = ""
        For j = startAddr To endAddr - 1
            HexString = HexString & Right(("0" & Hex(IndataConfig(j))), 2)
            HexString = HexString & Right(("00" & Hex(CType((IndataConfig(j) >> 8), UInt16))), 2)
        Next
        If Not ReadWritePic(0, 10, address, Len(HexString) / 2, HexString) Then Return False
        If Not ReadWritePic(0, 9, address, 2, "0") Then Return False
        Return True
    End Function
End Module
