''' <summary>
''' Tests the picture download dialog and the password dialog. PackPic turns a bitmap into
''' PicData(band, column) bytes, where each byte holds eight rows of one column. The picture dialog
''' is confirmed from its own Shown event so that ShowDialog returns, after which the packed data
''' and the WritePicture flag are checked. The password dialog either accepts the module password
''' or, through CheckPW, refuses a wrong one without changing any state.
''' </summary>
<Collection("Globals")>
Public Class DialogTests

    <Fact>
    Public Sub PackPicPutsEightRowsInAByteTopRowInBit0()
        Dim bmp As New Bitmap(NorleNix.Common.picWidth, NorleNix.Common.picHeight)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
        End Using
        For Each p In {New Point(0, 0), New Point(0, 7), New Point(5, 10), New Point(131, 63)}
            bmp.SetPixel(p.X, p.Y, Color.Black)
        Next
        NorleNix.Frm_DownLoadPic.PackPic(bmp)
        ' Pixels (0,0) and (0,7) share band 0, column 0, giving bits 0 and 7, so 1 + 128 = &H81;
        ' (5,10) is row 2 of band 1, giving &H4; (131,63) is row 7 of band 7, giving &H80.
        Assert.Equal(CByte(&H81), NorleNix.Common.PicData(0, 0))
        Assert.Equal(CByte(&H4), NorleNix.Common.PicData(1, 5))
        Assert.Equal(CByte(&H80), NorleNix.Common.PicData(7, 131))
        ' Four black pixels make only three non-zero bytes, because two of them share a byte.
        Assert.Equal(3, NorleNix.Common.PicData.Cast(Of Byte).Count(Function(b) b <> 0))
    End Sub

    <Fact>
    Public Sub DownLoadPicOkQueuesTheBlackWhitePictureForTheNextWrite()
        Dim src As New Bitmap(NorleNix.Common.picWidth, NorleNix.Common.picHeight)
        Using g As Graphics = Graphics.FromImage(src)
            g.Clear(Color.FromArgb(200, 200, 200))
            ' The darker left strip, 66 columns wide, should turn black and the lighter rest
            ' white.
            g.FillRectangle(New SolidBrush(Color.FromArgb(100, 100, 100)), 0, 0, 66, 64)
        End Using
        NorleNix.Common.userPagePic = NorleNix.Frm_DownLoadPic.ToBlackWhite(src)
        NorleNix.Common.ComCmd.WritePicture = False
        Dim pausedWhileShown As Boolean
        Dim f As New NorleNix.Frm_DownLoadPic
        AddHandler f.Shown, Sub()
                                pausedWhileShown = NorleNix.Common.warnFrmShow
                                ' Clicking OK from Shown lets ShowDialog return without a user.
                                f.AcceptButton.PerformClick()
                            End Sub
        Assert.Equal(DialogResult.OK, f.ShowDialog())
        Assert.True(pausedWhileShown)
        Assert.False(NorleNix.Common.warnFrmShow)
        Assert.True(NorleNix.Common.ComCmd.WritePicture)
        ' Column 10 lies in the dark strip, so all eight rows of band 3 are set; column 120 lies
        ' in the light area and stays 0.
        Assert.Equal(CByte(&HFF), NorleNix.Common.PicData(3, 10))
        Assert.Equal(CByte(0), NorleNix.Common.PicData(3, 120))
        ' Cleared so that later tests do not send a picture with their writes.
        NorleNix.Common.ComCmd.WritePicture = False
    End Sub

    <Fact>
    Public Sub InPWAcceptsTheModulePasswordAndRemembersIt()
        Define.InitValue(1) = "1"
        Define.ModPassword = 1234
        Define.ContrPassword = 0
        Dim f As New InPW
        AddHandler f.Shown, Sub()
                                f.Controls("TextBox_PW").Text = "1234"
                                f.AcceptButton.PerformClick()
                            End Sub
        Assert.Equal(DialogResult.OK, f.ShowDialog())
        ' Accepting the entry copies the module password into ContrPassword.
        Assert.Equal(CUShort(1234), Define.ContrPassword)
    End Sub

    ' A wrong entry makes the OK button show a MsgBox, which would block the run, so the rule the
    ' button calls is checked directly.
    <Fact>
    Public Sub InPWRefusesAWrongPassword()
        Define.ModPassword = 1234
        Define.ContrPassword = 0
        Dim f As New InPW
        Assert.False(f.CheckPW("1235"))
        Assert.Equal(CUShort(0), Define.ContrPassword)
        ' A refused entry leaves both ContrPassword and the dialog result untouched.
        Assert.Equal(DialogResult.None, f.DialogResult)
    End Sub
End Class
