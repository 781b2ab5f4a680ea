''' <summary>
''' Links seven relay outputs to Define.IndataConfig, each output having an active-type box and a
''' set-type box. Load fills the boxes with Chinese or English option lists, sets the captions and
''' then copies the stored values in. After that, the Enabled toggles driven by Define.ReadWriteFlag
''' and the closing of the form move selections between the boxes and the array. ReadValue and
''' WriteValue use the same box order and offsets, so each can undo the other.
''' </summary>
Public Class Frm_Out_Relay
    ''' <summary>
    ''' Becomes True only at the end of Load, once the boxes have their items and have been loaded
    ''' from the config array.
    ''' </summary>
    Dim Display_Over As Boolean = False
    ''' <summary>
    ''' An Enabled change acts as a command: flag 1 reloads the boxes from the config array, flag 2
    ''' stores them into it, and any other value does nothing.
    ''' </summary>
    Private Sub Frm_Out_Relay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged

        If Define.ReadWriteFlag = 1 Then 'read from config object
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then 'write to config object
            WriteValue()
        End If

        ' Resetting the flag to 0 keeps the next Enabled change from repeating the same read or
        ' write.
        Define.ReadWriteFlag = 0

    End Sub

    Private Sub Frm_Out_Relay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form stores the current selections, so changes made since the last write are
        ' kept.
        Call WriteValue()
    End Sub

    Private Sub Frm_Out_Relay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Define.Display_Str = False

        ' The fourteen boxes go in output order, with the active type at even indexes and the set
        ' type at odd ones. ReadValue and WriteValue build the same array and rely on this order.
        Dim combo_box() As ComboBox = New ComboBox(13) {}
        combo_box(0) = ComboBox_activeType_output1
        combo_box(1) = ComboBox_setType_output1
        combo_box(2) = ComboBox_activeType_output2
        combo_box(3) = ComboBox_setType_output2
        combo_box(4) = ComboBox_activeType_output3
        combo_box(5) = ComboBox_setType_output3
        combo_box(6) = ComboBox_activeType_output4
        combo_box(7) = ComboBox_setType_output4
        combo_box(8) = ComboBox_activeType_output5
        combo_box(9) = ComboBox_setType_output5
        combo_box(10) = ComboBox_activeType_output6
        combo_box(11) = ComboBox_setType_output6
        combo_box(12) = ComboBox_activeType_output7
        combo_box(13) = ComboBox_setType_output7

        Dim count As Integer = 0
        ' Language 0 or 2 loads the Chinese lists and 1 loads the English ones. With any other
        ' value no items are added, so ReadValue cannot select an entry.
        If (Define.InitValue.Item(1) = 0) OrElse (Define.InitValue.Item(1) = 2) Then
            For Each gs As ComboBox In combo_box
                count = count + 1

                ' count is 1-based here, so odd counts fall on the active-type boxes (array
                ' indexes 0, 2, 4…), and those get the OutputAv list.
                If Not ((count Mod 2) = 0) Then
                    gs.Items.AddRange(ParaSet.OutputAv_C)   '第1/3/5/7个
                Else
                    gs.Items.AddRange(ParaSet.Output_C)     '第2/4/6个
                End If
            Next
        ElseIf (Define.InitValue.Item(1) = 1) Then   '显示英文
            For Each gs As ComboBox In combo_box
                count = count + 1
                If Not ((count Mod 2) = 0) Then
                    gs.Items.AddRange(ParaSet.OutputAv_E) '第1/3个
                Else
                    gs.Items.AddRange(ParaSet.Output_E) '第2个
                End If
            Next
        End If
        ' ReadValue comes last because selecting an index needs the items to be in the boxes
        ' already.
        Linguister()
        ' The button goes under GroupBox1, wherever the resources put it.
        Button_outDelay.Location = New Point(GroupBox1.Left, GroupBox1.Bottom + 8)

        ReadValue()

        Me.Display_Over = True
    End Sub

   
    Private Sub Linguister()    '根据语言配置  显示界面
        If Define.InitValue.Item(1) = 0 Then
            GroupBox1.Text = "开关量输出口设置内容"
            GroupBox2.Text = "模块继电器输出(共公共端输出)"
            GroupBox4.Text = "模块继电器输出(无源输出)"
            Button_outDelay.Text = "输出延时设置"
        ElseIf Define.InitValue.Item(1) = 2 Then
            GroupBox1.Text = "开关量输出口设置内容"
            GroupBox2.Text = "模块继电器输出(共公共端输出)"
            GroupBox4.Text = "模块继电器输出(无源输出)"
            Button_outDelay.Text = "输出延时设置"
        Else    '默认英文
            GroupBox1.Text = "Output Options"
            GroupBox2.Text = "Module Relay Outputs(Same Port Out)"
            GroupBox4.Text = "Module Relay Output(Volt Free)"
            Button_outDelay.Text = "Output Delay"
        End If
    End Sub

    Private Sub ReadValue()
        Dim combo_box() As ComboBox = New ComboBox(13) {}
        combo_box(0) = ComboBox_activeType_output1
        combo_box(1) = ComboBox_setType_output1
        combo_box(2) = ComboBox_activeType_output2
        combo_box(3) = ComboBox_setType_output2
        combo_box(4) = ComboBox_activeType_output3
        combo_box(5) = ComboBox_setType_output3
        combo_box(6) = ComboBox_activeType_output4
        combo_box(7) = ComboBox_setType_output4
        combo_box(8) = ComboBox_activeType_output5
        combo_box(9) = ComboBox_setType_output5
        combo_box(10) = ComboBox_activeType_output6
        combo_box(11) = ComboBox_setType_output6
        combo_box(12) = ComboBox_activeType_output7
        combo_box(13) = ComboBox_setType_output7


        Try
            Dim count As Integer = 0
            Dim count_num As Integer = 0
            For Each ts As ComboBox In combo_box
                ' Each output owns a block of 7 config words starting at 303, with the set type at
                ' offset 0 and the active type at offset 1. For example, combo_box(4), the active
                ' type of output 3, gives count_num 2 and reads 303 + 14 + 1 = 318, while
                ' combo_box(5) reads 317.
                count_num = CInt(count \ 2)
                If (count Mod 2) = 0 Then
                    ts.SelectedIndex = Define.IndataConfig(303 + 7 * count_num + 1)
                Else
                    ts.SelectedIndex = Define.IndataConfig(303 + 7 * count_num + 0)
                End If
                count = count + 1
            Next
            '***回路状态*********************************
            For k As Integer = 1 To 7
                If Define.IndataConfig(540 + 7 * (k - 1) + 0) = 1 Then
                Else
                End If
            Next
        Catch ex As Exception
            ' A stored value beyond a box's item count makes SelectedIndex throw. Boxes handled
            ' before it keep their new selection, and the message is prefixed with the form's
            ' title.
            MsgBox(Me.Text & "   " & Common.Info(Global.ALC404.ParaSet.info_Text.读取配置数据错误))
        End Try

    End Sub

    Public Sub WriteValue()

        Dim combo_box() As ComboBox = New ComboBox(13) {}
        combo_box(0) = ComboBox_activeType_output1
        combo_box(1) = ComboBox_setType_output1
        combo_box(2) = ComboBox_activeType_output2
        combo_box(3) = ComboBox_setType_output2
        combo_box(4) = ComboBox_activeType_output3
        combo_box(5) = ComboBox_setType_output3
        combo_box(6) = ComboBox_activeType_output4
        combo_box(7) = ComboBox_setType_output4
        combo_box(8) = ComboBox_activeType_output5
        combo_box(9) = ComboBox_setType_output5
        combo_box(10) = ComboBox_activeType_output6
        combo_box(11) = ComboBox_setType_output6
        combo_box(12) = ComboBox_activeType_output7
        combo_box(13) = ComboBox_setType_output7


        Try
            Dim count As Integer = 0
            Dim count_num As Integer = 0
            For Each ts As ComboBox In combo_box
                count_num = CInt(count \ 2)
                If (count Mod 2) = 0 Then
                    ' This mirrors the mapping in ReadValue, so a read followed by a write leaves
                    ' these words unchanged.
                    Define.IndataConfig(303 + 7 * count_num + 1) = CUShort(ts.SelectedIndex)
                Else
                    Define.IndataConfig(303 + 7 * count_num + 0) = CUShort(ts.SelectedIndex)
                End If
                count = count + 1
            Next
        Catch ex As Exception
            ' A box with nothing selected has SelectedIndex -1, which CUShort rejects. The loop
            ' stops at that box, and the words for earlier boxes stay written.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The delay dialog is modal, so this page waits until it closes.
    ''' </summary>
    Private Sub Button_outDelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_outDelay.Click
        ' The dialog reads IndataConfig on Load and writes it back when closed.
        Frm_Out_Delay_User.ShowDialog()
    End Sub

    '------------------------------------------------------------
    '开关量输出设置页
    '------------------------------------------------------------

End Class
