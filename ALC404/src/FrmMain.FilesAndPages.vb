' Handles the configuration-file menu commands and the page navigation driven by the tree. Open
' reads a .hgm text file in two passes. The first pass finds the version and model header. The
' second maps each following line, by its position, onto the shared Define configuration words and
' the Chinese and English label arrays. WriteFile writes those same arrays back in the same order,
' so the two routines must change together. New, Open and Write each toggle the current page fr's
' Enabled while Define.ReadWriteFlag is set to 1 or 2, then reset the flag to 0. Selecting a tree
' node closes the current page, picks a child form from the node's tag and shows it maximized
' inside this MDI window.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 打开文件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, ToolStripButton_openFile.Click
        Dim cf As New OpenFileDialog   '定义  CommonFileDialog 对象变量 cf 
        With cf
            .Filter = "config.hgm|*.hgm"   '过滤器 该过滤器用于筛选出硬盘中符合要求的文件 双引号为分隔符 放入下拉列表中
        End With

        '选择器显示
        If (cf.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            ' Hands the chosen path to the overload below, which does all the reading and error
            ' reporting; cancelling the dialog leaves the current configuration untouched.
            OpenFile(cf.FileName) ' 获取文件路径
        End If
    End Sub

    ''' <summary>
    ''' Loads a file saved by WriteFile. Data changes only if the model line reads ALC404. In that
    ''' case the defaults are reloaded and the file's values are laid over them, so a shorter file
    ''' keeps default values for the positions it does not reach.
    ''' </summary>
    Public Sub OpenFile(ByVal configPC As String)
        Dim addstr As String = ""
        Dim i As UInt16 = 0
        Dim Closeone As UInt16 = 0    '关闭标志 只关闭一次
        Dim Temp_Int As Integer
        Dim Str_Ver_List As String = ""
        Dim r_version As New Version("1.0")
        Dim Module_Version As Integer 'mudule版本号

        ' Number of header lines beyond the model line: 1 when a Ver line set Module_Version, else
        ' 0. The second pass skips lines while i <= ParaSum, so it skips two lines with a version
        ' header and one without.
        Dim ParaSum As UInt16 = 0
        ' Position of the current data line after the header; it chooses the destination array
        ' below.
        Dim Bits As UInt16 = 0
        '************************

            Define.Display_Output_Costom = True

            ToolStripTextBox_configFileAddress.Text = configPC

            ToolStripTextBox_configFileAddress.Visible = True
            ToolStripLabel_name_configFile.Text = IIf(Define.InitValue(1) = 1, "Config File:", "配置文件：")
            ToolStripLabel_name_configFile.Visible = True

            Try
                Temp_Int = FreeFile()
                FileOpen(Temp_Int, configPC, OpenMode.Input)
                Do While Not EOF(Temp_Int) '文件读取
                    Input(Temp_Int, addstr)
                    addstr = addstr.Substring(addstr.IndexOf("=") + 2)
                    If Mid(addstr, 1, 3) = "Ver" Then
                        Module_Version = CInt(Val(Mid(addstr, 4, 1) & Mid(addstr, 6, 1) & Mid(addstr, 8, 1) & Mid(addstr, 10, 1)))
                    Else
                        ' The first line that does not start with Ver is taken as the model name
                        ' and ends the header scan.
                        Str_Ver_List = addstr.Trim
                        Exit Do
                    End If
                Loop
                If Module_Version > 0 Then
                    ParaSum = ParaSum + 1
                End If
                FileClose(Temp_Int)
                ' Any other model, including an empty one from a file with no model line, goes to
                ' the file-type message below and changes no data.
                If Str_Ver_List = "ALC404" Then
                    Define.ContorlSoftVer = &H1
                    Define.InitValue(0) = Str_Ver_List
                    ALC404ToolStripMenuItem.Checked = True
                    Call Initial_Value.InitConfig_Init()
                    ' Defaults are copied first so that every position the file does not reach
                    ' keeps its factory value.
                    Define.InitConfig.CopyTo(Define.IndataConfig, 0)


                    ' 'search in all the register
                    Temp_Int = FreeFile()
                    FileOpen(Temp_Int, configPC, OpenMode.Input)
                    Do While Not EOF(Temp_Int)
                        Input(Temp_Int, addstr)
                        ' Only "=" is skipped here, so values keep a leading space; label strings
                        ' are trimmed, while the words are stored as read.
                        addstr = addstr.Substring(addstr.IndexOf("=") + 1)
                        If i > ParaSum Then
                            ' Files older than 1004 (&H3EC), or with no version line at all, get
                            ' word 16 forced to 1 instead of the stored value. WriteFile writes
                            ' 1004, so its files keep word 16.
                            If Bits = &H10 And Module_Version < &H3EC Then
                                Define.IndataConfig(Bits) = 1 ' BYD_Start_Delay
                            ElseIf Bits < &H1B8 Then
                                Define.IndataConfig(Bits) = addstr
                            ElseIf Bits < &H1C2 Then
                                Define.Config_string_define_CN(Bits - &H1B8) = Trim(addstr) '将‘StartString CN’ 中相应的值写入‘Config_string_define_CN’
                            ElseIf Bits < &H1CC Then
                                Define.Config_string_define_US(Bits - &H1B8 - 10) = Trim(addstr) '将‘StartString US’ 中相应的值写入‘Config_string_define_US’
                            ElseIf Bits < &H1E0 Then
                                ' Position 460 lands on word &H280 = 640, and position 479 on 659.
                                Define.IndataConfig(&H280 + Bits - &H1CC) = addstr
                            ElseIf Bits < &H1EA Then
                                ' Position 480 gives index 480-440-40+2 = 2, and position 489
                                ' gives 11.
                                Define.Config_string_SPN_CN(Bits - &H1B8 - 40 + 2) = Trim(addstr)
                            ElseIf Bits < &H1FE Then
                                Define.IndataConfig(&H2F8 + Bits - &H1EA) = addstr
                            ElseIf Bits < &H208 Then
                                ' Position 510 gives 510-440-70+2 = 2, and position 519 gives 11.
                                Define.Config_string_SPN_US(Bits - &H1B8 - 70 + 2) = Trim(addstr)
                            End If

                            Bits = Bits + 1
                        Else
                            i = i + 1
                        End If
                    Loop
                   
                    FileClose(Temp_Int)
                    ' The active labels follow the language flag InitValue(1): 0 chooses Chinese,
                    ' any other value English.
                    For Bits = 0 To 9
                        If (Define.InitValue(1) = 0) Then
                            Define.Config_string_define(Bits) = Define.Config_string_define_CN(Bits)
                        Else
                            Define.Config_string_define(Bits) = Define.Config_string_define_US(Bits)
                        End If
                    Next
                    ' The page's Enabled is switched off and on while the flag is 1; the flag goes
                    ' back to 0 straight after, so only this toggle sees it.
                    Define.ReadWriteFlag = 1
                    fr.Enabled = False
                    fr.Enabled = True
                    Define.ReadWriteFlag = 0
                    ' Raises the model menu item's Click as if the user had chosen it.
                    ALC404ToolStripMenuItem.PerformClick()
                Else
                    ToolStripTextBox_configFileAddress.Text = ""
                    ToolStripTextBox_configFileAddress.Visible = False
                    ToolStripLabel_name_configFile.Visible = False
                    MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
                    FileClose(Temp_Int)
                End If
                Define.Display_Output_Costom = False

            Catch
                ' Any error in either pass lands here and closes whichever file number Temp_Int
                ' last held.
                Define.Display_Output_Costom = False
                MsgBox(Common.Info(ParaSet.info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示)) '出现异常则显示信息对话框
                FileClose(Temp_Int)
            End Try

    End Sub
    ''' <summary>
    ''' 新建: the factory defaults and default labels replace the edited configuration.
    ''' </summary>
    Private Sub NewFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALC404ToolStripMenuItem1.Click, ALC404ToolStripMenuItem2.Click
        ' Cancelling leaves the configuration and the file path as they are.
        If MsgBox(Common.Info(ParaSet.info_Text.新建), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Common.Info(ParaSet.info_Text.提示)) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        Define.InitValue(0) = "ALC404"
        ALC404ToolStripMenuItem.Checked = True
        Call Initial_Value.InitConfig_Init()
        Define.InitConfig.CopyTo(Define.IndataConfig, 0)
        config_to_string(2)
        ' Same page toggle as after opening a file.
        Define.ReadWriteFlag = 1
        fr.Enabled = False
        fr.Enabled = True
        Define.ReadWriteFlag = 0
        ' Clearing the path sends the next Save to Save As, since File.Exists is false for an
        ' empty path.
        ToolStripTextBox_configFileAddress.Text = ""
        ToolStripTextBox_configFileAddress.Visible = False
        ToolStripLabel_name_configFile.Visible = False
    End Sub

    ''' <summary>
    ''' 保存: to the open file, else as Save As.
    ''' </summary>
    Private Sub SaveFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, ToolStripButton_saveFile.Click
        ' A file deleted since it was opened also falls through to Save As.
        If System.IO.File.Exists(ToolStripTextBox_configFileAddress.Text) Then
            WriteFile(ToolStripTextBox_configFileAddress.Text)
        Else
            SaveFileAs(sender, e)
        End If
    End Sub

    Private Sub SaveFileAs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为ToolStripMenuItem.Click
        Dim cf As New SaveFileDialog
        cf.Filter = "config.hgm|*.hgm"
        ' Cancelling writes nothing.
        If (cf.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            WriteFile(cf.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes the layout OpenFile reads: a version line, the model line, then the data lines in
    ''' OpenFile's order (0-439 words, the ten Chinese and ten English labels, 640-659, the Chinese
    ''' SPN labels 2-11, 760-779, the English SPN labels 2-11). Keys are ignored on reading.
    ''' </summary>
    Public Sub WriteFile(ByVal configPC As String)
        Dim fp As Integer
        Dim i As Integer
        ' The open page stores its controls first.
        Define.ReadWriteFlag = 2
        fr.Enabled = False
        fr.Enabled = True
        Define.ReadWriteFlag = 0
        Try
            fp = FreeFile()
            FileOpen(fp, configPC, OpenMode.Output)
            Print(fp, "Version= Ver1.0.0.4" & vbNewLine)
            Print(fp, "Module= " & Define.InitValue(0) & vbNewLine)
            ' There are 522 lines in all: two header lines plus 520 data lines, exactly the
            ' positions OpenFile maps.
            For i = 0 To 439
                Print(fp, i & "= " & Define.IndataConfig(i) & vbNewLine)
            Next
            For i = 0 To 9
                Print(fp, "CN" & i & "= " & Define.Config_string_define_CN(i) & vbNewLine)
            Next
            For i = 0 To 9
                Print(fp, "US" & i & "= " & Define.Config_string_define_US(i) & vbNewLine)
            Next
            For i = 640 To 659
                Print(fp, i & "= " & Define.IndataConfig(i) & vbNewLine)
            Next
            For i = 2 To 11
                Print(fp, "SPN_CN" & i & "= " & Define.Config_string_SPN_CN(i) & vbNewLine)
            Next
            For i = 760 To 779
                Print(fp, i & "= " & Define.IndataConfig(i) & vbNewLine)
            Next
            For i = 2 To 11
                Print(fp, "SPN_US" & i & "= " & Define.Config_string_SPN_US(i) & vbNewLine)
            Next
            FileClose(fp)
            ' The path is shown only after a successful write, and this is what SaveFile tests the
            ' next time.
            ToolStripTextBox_configFileAddress.Text = configPC
            ToolStripTextBox_configFileAddress.Visible = True
            ToolStripLabel_name_configFile.Text = IIf(Define.InitValue(1) = 1, "Config File:", "配置文件：")
            ToolStripLabel_name_configFile.Visible = True
            MsgBox(Common.Info(ParaSet.info_Text.文件保存成功), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        Catch ex As Exception
            ' An exception from FileOpen or Print still closes the number, and the message shown
            ' is the exception's own text.
            FileClose(fp)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
        End Try
    End Sub
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The current page is closed first, so a node whose tag TreeViewEvents does not map leaves no
    ''' page open.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        fr.Close()

        'ALC404
        Select Case e.Node.Text

            ' Only the selected group is expanded; node 2 is changed only when PNodeIndex = 2 and
            ' ChildIndex = 1.
            Case "模块配置", "Edit Config"
                TreeView1.Nodes(0).Expand()
                TreeView1.Nodes(1).Collapse()
                If PNodeIndex = 2 And ChildIndex = 1 Then
                    TreeView1.Nodes(2).Collapse()
                End If

            Case "模块监控", "Module Monitoring"
                TreeView1.Nodes(0).Collapse()
                TreeView1.Nodes(1).Expand()
                If PNodeIndex = 2 And ChildIndex = 1 Then
                    TreeView1.Nodes(2).Collapse()
                End If

            Case "模块校准", "Module Adjust"
                TreeView1.Nodes(0).Collapse()
                TreeView1.Nodes(1).Collapse()
                If PNodeIndex = 2 And ChildIndex = 1 Then
                    TreeView1.Nodes(2).Expand()
                End If
        End Select

        Define.Tag_treeview = e.Node.Tag  '获得节点(一级）的标识符("1048576 ")
        Call TreeViewEvents(e.Node.Text) '获取节点文本作为Parastr值

    End Sub
    ''' <summary>
    ''' Sets the window title, then chooses the page form for Define.Tag_treeview and shows it.
    ''' Several tags share one form and differ only in which panel is visible, or in a
    ''' Define.*_Frm_Num value set before it is shown.
    ''' </summary>
    Public Sub TreeViewEvents(ByVal TextStr As String)

        ' Tags from &H110000 up are titled by the model the module reports in RealTimeData(118).
        ' Lower tags, &H109001 included, are titled by the model of the loaded file.
        If Define.Tag_treeview >= &H110000 Then  'If the tag is greater than or equal to 1114112
            If (Define.RealTimeData(118) = ContrType.ALC404) Then
                Me.Text = "ALC404"
            Else
                Me.Text = IIf(Define.InitValue(1) = 0, "型号检测中", "Type is checking ")
            End If
        Else
            If (Define.InitValue(0) = "ALC404") Then
                Me.Text = "ALC404"
            Else
                ' Strips the "  V" suffix appended at the end of this method so that it is not
                ' added twice.
                Me.Text = Me.Text.Replace("  V" & Application.ProductVersion, "")
            End If
        End If

        Select Case Define.Tag_treeview
            Case &H100000 ' StateDelay
                fr = Frm_StateDelay
            Case &H101000 ' Engine
                fr = Frm_Engine
            Case &H101100 ' Bat
                Define.Bat_Frm_Num = 1
                fr = Frm_Bat
            Case &H101200 ' Engine_speed
                fr = Frm_Engine_Speed
            Case &H102000 ' Gens
                Frm_Gens.Panel_GensOpt.Visible = True
                Frm_Gens.Panel_UnderOverLimit_Protect.Visible = False
                fr = Frm_Gens
            ' &H102100 and &H102200 show the same protection panel; only the node text, used as
            ' the page title, tells them apart.
            Case &H102100
                Frm_Gens.Panel_GensOpt.Visible = False
                Frm_Gens.Panel_UnderOverLimit_Protect.Visible = True
                fr = Frm_Gens
            Case &H102200
                Frm_Gens.Panel_GensOpt.Visible = False
                Frm_Gens.Panel_UnderOverLimit_Protect.Visible = True
                fr = Frm_Gens
            Case &H102500 ' Mains
                Frm_Mains.Panel_MainsOpt.Visible = True
                Frm_Mains.Panel_UnderOverLimit_Protect.Visible = False
                fr = Frm_Mains
            Case &H102600
                Frm_Mains.Panel_MainsOpt.Visible = False
                Frm_Mains.Panel_UnderOverLimit_Protect.Visible = True
                fr = Frm_Mains
            Case &H102700
                Frm_Mains.Panel_MainsOpt.Visible = False
                Frm_Mains.Panel_UnderOverLimit_Protect.Visible = True
                fr = Frm_Mains
            Case &H103000 ' Loads
                fr = Frm_Loads
            Case &H104000 ' Sensor1
                ' Sensors 1-3 share Frm_Sensor1 and differ by Sensor_Frm_Num 1-3 and by the group
                ' title; the two ECU pages use 4 and 5.
                With Frm_Sensor1
                    .GroupBox1.Text = TextStr
                End With
                Define.Sensor_Frm_Num = 1
                fr = Frm_Sensor1
            Case &H104100 ' Sensor2
                With Frm_Sensor1
                    .GroupBox1.Text = TextStr
                End With
                Define.Sensor_Frm_Num = 2
                fr = Frm_Sensor1
            Case &H104200 ' Sensor3
                With Frm_Sensor1
                    .GroupBox1.Text = TextStr
                End With
                Define.Sensor_Frm_Num = 3
                fr = Frm_Sensor1
            Case &H104300 ' ECU_WaterTemp
                With Frm_ECU_WaterTemp
                    .GroupBox1.Text = TextStr
                End With
                Define.Sensor_Frm_Num = 4
                fr = Frm_ECU_WaterTemp
            Case &H104400 ' ECU_OilPress
                With Frm_ECU_OilPress
                    .GroupBox1.Text = TextStr
                End With
                Define.Sensor_Frm_Num = 5
                fr = Frm_ECU_OilPress
            Case &H105000
                Define.Input_Frm_Num = 1
                fr = Frm_Input
            Case &H106000
                Define.Output_Frm_Num = 1
                fr = Frm_Out_Relay
            Case &H107000 ' StartTimer
                fr = Frm_TimerStart
            Case &H108000 ' Sunriseset
                fr = Frm_Sunriseset
            Case &H109000 ' Module
                fr = Frm_Module
            Case &H110000 ' GenStatus_ALC404
                fr = Frm_GenStatus_ALC404
            Case &H111000 ' Electric
                fr = Frm_Electric
            Case &H112000
                fr = Frm_ALC404_Event
            Case &H120000
                fr = Frm_Calibrate_DateTime
            Case &H121000
                fr = Frm_Calibrate_VoltCurrent
            Case &H109001
                fr = Frm_SPN
            ' Unmapped tags open no page, and the title set above stays without the version
            ' suffix.
            Case Else
                Exit Sub
        End Select

        ' Clicks on the shown page are routed to FrmMain_Click_Panle.
        AddHandler fr.Click, AddressOf FrmMain_Click_Panle
        Label_windowTitle.Text = TextStr '标题赋值为左键单击的文本
        Text = Text & "  V" & Application.ProductVersion

        '设定各个子窗体的属性：
        fr.Text = TextStr
        fr.AutoScroll = True
        ' A maximized MDI child that sizes itself to its content draws black under Mono; AutoScroll
        ' alone shows what does not fit.
        fr.AutoSize = False
        fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
        ' MdiParent is set before Show so that the page opens inside this window.
        fr.MdiParent = Me

        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized '最大化显示窗体
        fr.Show()
 
    End Sub

End Class
