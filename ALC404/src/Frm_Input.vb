''' <summary>
''' Edits the settings of five inputs. Each input has a six-entry block in the shared IndataConfig
''' table, starting at Add_Start (273): entry 0 is the set type, entries 1 to 3 are the other three
''' list choices, and entry 4 is the delay slider value. Each input's free-text name is kept instead
''' in Config_string_define_CN or Config_string_define_US, picked by InitValue(1). Load fills the
''' lists, then ReadValue copies the table into the controls; WriteValue copies the controls back on
''' closing, and when ReadWriteFlag is 2 as Enabled changes. Changing a set type writes it at once,
''' shows or hides that input's other controls, and JC_ITEM rejects a set type above 1 that another
''' input already uses.
''' </summary>
Class Frm_Input

    ''' <summary>
    ''' Last accepted set type per input position, indexed as Input_Frm_Num - 1 + input number;
    ''' JC_ITEM scans all 51 entries. Unfilled entries stay 0, which never blocks a choice, since
    ''' only values above 1 count as duplicates.
    ''' </summary>
    Private selectindex(50) As UInt32
    ''' <summary>
    ''' First IndataConfig entry of input 1's block; the 0-based input n starts at Add_Start + 6 *
    ''' n. It must be set, as Load does, before ReadValue or WriteValue computes any address.
    ''' </summary>
    Private Add_Start As UInt32
    ''' <summary>
    ''' ReadWriteFlag works as a one-shot request: 1 reloads the controls from the table, 2 saves
    ''' the controls into the table, and any other value does nothing.
    ''' </summary>
    Private Sub Frm_Input_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged

        If ReadWriteFlag = 1 Then
            Dim al_comBox() As ComboBox = {ComboBox_string_input1, ComboBox_string_input2, ComboBox_string_input3, ComboBox_string_input4, ComboBox_string_input5}
            ReadValue()

            For Each x As ComboBox In al_comBox
                ' Names loaded empty get the gray placeholder back, the same as after Load.
                If Len(Trim(x.Text)) = 0 Then
                    x.Text = Info(info_Text.输入显示内容)
                    x.ForeColor = Color.FromArgb(124, 124, 124)
                End If
            Next
        ElseIf ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Clearing the flag keeps a later Enabled change from repeating the same read or write.
        ReadWriteFlag = 0
    End Sub
    Private Sub Frm_Input_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing always saves, so edits reach the table even without a flag 2 request. It saves
        ' while closing, as Mono has cleared the label boxes' text once the form is closed.
        WriteValue()
    End Sub
    ''' <summary>
    ''' Order matters here: the item lists must exist before ReadValue sets SelectedIndex, and
    ''' Add_Start must be set before ReadValue computes addresses.
    ''' </summary>
    Private Sub Frm_Input_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Num As Integer = 0
        ' Five boxes per input in a fixed column order (name, set type, active type, action,
        ' area), so Num Mod 5 picks the column; e.g. Num 13 is input 3's fourth box, which
        ' receives the InputRanage list.
        Dim al_comBox() As ComboBox = {ComboBox_string_input1, ComboBox_setType_input1, ComboBox_activeType_input1, ComboBox_activeAct_input1, ComboBox_activeArea_input1, _
                                       ComboBox_string_input2, ComboBox_setType_input2, ComboBox_activeType_input2, ComboBox_activeAct_input2, ComboBox_activeArea_input2, _
                                       ComboBox_string_input3, ComboBox_setType_input3, ComboBox_activeType_input3, ComboBox_activeAct_input3, ComboBox_activeArea_input3, _
                                      ComboBox_string_input4, ComboBox_setType_input4, ComboBox_activeType_input4, ComboBox_activeAct_input4, ComboBox_activeArea_input4, _
                                       ComboBox_string_input5, ComboBox_setType_input5, ComboBox_activeType_input5, ComboBox_activeAct_input5, ComboBox_activeArea_input5}
        Dim al_comBox1() As ComboBox = {ComboBox_string_input1, ComboBox_string_input2, ComboBox_string_input3, ComboBox_string_input4, ComboBox_string_input5}
        '设置下拉框初始化的
        For Each x As ComboBox In al_comBox
            ' InitValue(1) of 0 gives the _C lists and a 10-character name limit, and 1 gives the
            ' _E lists and a 20-character limit; any other value adds no items to any box.
            If CDbl(InitValue(1)) = 0 Then
                If (Num Mod 5) = 0 Then
                    x.MaxLength = 10
                    x.Items.AddRange(Input_define_C)				  '初始添加项
                End If
                If (Num Mod 5) = 1 Then
                    x.Items.AddRange(Input_C)				  '初始添加项
                End If
                If (Num Mod 5) = 2 Then
                    x.Items.AddRange(InputAv_C)				  '初始添加项
                End If
                If (Num Mod 5) = 3 Then
                    x.Items.AddRange(InputRanage_C)				  '初始添加项
                End If
                If (Num Mod 5) = 4 Then
                    x.Items.AddRange(Action_C)	  '初始添加项
                End If
            ElseIf CDbl(InitValue(1)) = 1 Then
                If (Num Mod 5) = 0 Then
                    x.MaxLength = 20
                    x.Items.AddRange(Input_define_E)				  '初始添加项
                End If
                If (Num Mod 5) = 1 Then
                    x.Items.AddRange(Input_E)				  '初始添加项
                End If
                If (Num Mod 5) = 2 Then
                    x.Items.AddRange(InputAv_E)				  '初始添加项
                End If
                If (Num Mod 5) = 3 Then
                    x.Items.AddRange(InputRanage_E)				  '初始添加项
                End If
                If (Num Mod 5) = 4 Then
                    x.Items.AddRange(Action_E)	  '初始添加项
                End If
            End If
            Num = Num + 1
        Next

        ' This is the same base that the selectindex seeding below writes out as 273.
        Add_Start = 273
        Linguister()    ' 多语言
        '如果是新建模板,则需要加载默认设置
        ReadValue()
        '判断相同的设置项已经I出现了，不能在出现
        Dim i As Integer
        ' Seeds selectindex(0) to selectindex(4) with each input's stored set type from block
        ' offset 0.
        For i = 0 To 4
            selectindex(i) = IndataConfig(273 + 6 * i + 0)
        Next
        ' Empty name boxes show the gray placeholder text, which ComboBox1_Click clears when the
        ' user clicks in.
        For Each x As ComboBox In al_comBox1
            If Len(Trim(x.Text)) = 0 Then
                x.Text = Info(info_Text.输入显示内容)
                x.ForeColor = Color.FromArgb(124, 124, 124)
            End If
        Next
    End Sub
    '设置多语言
    Private Sub Linguister()
        ' Labels are Chinese when InitValue(1) is 0 or 2 and English otherwise, while the name
        ' table chosen in ReadValue is the CN one only for 0.
        If CDbl(InitValue(1)) = 0 Then
            GroupBox_InputPortSet.Text = "输入口设置"
            Label_name_input1Delay.Text = "输入延时"
            Label_name_input2Delay.Text = "输入延时"
            Label_name_input3Delay.Text = "输入延时"
            Label_name_input4Delay.Text = "输入延时"
            Label_name_input5Delay.Text = "输入延时"
        ElseIf CDbl(InitValue(1)) = 2 Then
            GroupBox_InputPortSet.Text = "输入口设置"
            Label_name_input1Delay.Text = "输入延时"
            Label_name_input2Delay.Text = "输入延时"
            Label_name_input3Delay.Text = "输入延时"
            Label_name_input4Delay.Text = "输入延时"
            Label_name_input5Delay.Text = "输入延时"
        Else
            GroupBox_InputPortSet.Text = "Inputs Settings"
            Label_name_input1Delay.Text = "Input delay"
            Label_name_input2Delay.Text = "Input delay"
            Label_name_input3Delay.Text = "Input delay"
            Label_name_input4Delay.Text = "Input delay"
            Label_name_input5Delay.Text = "Input delay"
        End If
    End Sub
    '读取数设置数据
    Private Sub ReadValue()
        ' i counts the boxes from 0 to 24; i Mod 5 picks the column and i \ 5 the 0-based input.
        Dim i As Byte = 0
        Dim al_comBox() As ComboBox = {ComboBox_string_input1, ComboBox_setType_input1, ComboBox_activeType_input1, ComboBox_activeAct_input1, ComboBox_activeArea_input1, ComboBox_string_input2, ComboBox_setType_input2, ComboBox_activeType_input2, ComboBox_activeAct_input2, ComboBox_activeArea_input2, _
                                       ComboBox_string_input3, ComboBox_setType_input3, ComboBox_activeType_input3, ComboBox_activeAct_input3, ComboBox_activeArea_input3, ComboBox_string_input4, ComboBox_setType_input4, ComboBox_activeType_input4, ComboBox_activeAct_input4, ComboBox_activeArea_input4, _
                                       ComboBox_string_input5, ComboBox_setType_input5, ComboBox_activeType_input5, ComboBox_activeAct_input5, ComboBox_activeArea_input5}
        Dim al_trackbar() As TrackBar = {TrackBar_input1Delay, TrackBar_input2Delay, TrackBar_input3Delay, TrackBar_input4Delay, TrackBar_input5Delay}
        Dim tab_config As Byte
        Dim config_count As Byte
        Try
            For Each dd As ComboBox In al_comBox
                tab_config = i Mod 5
                config_count = (i \ 5)
                If tab_config = 1 Then
                    ' Column 1 (set type) reads block offset 0, so offsets run one behind the
                    ' column; e.g. i = 7 gives column 2 of input 1 (0-based) and reads
                    ' IndataConfig(273 + 6 + 1) = 280 into input 2's active-type box.
                    dd.SelectedIndex = IndataConfig(Add_Start + 6 * config_count + 0)
                ElseIf tab_config = 2 Then
                    dd.SelectedIndex = IndataConfig(Add_Start + 6 * config_count + 1)
                ElseIf tab_config = 3 Then
                    dd.SelectedIndex = IndataConfig(Add_Start + 6 * config_count + 2)
                ElseIf tab_config = 4 Then
                    dd.SelectedIndex = IndataConfig(Add_Start + 6 * config_count + 3)
                Else
                    ' Column 0 is the name box, filled from the string table rather than from
                    ' IndataConfig.
                    ReadValue(dd, Input_Frm_Num + config_count)
                End If
                i += 1
            Next
            '读取输入延时数据
            config_count = 0
            For Each dd As TrackBar In al_trackbar
                ' Offset 4 holds the slider value; for the third input that is IndataConfig(273 +
                ' 12 + 4) = 289.
                dd.Value = IndataConfig(Add_Start + 6 * config_count + 4)
                config_count += 1
            Next
        Catch ex As Exception
            MsgBox(Text & "   " & Info(info_Text.读取配置数据错误))
        End Try
    End Sub
    '针对单个输入口数据的读取
    Private Sub ReadValue(ByRef ComBox As ComboBox, ByVal inputindex As Integer)
        ' inputindex is 1-based: with Input_Frm_Num 1, the third input reads element 2. The CN
        ' table is used when InitValue(1) is 0 and the US table otherwise.
        Dim OutTemp As String = ""
        '输出文字
        If CDbl(InitValue(1)) = 0 Then
            OutTemp = Config_string_define_CN(0 + inputindex - 1)
        Else
            OutTemp = Config_string_define_US(0 + inputindex - 1)
        End If
        ComBox.Text = Trim(OutTemp)
    End Sub
    '写入数设置数据
    Public Sub WriteValue()
        '将数据写入相应的地方
        Dim i As Integer = 0
        ' Same box order and addresses as ReadValue, so a write after a read puts each value back
        ' in the entry it came from.
        Dim al_comBox() As ComboBox = {ComboBox_string_input1, ComboBox_setType_input1, ComboBox_activeType_input1, ComboBox_activeAct_input1, ComboBox_activeArea_input1, ComboBox_string_input2, ComboBox_setType_input2, ComboBox_activeType_input2, ComboBox_activeAct_input2, ComboBox_activeArea_input2, _
                                       ComboBox_string_input3, ComboBox_setType_input3, ComboBox_activeType_input3, ComboBox_activeAct_input3, ComboBox_activeArea_input3, ComboBox_string_input4, ComboBox_setType_input4, ComboBox_activeType_input4, ComboBox_activeAct_input4, ComboBox_activeArea_input4, _
                                       ComboBox_string_input5, ComboBox_setType_input5, ComboBox_activeType_input5, ComboBox_activeAct_input5, ComboBox_activeArea_input5}
        Dim al_trackbar() As TrackBar = {TrackBar_input1Delay, TrackBar_input2Delay, TrackBar_input3Delay, TrackBar_input4Delay, TrackBar_input5Delay}
        Dim tab_config As Byte
        Dim config_count As Byte
        Try
            For Each dd As ComboBox In al_comBox
                tab_config = i Mod 5
                config_count = (i \ 5)
                If tab_config = 1 Then
                    IndataConfig(Add_Start + 6 * config_count + 0) = dd.SelectedIndex
                ElseIf tab_config = 2 Then
                    IndataConfig(Add_Start + 6 * config_count + 1) = dd.SelectedIndex
                ElseIf tab_config = 3 Then
                    IndataConfig(Add_Start + 6 * config_count + 2) = dd.SelectedIndex
                ElseIf tab_config = 4 Then
                    IndataConfig(Add_Start + 6 * config_count + 3) = dd.SelectedIndex
                Else
                    WriteValue(dd, Input_Frm_Num + config_count)
                End If
                i += 1
            Next
            config_count = 0
            For Each dd As TrackBar In al_trackbar
                IndataConfig(Add_Start + 6 * config_count + 4) = dd.Value
                config_count += 1
            Next
        Catch ex As Exception
            ' A failure shows the full exception text; entries written before the failure keep
            ' their new values.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '将写入数据写到控件
    Private Sub WriteValue(ByRef ComBox As ComboBox, ByVal inputindex As Integer)
        Dim Temp As String
        ' A placeholder in either language is saved as an empty name; any other text is trimmed,
        ' and the trimmed text is also put back in the box.
        If ComBox.Text <> info_Text_C(47) And ComBox.Text <> info_Text_E(47) Then
            Temp = Trim(ComBox.Text)
            ComBox.Text = Temp
        Else
            Temp = ""
        End If
        ' Only inputindex 1 to 19 is stored, i.e. elements 0 to 18; a higher index leaves the
        ' table untouched, though the box text is still trimmed.
        If inputindex < 20 Then
            If CDbl(InitValue(1)) = 0 Then
                Config_string_define_CN(0 + inputindex - 1) = Temp
            Else
                Config_string_define_US(0 + inputindex - 1) = Temp
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on ValueChanged, including values set by ReadValue, so the readout also follows loaded
    ''' data. Slider units are tenths of a second: a value of 25 shows "2.5s".
    ''' </summary>
    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_input4Delay.ValueChanged, TrackBar_input3Delay.ValueChanged, TrackBar_input1Delay.ValueChanged, TrackBar_input5Delay.ValueChanged, TrackBar_input2Delay.ValueChanged
        Dim dd As TrackBar = CType(sender, TrackBar)
        Dim Ssend_ID As String = CType(dd.Name, String)
        Select Case Ssend_ID
            Case TrackBar_input1Delay.Name
                Label_value_input1Delay.Text = Format(TrackBar_input1Delay.Value / 10, "0.0") + "s"
            Case TrackBar_input2Delay.Name
                Label_value_input2Delay.Text = Format(TrackBar_input2Delay.Value / 10, "0.0") + "s"
            Case TrackBar_input3Delay.Name
                Label_value_input3Delay.Text = Format(TrackBar_input3Delay.Value / 10, "0.0") + "s"
            Case TrackBar_input4Delay.Name
                Label_value_input4Delay.Text = Format(TrackBar_input4Delay.Value / 10, "0.0") + "s"
            Case TrackBar_input5Delay.Name
                Label_value_input5Delay.Text = Format(TrackBar_input5Delay.Value / 10, "0.0") + "s"
        End Select
    End Sub

    '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
#Region "下拉选择Select时发生"
    ''' <summary>
    ''' The new set type is written to the table before JC_ITEM checks it; if JC_ITEM reverts the
    ''' choice, the revert runs this handler again and overwrites the entry with the old value.
    ''' </summary>
    Private Sub ComboBoxNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_setType_input1.SelectedIndexChanged, ComboBox_setType_input2.SelectedIndexChanged, ComboBox_setType_input3.SelectedIndexChanged, ComboBox_setType_input4.SelectedIndexChanged, ComboBox_setType_input5.SelectedIndexChanged
        Dim dd As ComboBox = CType(sender, ComboBox)
        Dim Ssend_ID As String = CType(dd.Name, String)
        Dim inputnum As Byte
        Select Case Ssend_ID
            Case ComboBox_setType_input1.Name
                inputnum = 0
                IndataConfig(Add_Start + 6 * inputnum + 0) = dd.SelectedIndex
                ' Only set type 1 shows the delay, name, action and area controls; the active-type
                ' box stays visible for every type.
                If ComboBox_setType_input1.SelectedIndex <> 1 Then
                    Label_name_input1Delay.Visible = False
                    Label_value_input1Delay.Visible = False
                    TrackBar_input1Delay.Visible = False
                    ComboBox_string_input1.Visible = False
                    ComboBox_activeAct_input1.Visible = False
                    ComboBox_activeArea_input1.Visible = False
                    Label_range_input1Delay.Visible = False
                Else
                    Label_name_input1Delay.Visible = True
                    Label_value_input1Delay.Visible = True
                    TrackBar_input1Delay.Visible = True
                    ComboBox_string_input1.Visible = True
                    ComboBox_activeAct_input1.Visible = True
                    ComboBox_activeArea_input1.Visible = True
                    Label_range_input1Delay.Visible = True
                End If
            Case ComboBox_setType_input2.Name
                inputnum = 1
                IndataConfig(Add_Start + 6 * inputnum + 0) = dd.SelectedIndex
                If ComboBox_setType_input2.SelectedIndex <> 1 Then
                    Label_name_input2Delay.Visible = False
                    Label_value_input2Delay.Visible = False
                    TrackBar_input2Delay.Visible = False
                    ComboBox_string_input2.Visible = False
                    ComboBox_activeAct_input2.Visible = False
                    ComboBox_activeArea_input2.Visible = False
                    Label_range_input2Delay.Visible = False
                Else
                    Label_name_input2Delay.Visible = True
                    Label_value_input2Delay.Visible = True
                    TrackBar_input2Delay.Visible = True
                    ComboBox_string_input2.Visible = True
                    ComboBox_activeAct_input2.Visible = True
                    ComboBox_activeArea_input2.Visible = True
                    Label_range_input2Delay.Visible = True
                End If
            Case ComboBox_setType_input3.Name
                inputnum = 2
                IndataConfig(Add_Start + 6 * inputnum + 0) = dd.SelectedIndex
                If ComboBox_setType_input3.SelectedIndex <> 1 Then
                    Label_name_input3Delay.Visible = False
                    Label_value_input3Delay.Visible = False
                    TrackBar_input3Delay.Visible = False
                    ComboBox_string_input3.Visible = False
                    ComboBox_activeAct_input3.Visible = False
                    ComboBox_activeArea_input3.Visible = False
                    Label_range_input3Delay.Visible = False
                Else
                    Label_name_input3Delay.Visible = True
                    Label_value_input3Delay.Visible = True
                    TrackBar_input3Delay.Visible = True
                    ComboBox_string_input3.Visible = True
                    ComboBox_activeAct_input3.Visible = True
                    ComboBox_activeArea_input3.Visible = True
                    Label_range_input3Delay.Visible = True
                End If
            Case ComboBox_setType_input4.Name
                inputnum = 3
                IndataConfig(Add_Start + 6 * inputnum + 0) = dd.SelectedIndex
                If ComboBox_setType_input4.SelectedIndex <> 1 Then
                    Label_name_input4Delay.Visible = False
                    Label_value_input4Delay.Visible = False
                    TrackBar_input4Delay.Visible = False
                    ComboBox_string_input4.Visible = False
                    ComboBox_activeAct_input4.Visible = False
                    ComboBox_activeArea_input4.Visible = False
                    Label_range_input4Delay.Visible = False
                Else
                    Label_name_input4Delay.Visible = True
                    Label_value_input4Delay.Visible = True
                    TrackBar_input4Delay.Visible = True
                    ComboBox_string_input4.Visible = True
                    ComboBox_activeAct_input4.Visible = True
                    ComboBox_activeArea_input4.Visible = True
                    Label_range_input4Delay.Visible = True
                End If
            Case ComboBox_setType_input5.Name
                inputnum = 4
                IndataConfig(Add_Start + 6 * inputnum + 0) = dd.SelectedIndex
                If ComboBox_setType_input5.SelectedIndex <> 1 Then
                    Label_name_input5Delay.Visible = False
                    Label_value_input5Delay.Visible = False
                    TrackBar_input5Delay.Visible = False
                    ComboBox_string_input5.Visible = False
                    ComboBox_activeAct_input5.Visible = False
                    ComboBox_activeArea_input5.Visible = False
                    Label_range_input5Delay.Visible = False
                Else
                    Label_name_input5Delay.Visible = True
                    Label_value_input5Delay.Visible = True
                    TrackBar_input5Delay.Visible = True
                    ComboBox_string_input5.Visible = True
                    ComboBox_activeAct_input5.Visible = True
                    ComboBox_activeArea_input5.Visible = True
                    Label_range_input5Delay.Visible = True
                End If
        End Select
        ' Trace for a rejected choice: input 2 at 0 picks 3, which is already in use; the entry
        ' becomes 3, JC_ITEM restores 0, and the nested call writes 0 and accepts it, so the
        ' read-back that follows gets 0 and selectindex keeps 0.
        JC_ITEM(dd, Input_Frm_Num - 1 + inputnum)
        selectindex(Input_Frm_Num - 1 + inputnum) = IndataConfig(Add_Start + 6 * inputnum + 0)
        ' Tag holds the last accepted index, which JC_ITEM uses to undo a duplicate.
        dd.Tag = dd.SelectedIndex
    End Sub
    ''' <summary>
    ''' Collects the non-ASCII characters of a name box into the shared LabelStrWord set; empty text
    ''' and the current language's placeholder are skipped.
    ''' </summary>
    Private Sub InPortZK(ByVal ComBox As ComboBox)
        Dim exceptstring As String = ""
        Dim TextLen As Integer
        Dim j As Integer
        Dim Temp As String
        If Len(Trim(ComBox.Text)) = 0 Then
            Exit Sub
        End If
        exceptstring = IIf(CDbl(InitValue(1)) = 0, info_Text_C(47), info_Text_E(47))
        If ComBox.Text = exceptstring Then
            Exit Sub
        End If
        TextLen = Len(ComBox.Text)
        For j = 1 To TextLen
            Temp = Mid(ComBox.Text, j, 1)
            ' Only characters whose Asc is outside 0 to 127 are considered, and among those, Asc
            ' 128 or AscW below 247 are passed over.
            If Asc(Temp) < 0 Or Asc(Temp) >= 128 Then
                If Asc(Temp) = 128 Or AscW(Temp) < 247 Then
                Else
                    ' A character is added once, only if it is absent from StrWord or present in
                    ' OtherStrWord, and not already in LabelStrWord.
                    If (InStr(StrWord, Temp, CompareMethod.Text) = 0 Or InStr(OtherStrWord, Temp, CompareMethod.Text) <> 0) And InStr(LabelStrWord, Temp, CompareMethod.Text) = 0 Then
                        LabelStrWord = LabelStrWord & Temp
                        ' Adding 65536 forces a five-digit hex string, and taking digits 2 to 5
                        ' gives a zero-padded four-digit code; e.g. AscW 256 gives "10100", stored
                        ' as "0100".
                        LabelStrWordUcode = LabelStrWordUcode & (Mid(Hex(AscW(Temp) + 65536), 2, 4))
                        ' Each new character also adds GetZiku's result to ByteNum, increments Wi
                        ' and sets WriteChinese.
                        ByteNum += GetZiku(Temp)
                        Wi += 1
                        WriteChinese = True
                    End If
                End If
            End If
        Next
    End Sub
    '判断相同的设置项已经I出现了，不能在出现
    Private Sub JC_ITEM(ByRef ComBox1 As ComboBox, ByVal Num_copy As Byte)
        ' Two checks follow; set types 0 and 1 may be shared by any inputs, and only higher ones
        ' must be unique.
        Dim al_comBox() As ComboBox = {ComboBox_setType_input1, ComboBox_setType_input2, ComboBox_setType_input3, ComboBox_setType_input4, ComboBox_setType_input5}
        Dim i As Byte = 0
        Dim Num As Byte
        ' The first check scans every selectindex entry except the caller's own position Num_copy.
        For Each dd As UInteger In selectindex
            If ComBox1.SelectedIndex = dd And Num_copy <> i Then
                If ComBox1.SelectedIndex > 1 Then
                    ' The warning names input i + 1 only for positions below 18; from 18 up the
                    ' choice is still reverted, without a message.
                    If i < 18 Then
                        Num = i + 1
                        MsgBox(Info(info_Text.同样的设置已经存在输入口) + " " + CStr(Num), MsgBoxStyle.Exclamation, Info(info_Text.警告))
                    End If
                    ' Restoring Tag raises SelectedIndexChanged again, which writes the old value
                    ' back into the table.
                    ComBox1.SelectedIndex = ComBox1.Tag
                    Exit Sub
                End If
            End If
            i += 1
        Next
        i = 0
        ' Finds the box's own position; if it is not one of the five, i ends at 5 and all five
        ' boxes are compared.
        Do
            If ComBox1 Is al_comBox(i) Then
                Exit Do
            End If
            i += 1
        Loop Until i > 4
        ' The second check compares against the other boxes' live selections, which catches
        ' clashes not yet recorded in selectindex.
        For Num = 0 To 4
            If i <> Num Then
                If ComBox1.SelectedIndex = al_comBox(Num).SelectedIndex Then
                    If ComBox1.SelectedIndex > 1 Then
                        MsgBox(Info(info_Text.同样的设置已经存在输入口) + " " + CStr(Num + 1), MsgBoxStyle.Exclamation, Info(info_Text.警告))
                        ComBox1.SelectedIndex = ComBox1.Tag
                        Exit Sub
                    End If
                End If
            End If
        Next
        ' Only an accepted selection becomes the new Tag.
        ComBox1.Tag = ComBox1.SelectedIndex
    End Sub
#End Region
    '***********************************************************************************
#Region "LostFocus失去焦点时发生"
    ''' <summary>
    ''' Clicking a name box that shows a placeholder in either language empties it and switches to
    ''' black text for typing.
    ''' </summary>
    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_string_input5.Click, ComboBox_string_input4.Click, ComboBox_string_input3.Click, ComboBox_string_input2.Click, ComboBox_string_input1.Click
        Dim dd As ComboBox = CType(sender, ComboBox)
        If dd.Text <> info_Text_C(47) And dd.Text <> info_Text_E(47) Then
            Exit Sub
        End If
        dd.Text = ""
        dd.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Empty or whitespace-only text gets the gray placeholder back when the box loses focus.
    ''' </summary>
    Private Sub ComboBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_string_input5.LostFocus, ComboBox_string_input4.LostFocus, ComboBox_string_input3.LostFocus, ComboBox_string_input2.LostFocus, ComboBox_string_input1.LostFocus
        Dim dd As ComboBox = CType(sender, ComboBox)
        If Len(Trim(dd.Text)) = 0 Then
            dd.Text = Info(info_Text.输入显示内容)
            dd.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub
    Private Sub ComboBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox_string_input5.KeyUp, ComboBox_string_input4.KeyUp, ComboBox_string_input3.KeyUp, ComboBox_string_input2.KeyUp, ComboBox_string_input1.KeyUp
        Dim dd As ComboBox = CType(sender, ComboBox)
        ' After every key release the text is replaced by what Str_sd returns for it with True.
        dd.Text = Str_sd(dd.Text, True)
    End Sub
    Private Sub ComboBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox_string_input5.MouseUp, ComboBox_string_input4.MouseUp, ComboBox_string_input3.MouseUp, ComboBox_string_input2.MouseUp, ComboBox_string_input1.MouseUp
        Dim dd As ComboBox = CType(sender, ComboBox)
        ' The same pass runs after a mouse release, so changes made with the mouse go through
        ' Str_sd as well.
        dd.Text = Str_sd(dd.Text, True)
    End Sub
#End Region
End Class
