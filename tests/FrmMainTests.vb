''' <summary>
''' The main window's jobs: the navigation tree, New, Save and Open, and cancelling a write.
''' </summary>
<Collection("Globals")>
Public Class FrmMainTests

    Private ReadOnly frm As FrmMain

    ''' <summary>
    ''' xUnit builds a new instance for each fact, so Reset runs before every one; the Globals
    ''' collection keeps these classes from running in parallel over the shared Define state.
    ''' </summary>
    Public Sub New()
        TestGlobals.Reset()
        frm = ALC404.My.MyProject.Forms.FrmMain
    End Sub

    ''' <summary>
    ''' Flattens the tree in pre-order: each node's Tag as an Integer, untagged nodes skipped, then
    ''' its children's tags. An untagged parent whose child holds &amp;H121000 yields
    ''' {&amp;H121000}.
    ''' </summary>
    Private Shared Function Tags(ByVal nodes As TreeNodeCollection) As IEnumerable(Of Integer)
        Return nodes.Cast(Of TreeNode)().SelectMany(Function(n) If(n.Tag Is Nothing, {}, {CInt(n.Tag)}).Concat(Tags(n.Nodes)))
    End Function

    <Fact>
    Public Sub TreeHoldsEveryPageInTheCurrentLanguage()
        ' FrmMain_Load clears the designer's nodes before the first rebuild.
        frm.TreeView1.Nodes.Clear()
        ' Blanked so the assertion below proves the click writes the name back.
        Define.InitValue(0) = ""
        frm.ALC404ToolStripMenuItem.PerformClick()
        Assert.Equal("ALC404", Define.InitValue(0))
        ' Distinct and OrderBy compare the 25 tags as a sorted set, ignoring tree order and
        ' repeats.
        Assert.Equal({&H100000, &H101000, &H101100, &H101200, &H102000, &H102100, &H102200, &H102500, &H102600, &H102700,
                      &H103000, &H104000, &H104100, &H104200, &H104300, &H104400, &H105000, &H106000, &H107000, &H108000,
                      &H109000, &H109001, &H110000, &H111000, &H112000}, Tags(frm.TreeView1.Nodes).Distinct().OrderBy(Function(t) t))
        ' Reset's InitValue(1) of 1 gives these English texts.
        Assert.Equal("Edit Config", frm.TreeView1.Nodes(0).Text)
        Assert.Equal(&H110000, frm.TreeView1.Nodes(1).Tag)
        Assert.Equal("Engine Temp.", frm.TreeView1.Nodes(0).Nodes(11).Text)

        ' The calibration branch survives a rebuild, in the new language.
        frm.TreeView1.Nodes.Add("Module Adjust").Nodes.Add("Data Adjust").Tag = &H121000
        ' With 0, TreeLanguage relabels in simplified Chinese; the third name is the branch added
        ' above.
        Define.InitValue(1) = 0
        frm.TreeLanguage()
        Assert.Equal({"模块配置", "模块监控", "模块校准"}, frm.TreeView1.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.Equal(&H121000, frm.TreeView1.Nodes(2).Nodes(0).Tag)
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesBackTheConfiguration()
        Dim file As String = IO.Path.GetTempFileName()
        ' These indexes fall in the three ranges compared after reopening.
        Define.IndataConfig(5) = 42
        Define.IndataConfig(439) = 7
        Define.IndataConfig(645) = 3
        Define.IndataConfig(770) = 9
        Define.Config_string_define_US(1) = "Door"
        Define.Config_string_SPN_US(2) = "Fan"
        Dim saved = Define.IndataConfig.Clone()
        Using answer As New MsgBoxAnswer
            frm.WriteFile(file)
            Assert.Equal({ParaSet.info_Text_E(ParaSet.info_Text.文件保存成功)}, answer.Texts)
        End Using

        Define.IndataConfig = New UInt16(879) {}
        Define.Config_string_define_US(1) = ""
        Define.Config_string_SPN_US(2) = ""
        frm.OpenFile(file)
        ' Range(0, 440) covers 0–439, Range(640, 20) 640–659 and Range(760, 20) 760–779; other
        ' words go unchecked.
        For Each i In Enumerable.Range(0, 440).Concat(Enumerable.Range(640, 20)).Concat(Enumerable.Range(760, 20))
            Assert.Equal(saved(i), Define.IndataConfig(i))
        Next
        Assert.Equal("Door", Define.Config_string_define_US(1))
        ' Only the _US strings were saved, yet the current-language copy is filled too, since
        ' Reset selects English.
        Assert.Equal("Door", Define.Config_string_define(1))
        Assert.Equal("Fan", Define.Config_string_SPN_US(2))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub NewRestoresTheDefaultsOnlyWhenConfirmed()
        Define.IndataConfig(5) = 42
        ' Cancel leaves the edited word alone; OK restores all of InitConfig and clears
        ' ReadWriteFlag.
        Using New MsgBoxAnswer(DialogResult.Cancel)
            frm.ALC404ToolStripMenuItem2.PerformClick()
        End Using
        Assert.Equal(42US, Define.IndataConfig(5))
        Using New MsgBoxAnswer(DialogResult.OK)
            frm.ALC404ToolStripMenuItem2.PerformClick()
        End Using
        Assert.Equal(Define.InitConfig, Define.IndataConfig)
        Assert.Equal(0, Define.ReadWriteFlag)
    End Sub

    <Fact>
    Public Sub CancelStopsAWrite()
        Using pty As New PtyPair("alc-cancel"), answer As New MsgBoxAnswer(DialogResult.OK)
            pty.Connect()
            Dim log As New List(Of Byte())
            ' Replies lag 10 ms each, so the write is still running when the 1 ms timer fires.
            pty.Serve(log, 10)
            ' 101 words made to differ from the module copy give WriteConfig 101 writes.
            For i = 0 To 100
                Define.IndataConfig(i) = Define.ModConfig(i) + 1US
            Next
            ' The click lands while WriteConfig waits for the first replies.
            Dim click As New Timer With {.Interval = 1}
            ' The timer stops first so the cancel runs once; the handler is private, hence
            ' reflection.
            AddHandler click.Tick, Sub()
                                       click.Stop()
                                       GetType(FrmMain).GetMethod("Button_cancel_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, EventArgs.Empty})
                                   End Sub
            click.Start()
            Assert.False(ALC404_MainF.WriteConfig())
            ' Between 1 and 100 requests shows the write began and stopped early; the cancel
            ' leaves CancelFlag at 0, and it is set back to Reset's 1 before the pair closes.
            Assert.InRange(log.Count, 1, 100)
            Assert.Equal(0, Define.CancelFlag)
            Define.CancelFlag = 1
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesEveryNamedSetting()
        Dim file = Application.StartupPath + "\PrintConfigTemp.hgm"
        ' The page setup dialog opens (it needs a printer, CUPS) and is cancelled.
        Using answer As New MsgBoxAnswer(DialogResult.Cancel)
            ' Only Page Setup is logged and cancelled, yet the file is already written: the
            ' controller type, then name=value lines, 503 in all.
            frm.打印PToolStripMenuItem.PerformClick()
            Assert.Equal({"Page Setup"}, answer.Texts)
        End Using
        Dim lines = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.Equal("Controller Type=ALC404", lines(0))
        Assert.Equal(Define.ConfigString_state_E(0) & "=" & Define.IndataConfig(0), lines(1))
        Assert.Equal(503, lines.Length)
    End Sub

    ' Coil byte 0: bit 1 common warning, bit 2 shutdown, bit 3 trip; a warning wins.
    <Fact>
    Public Sub PollRaisesTheAlarmBannerOfCoilByte0()
        Dim tick = GetType(FrmMain).GetMethod("TmrAlarm_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' &H2 sets bit 1, &HC bits 2 and 3, and &H8 bit 3; &HC gives the shutdown text, so bit 2
        ' outranks bit 3.
        For Each c In {({&H2, ParaSet.info_Text.警告报警}), ({&HC, ParaSet.info_Text.停机报警}), ({&H8, ParaSet.info_Text.跳闸停机})}
            Using pty As New PtyPair("alc-alarm")
                pty.Connect()
                Dim coils(33) As Byte
                coils(0) = CByte(c(0))
                pty.Serve(New List(Of Byte()), 0, coils)
                ' One ALC404_Main pass with WorkNum 2 talks to the pair; ComData_Err staying False
                ' shows the reply was taken before the private tick sets the banner.
                Define.WorkNum = 2
                ALC404_MainF.ALC404_Main()
                Assert.False(Define.ComData_Err)
                tick.Invoke(frm, {Nothing, EventArgs.Empty})
                Assert.Equal(ParaSet.info_Text_E(c(1)), frm.ToolStripStatusLabel_alarm.Text)
            End Using
        Next
    End Sub

    ' Technician 2's password: the current one first, then the new one twice.
    <Fact>
    Public Sub PermissionChangesAnOperatorPassword()
        Define.OperatePW(0, 1) = "old"
        Using answer As New MsgBoxAnswer
            ' Consumed in order: user number, current password, then the new one twice.
            answer.Inputs.Enqueue("2") : answer.Inputs.Enqueue("old") : answer.Inputs.Enqueue("new") : answer.Inputs.Enqueue("new")
            frm.操作权限ToolStripMenuItem.PerformClick()
            Assert.Equal("new", Define.OperatePW(0, 1))
            ' Mismatched new entries change nothing; a wrong current password ends the dialog
            ' after two inputs.
            answer.Inputs.Enqueue("2") : answer.Inputs.Enqueue("new") : answer.Inputs.Enqueue("a") : answer.Inputs.Enqueue("b")
            frm.操作权限ToolStripMenuItem.PerformClick()
            answer.Inputs.Enqueue("2") : answer.Inputs.Enqueue("wrong")
            frm.操作权限ToolStripMenuItem.PerformClick()
            Assert.Equal("new", Define.OperatePW(0, 1))
            ' Filtering on "!" keeps just the two error texts, in order.
            Assert.Equal({ParaSet.info_Text_E(ParaSet.info_Text.密码输入不一致), ParaSet.info_Text_E(ParaSet.info_Text.密码错误或无权操作)},
                         answer.Texts.Where(Function(t) t.EndsWith("!")))
        End Using
    End Sub

    <Fact>
    Public Sub AboutAndOnlineUpdate()
        Using answer As New MsgBoxAnswer
            frm.AboutToolStripMenuItem.PerformClick()
            ' Nothing answers at the update address here.
            frm.在线更新ToolStripMenuItem.PerformClick()
            ' The About text starts with the name and two spaces; the update check cannot reach
            ' the network.
            Assert.StartsWith("ALC404  V", answer.Texts(0))
            Assert.Equal(ParaSet.info_Text_E(ParaSet.info_Text.网络检测失败), answer.Texts(1))
        End Using
    End Sub

End Class
