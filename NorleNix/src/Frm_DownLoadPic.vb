''' <summary>
''' 开机画面下载: created once at start-up as Common.warnFrm and opened with
''' Common.warnFrm.ShowDialog() (a closed dialog is hidden, not disposed, so it can be shown again).
''' The chosen image is scaled to picWidth x picHeight and turned black and white; OK packs it into
''' Common.PicData, keeps it in Common.userPagePic and sets Common.ComCmd.WritePicture, so the next
''' configuration write sends it (USB only). Common.warnFrmShow is True while the form is visible,
''' which pauses the polling timer.
''' </summary>
Public Class Frm_DownLoadPic

    Private pic As Bitmap '已转换的黑白图片

    Private Sub Frm_DownLoadPic_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Common.warnFrmShow = Me.Visible
        If Not Me.Visible Then Exit Sub
        pic = Common.userPagePic
        PictureBox_pic.Image = pic
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁体中文 Then
            Me.Text = "开机画面"
            Button_open.Text = "打开图片..."
            Label_note.Text = "图片 " & Common.picWidth & "×" & Common.picHeight & " 黑白; 确定后随下次写入配置一起写入模块 (仅限USB连接)。"
            Button_OK.Text = "确定"
            Button_Cancel.Text = "取消"
        Else
            Me.Text = "Boot Picture"
            Button_open.Text = "Open Picture..."
            Label_note.Text = "Picture " & Common.picWidth & "x" & Common.picHeight & " black and white; after OK it is written with the next config write (USB connection only)."
            Button_OK.Text = "OK"
            Button_Cancel.Text = "Cancel"
        End If
    End Sub

    Private Sub Button_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_open.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image (*.bmp;*.jpg;*.jpeg;*.png;*.gif)|*.bmp;*.jpg;*.jpeg;*.png;*.gif"
        If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Using img As Image = Image.FromFile(dlg.FileName)
            pic = ToBlackWhite(img)
        End Using
        PictureBox_pic.Image = pic
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        If pic Is Nothing Then Exit Sub
        PackPic(pic)
        Common.userPagePic = pic
        Common.ComCmd.WritePicture = True
    End Sub

    ''' <summary>
    ''' Stretches img to picWidth x picHeight on white and sets each pixel black when its luminance
    ''' is below half, else white.
    ''' </summary>
    Public Shared Function ToBlackWhite(ByVal img As Image) As Bitmap
        Dim bmp As New Bitmap(Common.picWidth, Common.picHeight)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            g.DrawImage(img, 0, 0, Common.picWidth, Common.picHeight)
        End Using
        For y As Integer = 0 To Common.picHeight - 1
            For x As Integer = 0 To Common.picWidth - 1
                bmp.SetPixel(x, y, IIf(IsBlack(bmp.GetPixel(x, y)), Color.Black, Color.White))
            Next
        Next
        Return bmp
    End Function

    ''' <summary>
    ''' Fills Common.PicData from a picWidth x picHeight bitmap: PicData(page, x) holds the pixels
    ''' (x, page * 8) to (x, page * 8 + 7), bit 0 the top row of the eight, a black pixel = 1 (the
    ''' usual LCD page layout). A black pixel at (3, 10) sets bit 2 of PicData(1, 3).
    ''' </summary>
    Public Shared Sub PackPic(ByVal bmp As Bitmap)
        For page As Integer = 0 To Common.picHeight \ 8 - 1
            For x As Integer = 0 To Common.picWidth - 1
                Dim b As Byte = 0
                For k As Integer = 0 To 7
                    If IsBlack(bmp.GetPixel(x, page * 8 + k)) Then b = b Or (1 << k)
                Next
                Common.PicData(page, x) = b
            Next
        Next
    End Sub

    Private Shared Function IsBlack(ByVal c As Color) As Boolean
        Return (c.R * 299 + c.G * 587 + c.B * 114) < 128000
    End Function
End Class
