' Runs the main ALC404 window. At startup it blocks a second copy, fills the module address list,
' loads settings through Works, opens a port through ComCheck, applies the saved language and
' builds the navigation tree. After that, TmrMain calls ALC404_Main on every tick and updates the
' connection status from ComData_Err and Com_Err, while TmrAlarm flashes the panel alarm label.
' Menu and toolbar handlers do not talk to the module themselves. They only set shared flags
' (ComCmd.RConfig, ComCmd.WConfig, WorkNum, CancelFlag) and settings in InitValue: index 0 is the
' model, 1 the language (0 Chinese, otherwise English), 2 the port name and 3 the baud rate. The
' tree tags set here are the page identifiers; a hidden key sequence adds or changes a calibration
' branch at node 2.
Imports System.IO.Ports
Imports NorleNix.Common

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " 定义 "

#End Region
#Region "自定义函数"

    ''' <summary>
    ''' 窗体关闭事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing '窗体关闭事件,当系统需要关闭时，提示是否立即关闭
        Dim values As MsgBoxResult

        ' Settings are saved before the question is asked, so they are stored even when the user
        ' then cancels the close.
        Call SaveConfig()
        values = MsgBox(Info(info_Text.退出), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Info(info_Text.警告))
        ' OK ends the whole process with End at once, so no later closing or disposing code of
        ' this form runs.
        If values = MsgBoxResult.Ok Then
            e.Cancel = False
            End
        ElseIf values = MsgBoxResult.Cancel Then
            ' Cancel keeps the window open; SaveConfig has already run by this point.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 快捷键触发
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Ctrl+J arrives as a line feed and Ctrl+Z as character 26. KeyName collects one letter
        ' per key and any other key clears it. From an empty buffer, Ctrl+J then Ctrl+Z gives
        ' "JZ"; Ctrl+J twice gives "JJ", which does not match.
        If (e.KeyChar = vbLf) Then
            KeyName = KeyName & "J"
        ElseIf (e.KeyChar = ChrW(26)) Then
            KeyName = KeyName & "Z"
        Else
            KeyName = ""
        End If
        ' "JZ" toggles the calibration branch at node 2 in one of three ways: it removes the
        ' second child, adds a second child, or creates the branch when there is none.
        If KeyName = "JZ" Then
            If (TreeView1.Nodes.Count > 2) Then
                ' A second child exists, so the sequence removes it, resets the remembered indexes
                ' and selects the monitoring node 1.
                If (TreeView1.Nodes(2).Nodes.Count > 1) Then
                    TreeView1.Nodes(2).Nodes(1).Remove()
                    ChildIndex = 0
                    PNodeIndex = 0
                    TreeView1.SelectedNode = TreeView1.Nodes(1)
                Else
                    ' The second child's label follows the current language, just as TreeLanguage
                    ' relabels every calibration child.
                    If (InitValue(1) = 0) Then
                        TreeView1.Nodes(2).Nodes.Add("数据校准")
                    Else
                        TreeView1.Nodes(2).Nodes.Add("Data Adjust")
                    End If
                    ' 1179648 is &H120000 and 1183744 is &H121000, written in decimal. The new
                    ' child is then selected and the indexes point at it (parent 2, child 1).
                    TreeView1.Nodes(2).Tag = 1179648
                    TreeView1.Nodes(2).Nodes(1).Tag = 1183744
                    TreeView1.SelectedNode = TreeView1.Nodes(2).Nodes(1)
                    ChildIndex = 1
                    PNodeIndex = 2
                End If
            Else
                ' With no node 2, the branch is created as a third top node with a single child,
                ' and the parent node is selected.
                If (InitValue(1) = 0) Then
                    TreeView1.Nodes.Add("模块校准")
                    TreeView1.Nodes(2).Nodes.Add("数据校准")
                Else
                    TreeView1.Nodes.Add("Module Adjust")
                    TreeView1.Nodes(2).Nodes.Add("Data Adjust")
                End If
                ChildIndex = 1
                PNodeIndex = 2
                ' The parent and its only child both get &H121000 in this path, unlike the add
                ' path above, which gives the parent &H120000.
                TreeView1.Nodes(2).Tag = 1183744
                TreeView1.Nodes(2).Nodes(0).Tag = 1183744
                TreeView1.SelectedNode = TreeView1.Nodes(2)
            End If
            ' The buffer is cleared after the toggle, so a further Ctrl+Z alone does nothing and
            ' the next toggle needs the full sequence again.
            KeyName = ""
        End If
    End Sub

    ''' <summary>
    ''' 主窗体加载事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A second instance is detected by counting processes with the same name. A count above
        ' one means another copy is already running, so this one shows a message and ends before
        ' anything else loads.
        Dim ProcessName As String = Process.GetCurrentProcess().ProcessName
        Dim ProcessCount As Integer = Process.GetProcessesByName(ProcessName).Length
        Dim i As Integer
        If ProcessCount > 1 Then
            MsgBox(Info(info_Text.是否打开此应用程序))
            End
        End If

        ProcessName = Nothing
        ProcessCount = 0
        i = 0
        ' The address list is 1 to 254, added inside BeginUpdate and EndUpdate so the list is not
        ' redrawn after each of the 254 items.
        ToolStripTextBox_moduleAddress.BeginUpdate()
        For i = 1 To 254
            ToolStripTextBox_moduleAddress.Items.Add(i)
        Next
        ToolStripTextBox_moduleAddress.EndUpdate()

        ' Works reads Init.ini first, so ComCheck shows and opens the saved port.
        Call Works()

        Call ComCheck()

        ' Only the model name "ALC404" gets a checked menu item; any other saved name leaves every
        ' model item unchecked here.
        Select Case InitValue(0)
            Case "ALC404"
                ALC404ToolStripMenuItem.Checked = True
        End Select


        ' The tree is emptied and then rebuilt by the language menu click. That click runs before
        ' LFlag is set True below. If InitValue(1) is neither 0 nor 1, neither click happens.
        TreeView1.Nodes.Clear()
        If (InitValue(1) = 0) Then
            中文ToolStripMenuItem.PerformClick()
        ElseIf (InitValue(1) = 1) Then
            英文ToolStripMenuItem.PerformClick()
        End If
        ' From now on, language clicks also reload the configuration string tables, show the
        ' calibration form again and select node 0.
        LFlag = True
        ' Node 0 has no children when the language click did not rebuild the tree, for example
        ' when the saved model was not "ALC404". The model is then forced to ALC404 and its menu
        ' click calls TreeLanguage, which rebuilds the whole tree.
        If (TreeView1.Nodes(0).Nodes.Count = 0) Then
            If (InitValue(1) = 0) Then
                TreeView1.Nodes.Add("模块配置")
            Else
                TreeView1.Nodes.Add("Edit Config")
            End If

            InitValue(0) = "ALC404"
            ToolStripTextBox_configFileAddress.Visible = False
            ToolStripLabel_name_configFile.Visible = False
            ALC404ToolStripMenuItem.Checked = True
            ToolStripTextBox_configFileAddress.Text = ""
            Call ALC404ToolStripMenuItem.PerformClick()
        Else

        End If
        ' The download form and the progress bar are handed to NorleNix.Common so shared code
        ' can use them.
        NorleNix.Common.warnFrm = New NorleNix.Frm_DownLoadPic
        NorleNix.Common.ProgressBar = ToolStripProgressBar1
        ' The startup view expands the configuration branch, selects the monitoring node 1 and
        ' maximizes the window.
        TreeView1.Nodes(0).Expand()
        TreeView1.SelectedNode = TreeView1.Nodes(1)
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' 选择模块地址
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripTextBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox_moduleAddress.SelectedIndexChanged
        ' Picking from the list copies the text straight into ModAddr; typed text is range-checked
        ' in TextChanged instead.
        ModAddr = ToolStripTextBox_moduleAddress.Text
    End Sub
    '设置模块地址,从1-254循环
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox_moduleAddress.TextChanged
        ' Val reads the leading number, so "12abc" gives 12, and text with no number gives 0.
        ' Anything below 1 or above 254 becomes 1; for example, "300" is replaced by 1.
        ModAddr = IIf(Val(ToolStripTextBox_moduleAddress.Text) > 254 Or Val(ToolStripTextBox_moduleAddress.Text) < 1, 1, Val(ToolStripTextBox_moduleAddress.Text))
        ' The text is written back only when it differs. The TextChanged event this raises then
        ' finds a match and stops, so the handler re-enters only once.
        If ToolStripTextBox_moduleAddress.Text <> CStr(ModAddr) Then
            ToolStripTextBox_moduleAddress.Text = ModAddr
        End If
    End Sub

    ''' <summary>
    ''' 检查并打开可用串口
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ComCheck()
        Dim i As Byte
        Try
            端口UToolStripMenuItem.DropDownItems.Clear()
            ' Both port lists are rebuilt the same way, with "USB" first and then the serial ports
            ' in GetPortNames order. Index i therefore means the same port in the menu and in the
            ' split button, which the menu handlers below rely on.
            ToolStripSplitButton_port.Items.Clear()
            端口UToolStripMenuItem.DropDownItems.Add("USB")
            ToolStripSplitButton_port.Items.Add("USB")
            ToolStripSplitButton_port.Items.AddRange(SerialPort.GetPortNames())

            If SerialPort.GetPortNames.GetLongLength(0) > 0 Then
                For i = 0 To SerialPort.GetPortNames.GetLongLength(0) - 1
                    端口UToolStripMenuItem.DropDownItems.Add(SerialPort.GetPortNames()(i))
                Next
            End If

            ' The count is always at least one, because "USB" has just been added.
            If ToolStripSplitButton_port.Items.Count > 0 Then '有可用串口
                ' With no saved port, the first entry ("USB") is selected.
                If Len(InitValue(2)) = 0 Then
                    ToolStripSplitButton_port.SelectedIndex = 0
                    端口UToolStripMenuItem.DropDownItems.Item(0).Select()
                Else
                    ' A saved port that is no longer present leaves SelectedItem as Nothing, so
                    ' selection falls back to "USB". A change of selection raises
                    ' SelectedIndexChanged, which stores the name and calls OpenCom.
                    ToolStripSplitButton_port.SelectedItem = (InitValue(2))
                    If ToolStripSplitButton_port.SelectedItem Is Nothing Then
                        ToolStripSplitButton_port.SelectedIndex = 0
                    End If
                End If
                ' The explicit OpenCom call runs only while USB_Com is False.
                If USB_Com = False Then
                    OpenCom()
                End If
            End If
        Catch ex As Exception
            ' After any error while listing or selecting, the lists fall back to the first entry,
            ' "USB".
            ToolStripSplitButton_port.SelectedIndex = 0
            端口UToolStripMenuItem.DropDownItems.Item(0).Select()
        End Try
    End Sub
    ''' <summary>
    ''' 设置串口号
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 端口UToolStripMenuItem_DropDownItemClicked_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownItemClicked
        ' The highlighted menu entry's index is copied to the split button, using the matching
        ' order built in ComCheck.
        Dim i As Byte
        For i = 0 To 端口UToolStripMenuItem.DropDownItems.Count
            If 端口UToolStripMenuItem.DropDownItems.Item(i).Selected = True Then
                ToolStripSplitButton_port.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' When the menu opens, the entry that matches the split button's current index is highlighted.
    ''' </summary>
    Private Sub 端口UToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownOpening
        端口UToolStripMenuItem.DropDownItems.Item(ToolStripSplitButton_port.SelectedIndex).Select() '选择子菜单时，在父菜单下选择相应子菜单
    End Sub

    ''' <summary>
    ''' Each port change is stored in InitValue(2) and reopened through OpenCom. The module address
    ''' box is hidden for "USB" and shown for serial ports.
    ''' </summary>
    Private Sub ToolStripSplitButton1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton_port.SelectedIndexChanged
        InitValue(2) = ToolStripSplitButton_port.Text
        If InitValue(2) = "USB" Then
            ToolStripLabel_moduleAddress.Visible = False
            ToolStripTextBox_moduleAddress.Visible = False
        Else
            ToolStripLabel_moduleAddress.Visible = True
            ToolStripTextBox_moduleAddress.Visible = True
        End If
        OpenCom()
    End Sub

    ''' <summary>
    ''' 设置波特率
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripMenuItemNum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, _
        ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, _
        ToolStripMenuItem4.Click, ToolStripMenuItem5.Click
        Dim Num As ToolStripMenuItem
        ' Baud rate applies only to serial ports; when "USB" is chosen the click is ignored and no
        ' check mark changes.
        If InitValue(2) = "USB" Then
            Exit Sub
        Else
            Num = sender
            ' The port is closed before the new rate is set, and this handler does not reopen it.
            If COM.IsOpen Then COM.Close()
            ToolStripMenuItem1.Checked = False
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ' The clicked item is matched by Name. Exactly one of the five rates (2400 to 38400)
            ' is checked, and the same rate goes to COM and to InitValue(3).
            Select Case Num.Name
                Case ToolStripMenuItem1.Name
                    COM.BaudRate = 2400
                    InitValue(3) = 2400
                    ToolStripMenuItem1.Checked = True
                Case ToolStripMenuItem2.Name
                    COM.BaudRate = 4800
                    InitValue(3) = 4800
                    ToolStripMenuItem2.Checked = True
                Case ToolStripMenuItem3.Name
                    COM.BaudRate = 9600
                    InitValue(3) = 9600
                    ToolStripMenuItem3.Checked = True
                Case ToolStripMenuItem4.Name
                    COM.BaudRate = 19200
                    InitValue(3) = 19200
                    ToolStripMenuItem4.Checked = True
                Case ToolStripMenuItem5.Name
                    COM.BaudRate = 38400
                    InitValue(3) = 38400
                    ToolStripMenuItem5.Checked = True
            End Select
            ' Every rate change also sets 8 data bits and 2 stop bits.
            COM.DataBits = 8
            COM.StopBits = StopBits.Two
        End If
    End Sub

#End Region

#Region " 主程序 "

    Private Sub TmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrMain.Tick
        Try
            ' While the download window is shown, the tick returns at once. The Finally block
            ' still runs on this Exit Sub, so the timer keeps ticking without calling ALC404_Main.
            If NorleNix.Common.warnFrmShow Then

                Exit Sub
            End If
            ' The timer is stopped for the rest of the tick, so a long ALC404_Main step or a modal
            ' question does not start overlapping ticks; Finally starts it again.
            TmrMain.Stop()
            ' Com_Refresh is a one-shot request: it is cleared and the port is reopened once, and
            ' the result of OpenCom is not acted on.
            If NorleNix.Common.Com_Refresh Then '刷新串口触发
                NorleNix.Common.Com_Refresh = False
                If OpenCom() = False Then

                End If
            End If
            ' One step of the module communication runs on each tick; the error flags tested next
            ' come from this step or from earlier ones.
            Call ALC404_Main()
            ' On a communication error, ticks slow to 500 ms and reading and writing the
            ' configuration are disabled.
            If ComData_Err Or Com_Err Then

                TmrMain.Interval = 500
                With ToolStripStatusLabel2 '工具条的通信状态
                    .Text = Info(info_Text.未连接)

                    ToolStripButton_readConfig.Enabled = False '不允许读配置

                    ToolStripButton_writeConfig.Enabled = False '不允许写配置
                    写入配置WToolStripMenuItem.Enabled = False '不允许写配置

                    读取配置RToolStripMenuItem.Enabled = False '不允许读配置

                    ' The label's Tag flips between 0 and 1 on each slow tick, so the status icon
                    ' alternates between the two images every 500 ms.
                    If .Tag = 1 Then
                        .Image = My.Resources.通讯连接
                        .Tag = 0
                    Else
                        .Image = My.Resources.通讯故障
                        .Tag = 1
                    End If
                End With

                ' If a read-mode or write request was under way when the error came, its progress
                ' bar and cancel button are hidden.
                If (ComCmd.RModeConfig Or ComCmd.WConfig) Then
                    ToolStripProgressBar1.Visible = False
                    Button_cancel.Visible = False
                End If

                ToolStripStatusLabel_alarm.Visible = False '通讯故障或校准模式下，隐藏报警信息

            Else
                ' While connected, ticks run every 5 ms, or every 100 ms when WorkNum is 2.
                If WorkNum <> 2 Then
                    TmrMain.Interval = 5
                Else
                    TmrMain.Interval = 100
                End If
                '工具条的通信状态
                ToolStripStatusLabel2.Text = Info(info_Text.已连接)
                ToolStripStatusLabel2.Image = My.Resources.通讯正常
                ToolStripButton_readConfig.Enabled = True                '读配置
                读取配置RToolStripMenuItem.Enabled = True                   '读配置
                ToolStripButton_writeConfig.Enabled = True              '写配置
                写入配置WToolStripMenuItem.Enabled = True                   '写配置

                ' The first time an ALC404 connection works, the user is asked once whether to
                ' read the configuration. FirstConnect is set whatever the answer, so the question
                ' does not come back on later ticks.
                If ControlType = ContrType.ALC404 Then
                    If (FirstConnect = False) Then
                        If (MsgBox(Info(info_Text.通讯已连接是否读取配置), MsgBoxStyle.OkCancel + MsgBoxStyle.Information) = MsgBoxResult.Ok) Then
                            ' Accepting sets the same flags as the read configuration button.
                            ComCmd.RConfig = True
                            WorkNum = 4
                            ToolStripProgressBar1.Value = 0
                            ToolStripProgressBar1.Visible = True
                        End If
                        FirstConnect = True
                    End If
                End If

            End If
        Catch ex As Exception

        Finally
            ' Exceptions are discarded and the timer is always restarted, so one failed step does
            ' not stop the communication loop.
            TmrMain.Start()
        End Try


    End Sub

    ''' <summary>
    ''' 通讯及负载故障报警
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TmrAlarm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrAlarm.Tick
        ' The error flag is copied from Define into NorleNix.Common each tick before it is
        ' tested.
        NorleNix.Common.ComData_Err = Define.ComData_Err
        ' A communication error hides the alarm label, since no panel state is available then.
        If NorleNix.Common.ComData_Err Then
            ToolStripStatusLabel_alarm.Visible = False

        ElseIf ControlType = ContrType.ALC404 Then '404面板、模块

            '工具条的面板状态
            With ToolStripStatusLabel_alarm
                ' Each alarm type flips Visible on every tick, so the label flashes at the
                ' TmrAlarm interval. Red is for shutdown, purple for both trip types and yellow
                ' for warnings.
                Select Case NorleNix.Common.AlarmType
                    Case _AlarmType.报警停机 '停机闪烁
                        If .Visible Then .Visible = False Else .Visible = True
                        .Text = Info(info_Text.停机报警)
                        .ForeColor = Color.White
                        .BackColor = Color.Red
                    Case _AlarmType.跳闸停机 '跳闸停机闪烁
                        If .Visible Then .Visible = False Else .Visible = True
                        .Text = Info(info_Text.跳闸停机)
                        .ForeColor = Color.White
                        .BackColor = Color.Purple
                    Case _AlarmType.警告 '警告闪烁
                        If .Visible Then .Visible = False Else .Visible = True
                        .Text = Info(info_Text.警告报警)
                        .ForeColor = Color.Black
                        .BackColor = Color.Yellow
                    Case _AlarmType.不停机 '跳闸不停机闪烁
                        If .Visible Then .Visible = False Else .Visible = True
                        .Text = Info(info_Text.跳闸不停机)
                        .ForeColor = Color.White
                        .BackColor = Color.Purple
                    ' Any other alarm value clears and hides the label, which stops the flashing.
                    Case Else
                        .Text = ""
                        .Visible = False
                End Select

            End With
        End If


    End Sub

#End Region

#Region "帮助菜单"

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        OpenHelp()
    End Sub


    Public Sub OpenHelp()
        Dim strPath As String = ""
        ' Language 0 opens the Chinese help file; 1 and every other value open the English one,
        ' both from the program folder.
        Select Case InitValue(1)
            Case 0 '中文
                strPath = Application.StartupPath & "\" & "Help_CN.chm"
            Case 1 '英文
                strPath = Application.StartupPath & "\" & "Help_US.chm"
            Case Else
                strPath = Application.StartupPath & "\" & "Help_US.chm"
        End Select
        Help.ShowHelp(Me, strPath)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(Application.ProductName & "  V" & Application.ProductVersion, MsgBoxStyle.Information, Info(info_Text.关于))
    End Sub

    ''' <summary>
    ''' 在线更新: opens the update address (My.Settings.UpdateUrl) with the system's default
    ''' handler once it answers.
    ''' </summary>
    Private Sub 在线更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线更新ToolStripMenuItem.Click
        ' The update address is tested with a request that has a 5-second timeout. Its response is
        ' closed straight away, and the address is launched only if that request did not throw.
        Try
            Dim request As Net.WebRequest = Net.WebRequest.Create(My.Settings.UpdateUrl)
            request.Timeout = 5000
            request.GetResponse().Close()
            Process.Start(My.Settings.UpdateUrl)
        Catch ex As Net.WebException When ex.Status = Net.WebExceptionStatus.Timeout
            MsgBox(Info(info_Text.网络连接超时), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        Catch ex As Exception
            MsgBox(Info(info_Text.网络检测失败), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 读取配置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_readConfig.Click _
        , 读取配置RToolStripMenuItem.Click
        ' Only state is set here (the read request flag, WorkNum 4 and an empty visible progress
        ' bar); no data is exchanged in this handler.
        ComCmd.RConfig = True
        WorkNum = 4
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
    End Sub

    ''' <summary>
    ''' 写配置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写入配置WToolStripMenuItem.Click, ToolStripButton_writeConfig.Click
        ' The write request flag is set in both NorleNix.Common and Define, and only when the
        ' confirmation dialog returns OK.
        If tempWarnfr.ShowDialog() = DialogResult.OK Then
            NorleNix.Common.ComCmd.WConfig = True
            Define.ComCmd.WConfig = True
        End If
        WorkNum = 5


    End Sub

    ''' <summary>
    ''' 选项-模块-ALC404
    ''' </summary>
    Private Sub ALC404ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALC404ToolStripMenuItem.Click
        ' Choosing the model stores its name and rebuilds the tree in the current language.
        InitValue(0) = "ALC404"
        ALC404ToolStripMenuItem.Checked = True
        Call TreeLanguage()
    End Sub

    ''' <summary>
    ''' 操作权限: 1 = technician 1, 2 = technician 2, 3 = engineer; Init.ini keeps them.
    ''' </summary>
    Private Sub 操作权限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作权限ToolStripMenuItem.Click
        Dim user As String
        Dim newPW As String
        user = InputBox(IIf(InitValue(1) = 0, "1 技术员1    2 技术员2    3 工程师", "1 Technician1    2 Technician2    3 Engineer"), 操作权限ToolStripMenuItem.Text)
        ' Only "1", "2" or "3" go on; a cancelled InputBox returns an empty string and leaves here
        ' too.
        If user <> "1" And user <> "2" And user <> "3" Then
            Exit Sub
        End If
        ' The choice picks a cell in OperatePW: 1 gives (0,0), 2 gives (0,1) and 3 gives (1,0).
        Dim i As Integer = IIf(user = "3", 1, 0)
        Dim j As Integer = IIf(user = "2", 1, 0)
        ' The current password of the chosen level must match exactly before a new one is
        ' accepted.
        If InputBox(IIf(InitValue(1) = 0, "当前密码", "Current password"), 操作权限ToolStripMenuItem.Text) <> OperatePW(i, j) Then
            MsgBox(Info(info_Text.密码错误或无权操作), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Exit Sub
        End If
        newPW = InputBox(IIf(InitValue(1) = 0, "新密码", "New password"), 操作权限ToolStripMenuItem.Text)
        ' The new password must be typed twice the same. An empty password is accepted if both
        ' entries are empty.
        If InputBox(IIf(InitValue(1) = 0, "再次输入新密码", "New password again"), 操作权限ToolStripMenuItem.Text) <> newPW Then
            MsgBox(Info(info_Text.密码输入不一致), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Exit Sub
        End If
        ' Only the in-memory table changes here; nothing is written in this handler.
        OperatePW(i, j) = newPW
    End Sub

    ''' <summary>
    ''' 取消 stops a configuration write at its next word.
    ''' </summary>
    Private Sub Button_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cancel.Click
        If MsgBox(Info(info_Text.确定要取消), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Ok Then
            ' OK sets CancelFlag to 0; Cancel leaves it as it was.
            CancelFlag = 0
        End If
    End Sub

    ''' <summary>
    ''' 更新连接端口列表
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_refreshPort.Click
        ' Refreshing rebuilds both port lists and reselects the saved port, as at startup.
        ComCheck()
    End Sub
#Region "中英文语言设置主窗体全部控件"
    ''' <summary>
    ''' Both Chinese menu items share this handler, and the check marks are set so one language is
    ''' checked in each menu pair.
    ''' </summary>
    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文ToolStripMenuItem.Click, 中文ToolStripMenuItem1.Click
        Dim i As Integer
        Try
            '语言单选
            英文ToolStripMenuItem.Checked = False '英文
            中文ToolStripMenuItem.Checked = True '中文
            英文ToolStripMenuItem1.Checked = False '英文
            中文ToolStripMenuItem1.Checked = True '中文
            ' The current child form is closed before any texts change; only the calibration form
            ' is shown again below.
            fr.Close()
            InitValue(1) = 0
            NorleNix.Common.Language = _Language.简体中文
            Button_toolBox.Image = My.Resources.C_tools
            ' Before LFlag is set (the startup call), only the tree and control texts change.
            ' Later calls also reload the ten configuration strings and select node 0.
            If LFlag = False Then

                If InitValue(0) = "ALC404" Then
                    Call TreeLanguage()
                End If
                changeLanguage("zh-CN", Me)
            Else
                If InitValue(0) = "ALC404" Then
                    Call TreeLanguage()
                End If
                changeLanguage("zh-CN", Me)
                ' Indexes 0 to 9 are copied from the Chinese tables into the working tables, both
                ' the plain and the display versions.
                For i = 0 To 9
                    Config_string_define(i) = Config_string_define_CN(i)
                    Config_string_define_dis(i) = Config_string_define_CN_dis(i)
                Next

                ' If the closed form was the calibration form, it is shown again as a maximized
                ' MDI child without a control box and with a Chinese title.
                If fr.Name = "Frm_Calibrate_VoltCurrent" Then
                    fr = Frm_Calibrate_VoltCurrent
                    fr.Text = "数据校准"
                    Label_windowTitle.Text = "数据校准"
                    Me.Text = InitValue(0)
                    fr.AutoScroll = True
                    fr.AutoSize = False
                    fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    fr.MdiParent = Me
                    fr.ControlBox = False
                    fr.WindowState = FormWindowState.Maximized
                    fr.Show()
                End If

                TreeView1.Nodes(0).Expand()
                TreeView1.SelectedNode = TreeView1.Nodes(0)
            End If


            ' The side panel keeps its collapsed or expanded state across the language change.
            ' Collapsing saves the current width in Panel1_With and narrows the panel to 22;
            ' expanding restores the saved width.
            If tools_bool = True Then
                Panel3.Visible = False
                Splitter2.Visible = False
                Panel1_With = Panel1.Width
                Panel1.Width = 22
                Panel2.Visible = True
                Button_retract.Text = ">"
            Else
                Button_retract.Text = "<"
                Panel2.Visible = False
                Panel1.Width = Panel1_With
                Panel3.Visible = True
                Splitter2.Visible = True
            End If

        Catch ex As Exception
            ' Any error while switching is shown in a message box, and the rest of the switch is
            ' skipped.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This mirrors the Chinese handler with en-US, the US string tables, English titles and
    ''' language 1; a change to one handler needs the same change in the other.
    ''' </summary>
    Private Sub 英文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英文ToolStripMenuItem.Click, 英文ToolStripMenuItem1.Click
        Dim i As Integer
        Try

            英文ToolStripMenuItem.Checked = True
            中文ToolStripMenuItem.Checked = False
            英文ToolStripMenuItem1.Checked = True
            中文ToolStripMenuItem1.Checked = False
            ' The child form is closed first here as well, and only the calibration form comes
            ' back.
            fr.Close()
            InitValue(1) = 1
            NorleNix.Common.Language = _Language.英文
            Button_toolBox.Image = My.Resources.E_tools
            If LFlag = False Then

                If InitValue(0) = "ALC404" Then
                    Call TreeLanguage()
                End If
                changeLanguage("en-US", Me)
            Else
                If InitValue(0) = "ALC404" Then
                    Call TreeLanguage()
                End If
                changeLanguage("en-US", Me)
                ' The ten working strings and their display forms are taken from the US tables.
                For i = 0 To 9
                    Config_string_define(i) = Config_string_define_US(i)
                    Config_string_define_dis(i) = Config_string_define_US_dis(i)
                Next
                ' The calibration form, if it was the one closed, is shown again with the English
                ' title "Data Adjust".
                If fr.Name = "Frm_Calibrate_VoltCurrent" Then
                    fr = Frm_Calibrate_VoltCurrent
                    fr.Text = "Data Adjust"
                    Label_windowTitle.Text = "Data Adjust"
                    Me.Text = InitValue(0)
                    fr.AutoScroll = True
                    fr.AutoSize = False
                    fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    fr.MdiParent = Me
                    fr.ControlBox = False
                    fr.WindowState = FormWindowState.Maximized
                    fr.Show()
                End If

                TreeView1.Nodes(0).Expand()
                TreeView1.SelectedNode = TreeView1.Nodes(0)
            End If

            ' This panel state handling is the same as in the Chinese handler, using Panel1_With
            ' as the width store.
            If tools_bool = True Then
                Panel3.Visible = False
                Splitter2.Visible = False
                Panel1_With = Panel1.Width
                Panel1.Width = 22
                Panel2.Visible = True
                Button_retract.Text = ">"
            Else
                Button_retract.Text = "<"
                Panel2.Visible = False
                Panel1.Width = Panel1_With
                Panel3.Visible = True
                Splitter2.Visible = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "导航树"
    ''' <summary>
    ''' Rebuilds TreeView1 in the language of InitValue(1): node 0 holds the configuration pages,
    ''' node 1 the monitoring pages, and the calibration branch (node 2, added by Ctrl+J Ctrl+Z) is
    ''' kept when it is there. The tags are those TreeViewEvents dispatches.
    ''' </summary>
    Friend Sub TreeLanguage()
        ' cn is read once, so the top-level texts and the relabeled calibration nodes follow the
        ' same language.
        Dim cn As Boolean = (InitValue(1) = 0)
        Dim adjust As TreeNode = Nothing
        Dim node As TreeNode
        Dim i As Integer

        ' Sensor_Tree_display runs before any nodes are built, ahead of reading the sensor name
        ' tables in the loop below.
        Sensor_Tree_display()
        ' The calibration branch is held by reference, so it survives Nodes.Clear and is added
        ' back last at index 2.
        If TreeView1.Nodes.Count > 2 Then
            adjust = TreeView1.Nodes(2)
        End If
        TreeView1.BeginUpdate()
        ' Mono selects the next node while the selected one is removed; no page opens for that.
        RemoveHandler TreeView1.AfterSelect, AddressOf TreeView1_AfterSelect
        TreeView1.Nodes.Clear()

        ' The configuration parent has no tag; only its children carry page tags.
        node = TreeView1.Nodes.Add(If(cn, "模块配置", "Edit Config"))
        AddTreeNode(node.Nodes, "定时器设置", "Timers", &H100000)
        AddTreeNode(node.Nodes, "发动机设置", "Engine", &H101000)
        AddTreeNode(node.Nodes, "电池设置", "Battery", &H101100)
        AddTreeNode(node.Nodes, "转速设置", "Speed", &H101200)
        AddTreeNode(node.Nodes, "发电机选项", "Generator Options", &H102000)
        AddTreeNode(node.Nodes, "发电机电压", "Generator Voltage", &H102100)
        AddTreeNode(node.Nodes, "发电机频率", "Generator Frequency", &H102200)
        AddTreeNode(node.Nodes, "市电选项", "Mains Options", &H102500)
        AddTreeNode(node.Nodes, "市电电压", "Mains Voltage", &H102600)
        AddTreeNode(node.Nodes, "市电频率", "Mains Frequency", &H102700)
        AddTreeNode(node.Nodes, "负载设置", "Loads", &H103000)
        ' The three sensor pages get tags &H104000, &H104100 and &H104200 for i = 0, 1 and 2, and
        ' take their names from the sensor name tables.
        For i = 0 To 2
            AddTreeNode(node.Nodes, Sensor_String_C(i), Sensor_String_E(i), &H104000 + &H100 * i)
        Next
        AddTreeNode(node.Nodes, "ECU水温", "ECU Water Temp.", &H104300)
        AddTreeNode(node.Nodes, "ECU油压", "ECU Oil Pressure", &H104400)
        AddTreeNode(node.Nodes, "输入口设置", "Inputs", &H105000)
        AddTreeNode(node.Nodes, "输出口设置", "Outputs", &H106000)
        AddTreeNode(node.Nodes, "定时开机", "Scheduled Start", &H107000)
        AddTreeNode(node.Nodes, "日出日落", "Sunrise/Sunset", &H108000)
        AddTreeNode(node.Nodes, "模块设置", "Module", &H109000)
        AddTreeNode(node.Nodes, "SPN设置", "SPN", &H109001)

        ' The monitoring parent shares the tag &H110000 with its first child, "Status".
        node = AddTreeNode(TreeView1.Nodes, "模块监控", "Module Monitoring", &H110000)
        AddTreeNode(node.Nodes, "运行状态", "Status", &H110000)
        AddTreeNode(node.Nodes, "电参量", "Electrical Values", &H111000)
        AddTreeNode(node.Nodes, "事件记录", "Event Log", &H112000)

        ' A kept calibration branch is relabeled in place, with every child titled "Data Adjust"
        ' in the current language, and its tags stay unchanged.
        If adjust IsNot Nothing Then
            adjust.Text = If(cn, "模块校准", "Module Adjust")
            For Each node In adjust.Nodes
                node.Text = If(cn, "数据校准", "Data Adjust")
            Next
            TreeView1.Nodes.Add(adjust)
        End If
        ' The selection handler is attached again before EndUpdate, so later user selections open
        ' pages as usual.
        AddHandler TreeView1.AfterSelect, AddressOf TreeView1_AfterSelect
        TreeView1.EndUpdate()
    End Sub

    ''' <summary>
    ''' Picks the text by InitValue(1) (0 gives Chinese, anything else English), stores the Integer
    ''' tag and returns the new node so children can be added to it.
    ''' </summary>
    Private Function AddTreeNode(ByVal nodes As TreeNodeCollection, ByVal textC As String, ByVal textE As String, ByVal tag As Integer) As TreeNode
        AddTreeNode = nodes.Add(If(InitValue(1) = 0, textC, textE))
        AddTreeNode.Tag = tag
    End Function
#End Region
End Class
