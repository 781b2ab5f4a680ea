''' <summary>
''' Checks that configuration pages load their words of Define.IndataConfig when shown and write
''' them back when closed. Each test seeds a run of words, opens the page, changes one control found
''' by name, closes the page and compares the words. The constructor runs before every test and
''' leaves 880 zeroed words, InitValue(1) at "0" and ReadWriteFlag at 0. Sharing the "Globals"
''' collection keeps these tests from running at the same time as others that change the same shared
''' fields.
''' </summary>
<Collection("Globals")>
Public Class ConfigPages2Tests

    Public Sub New()
        Define.IndataConfig = New UInt16(879) {}
        Define.InitValue(1) = "0"
        Define.ReadWriteFlag = 0
    End Sub

    Private Shared Function Ctl(Of T As System.Windows.Forms.Control)(ByVal f As System.Windows.Forms.Form, ByVal name As String) As T
        ' Find searches nested containers too, so controls inside panels or group boxes are found;
        ' indexing (0) throws if no control has that name.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub EcuWaterTempRoundTripsWords84To90()
        Dim words() As UInt16 = {1, 95, 90, 5, 0, 98, 3}
        Array.Copy(words, 0, Define.IndataConfig, 84, 7)
        Dim f As New Frm_ECU_WaterTemp
        f.Show()
        Ctl(Of System.Windows.Forms.NumericUpDown)(f, "NumericUpDown_upperLimitShutdown_setVal").Value = 105
        f.Close()
        ' Only word 89 (84 + 5) moves, from 98 to 105; the six unchanged words show that the page
        ' writes back exactly what it read.
        Assert.Equal(New UInt16() {1, 95, 90, 5, 0, 105, 3}, Define.IndataConfig.Skip(84).Take(7).ToArray())
    End Sub

    <Fact>
    Public Sub EcuOilPressRoundTripsWords91To97()
        Dim words() As UInt16 = {0, 150, 170, 5, 0, 100, 3}
        Array.Copy(words, 0, Define.IndataConfig, 91, 7)
        Dim f As New Frm_ECU_OilPress
        f.Show()
        Ctl(Of System.Windows.Forms.CheckBox)(f, "CheckBox_lowerLimitShutdown").Checked = True
        Ctl(Of System.Windows.Forms.TrackBar)(f, "TrackBar_lowerLimitWarnDelay").Value = 12
        f.Close()
        ' The track bar's 12 lands at offset 3 (word 94) and the ticked box lands at offset 4
        ' (word 95, now 1); the other five words come back as seeded.
        Assert.Equal(New UInt16() {0, 150, 170, 12, 1, 100, 3}, Define.IndataConfig.Skip(91).Take(7).ToArray())
    End Sub

    ' Output 4 (words 324-330) keeps its active type at +1 (Frm_Out_Relay's word), then key,
    ' period, delay, hold and break detection at +2..+6, as every output does.
    <Fact>
    Public Sub OutDelayUserMapsOutput4ByName()
        Dim words() As UInt16 = {0, 1, 2, 10, 15, 60, 1}
        Array.Copy(words, 0, Define.IndataConfig, 324, 7)
        Dim f As New Frm_Out_Delay_User
        f.Show()
        Ctl(Of System.Windows.Forms.NumericUpDown)(f, "NumericUpDown_delay_output4").Value = 2.5D
        Ctl(Of System.Windows.Forms.NumericUpDown)(f, "NumericUpDown_hold_output1").Value = 30
        f.Close()
        ' 2.5 seconds is stored as 25 in word 328 (324 + 4), replacing the 15; the delay is kept
        ' in tenths.
        Assert.Equal(New UInt16() {0, 1, 2, 10, 25, 60, 1}, Define.IndataConfig.Skip(324).Take(7).ToArray())
        ' Outputs sit 7 words apart (303, 310, 317, 324), so output 1's hold word is 303 + 5 =
        ' 308.
        Assert.Equal(CUShort(30), Define.IndataConfig(308))
    End Sub
    ' The label typed into an input's box is kept when the page closes.
    <Fact>
    Public Sub InputLabelIsKeptOnClose()
        TestGlobals.Reset()
        Define.Input_Frm_Num = 1
        ' An MDI child, as FrmMain shows its pages.
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        Dim f As New Frm_Input With {.MdiParent = main}
        f.Show()
        Ctl(Of System.Windows.Forms.ComboBox)(f, "ComboBox_string_input1").Text = "Pump"
        f.Close()
        main.Close()
        Assert.Equal("Pump", Define.Config_string_define_US(0))
        ' The neighbouring input's label keeps its value, so only input 1's entry was changed.
        Assert.Equal("Input2", Define.Config_string_define_US(1))
    End Sub
End Class
