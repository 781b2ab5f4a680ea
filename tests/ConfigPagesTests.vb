' Mono's WinForms crashed the test host now and then (3 runs in 7) while these forms were shown
' beside tests of another collection on other threads; run the collections one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Pages open on a known IndataConfig; a control is changed through the page's own controls
' (found by name), and closing the page writes the words back.
<Collection("Globals")>
Public Class ConfigPagesTests

    Private Shared Function Page(Of T As {Form, New})(ByVal language As String) As T
        Define.InitValue(1) = language
        Define.ReadWriteFlag = 0
        Dim f As New T
        f.Show()
        Return f
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub MainsVoltageLimitsRoundTripFromWord424()
        Define.IndataConfig = New UInt16(879) {}
        Dim w() As UInt16 = {1, 120, 115, 5, 1, 80, 85, 10}
        w.CopyTo(Define.IndataConfig, 424)
        Define.IndataConfig(416) = 230
        Define.IndataConfig(433) = 999     ' frequency words are not this page's
        Define.Tag_treeview = &H102600
        Dim f = Page(Of Frm_Mains)("0")
        Assert.Equal("120%(276V)", Ctl(Of Label)(f, "Label_value_OL_Warn").Text)
        Assert.Equal("市电欠压警告", Ctl(Of CheckBox)(f, "CheckBox_UL_Warn").Text)
        Ctl(Of NumericUpDown)(f, "NumericUpDown_UL_WarnReturn").Value = 90
        f.Close()
        Assert.Equal(New UInt16() {1, 120, 115, 5, 1, 80, 90, 10}, Define.IndataConfig.Skip(424).Take(8).ToArray())
        Assert.Equal(CUShort(999), Define.IndataConfig(433))
    End Sub

    ' The basic generator page keeps its transient delay, in tenths of a second, in word 104.
    <Fact>
    Public Sub GensTransientDelayRoundTripsWord104()
        TestGlobals.Reset()
        Define.IndataConfig(104) = 25
        Define.Tag_treeview = &H102000
        Dim f = Page(Of Frm_Gens)("1")
        Assert.Equal("2.5", Ctl(Of Label)(f, "Label_value_transientDelay").Text)
        Ctl(Of NumericUpDown)(f, "NumericUpDown_transientDelay").Value = 4.5D
        f.Close()
        Assert.Equal(CUShort(45), Define.IndataConfig(104))
    End Sub

    <Fact>
    Public Sub TimerStartKeepsMinutesOfTheDayAndCustomSlots()
        Define.IndataConfig = New UInt16(879) {}
        Define.IndataConfig(353) = 3
        Define.IndataConfig(355) = 15
        Define.IndataConfig(356) = 1080
        Define.IndataConfig(357) = 90
        Define.IndataConfig(358 + 3 * 15) = 6
        Define.IndataConfig(359 + 3 * 15) = 450
        Define.IndataConfig(360 + 3 * 15) = 120
        Dim f = Page(Of Frm_TimerStart)("1")
        Assert.Equal("18:00", Ctl(Of Label)(f, "Label_value_startTime").Text)
        Assert.Equal("1h 30min ", Ctl(Of Label)(f, "Label_value_runTime").Text)
        Ctl(Of NumericUpDown)(f, "NumericUpDown_startTime").Value = 1095
        Assert.Equal("18:15", Ctl(Of Label)(f, "Label_value_startTime").Text)
        f.Close()
        Assert.Equal(CUShort(1095), Define.IndataConfig(356))
        Assert.Equal(New UInt16() {3, 0, 15, 1095, 90}, Define.IndataConfig.Skip(353).Take(5).ToArray())
        Assert.Equal(New UInt16() {6, 450, 120}, Define.IndataConfig.Skip(403).Take(3).ToArray())
    End Sub

    ' Word 160 is sent only when IFWriteContrPassword is set: closing untouched leaves it clear,
    ' changing the password sets it.
    <Fact>
    Public Sub ModulePasswordChangeAllowsItsWrite()
        Define.IndataConfig = New UInt16(879) {}
        Dim w() As UInt16 = {3, 1, 2, 1234, 1, 5, 0, 600}
        w.CopyTo(Define.IndataConfig, 157)
        Define.IFWriteContrPassword = False
        Page(Of Frm_Module)("1").Close()
        Assert.False(Define.IFWriteContrPassword)
        Assert.Equal(w, Define.IndataConfig.Skip(157).Take(8).ToArray())
        Dim f = Page(Of Frm_Module)("1")
        Ctl(Of NumericUpDown)(f, "NumericUpDown_password").Value = 4321
        f.Close()
        Assert.True(Define.IFWriteContrPassword)
        Assert.Equal(CUShort(4321), Define.IndataConfig(160))
    End Sub

    ' A stored address 0 is outside the slider's 1-254: ReadValue stops there and shows the read
    ' error box instead of failing; the later controls keep their defaults.
    <Fact>
    Public Sub ModuleWordOutOfRangeShowsTheReadError()
        Define.IndataConfig = New UInt16(879) {}
        Define.IndataConfig(158) = 1
        Using answer As New MsgBoxAnswer
            Dim f = Page(Of Frm_Module)("0")
            Assert.EndsWith(ParaSet.info_Text_C(ParaSet.info_Text.读取配置数据错误), answer.Texts.Single())
            Assert.Equal(-1, Ctl(Of ComboBox)(f, "ComboBox_language").SelectedIndex)
            f.Dispose()
        End Using
    End Sub

    ' A rated current of 0 is below the slider's 5-6000: the read error box shows once, and the
    ' page's later words still load, so closing writes them back unchanged.
    <Fact>
    Public Sub LoadsWordOutOfRangeKeepsTheOtherWords()
        TestGlobals.Reset()
        Define.IndataConfig(139) = 0
        Dim before = Define.IndataConfig.Skip(140).Take(17).ToArray()
        Using answer As New MsgBoxAnswer
            Page(Of Frm_Loads)("1").Close()
            Assert.Single(answer.Texts)
        End Using
        Assert.Equal(before, Define.IndataConfig.Skip(140).Take(17).ToArray())
    End Sub
End Class
