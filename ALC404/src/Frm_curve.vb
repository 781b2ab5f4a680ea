''' <summary>
''' Lets the user view and edit an eight-point sensor curve on a TeeChart plot, either by dragging
''' points or by typing into eight X and eight Y NumericUpDown fields, and writes the result into
''' IndataConfig. Load works out the config address and sets the Y field limits. It then fills
''' ParaSet.DisCurve.Points through Initial_Curve, from a built-in table column or, for combo entry
''' 3, from IndataConfig, and Refurbish_display plots those points and copies them into the fields.
''' From then on the chart series is the working copy: the drag handlers and the field ValueChanged
''' handlers update it and mirror each other, IsLoad keeps the field handlers quiet during the first
''' fill, and CurrentPoint marks the point being dragged. The unit button rescales Y in place, and
''' OK converts pressure and temperature back to kPa and °C before storing, then selects combo entry
''' 3 so the stored curve is what opens next time.
''' </summary>
Public Class Frm_curve
    ''' <summary>
    ''' Built-in curve tables for Curve_Type 2, 1 and 3 respectively, filled by Initial_Curve; row 0
    ''' holds the comma-separated X values and row 1 the matching Y values, and the column is the
    ''' Curve_CommBox index.
    ''' </summary>
    Public Edit_OilIn_Curve(,) As String
    Public Edit_TemIn_Curve(,) As String
    Public Edit_FuelIn_Curve(,) As String
    ''' <summary>
    ''' Index i of both arrays is curve point i, which matches series point i and the config slots
    ''' Sensor_Addr+20+i and Sensor_Addr+28+i; Load builds the arrays before any handler uses them.
    ''' </summary>
    Private XNums() As NumericUpDown, YNums() As NumericUpDown
    ''' <summary>
    ''' False while Load fills the fields, so the ValueChanged handlers ignore those programmatic
    ''' changes until the chart and the fields are both ready.
    ''' </summary>
    Private IsLoad As Boolean = False
    ''' <summary>
    ''' Index of the point being dragged, or -1 when no drag is active; mouse down sets it, mouse up
    ''' clears it and mouse move reads it.
    ''' </summary>
    Private CurrentPoint As Short
   
    Private Sub Frm_curve_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Undoes the FrmMain disable done in Load, whichever button or route closes the form.
        FrmMain.Enabled = True
    End Sub
    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main form stays disabled while this editor is open, so the editor acts modally.
        FrmMain.Enabled = False
        Me.IsLoad = False

        ' Frames below 4 derive the config base: frame 1 gives &HA5 and each later frame adds
        ' &H24, so frame 3 gives &HA5 + 2 * &H24. Otherwise the Sensor_Addr already set elsewhere
        ' is kept. Initial_Curve and OK use this base plus 20 to 35.
        If Sensor_Frm_Num < 4 Then
            Sensor_Addr1 = Sensor_Frm_Num - 1
            Sensor_Addr = (&HA5 + (Sensor_Addr1 * &H24))
        End If

        ' With entry 0 chosen on the sensor form, OK is hidden, so the curve can only be viewed
        ' and closed without writing anything back.
        If Frm_Sensor1.ComboBox_curveType.SelectedIndex = 0 Then
            Button_OK.Visible = False
        Else
            Button_OK.Visible = True
        End If


        ' Caption language follows InitValue(1): 1 selects English, and any other value selects
        ' Chinese.
        If InitValue(1) = 1 Then
            Button_OK.Text = "OK"
            Button_CANCEL.Text = "Cancel"
            Button_UNIT.Text = "Unit"
        Else
            Button_OK.Text = "确定"
            Button_CANCEL.Text = "取消"
            Button_UNIT.Text = "单位"

        End If

        ' The array order must match the point order 0 to 7 and the digit in each control name,
        ' because the handlers index these arrays by the number parsed from the name.
        XNums = New NumericUpDown() {X_NumericUpDown1, X_NumericUpDown2, X_NumericUpDown3, X_NumericUpDown4, X_NumericUpDown5, X_NumericUpDown6, X_NumericUpDown7, X_NumericUpDown8}
        YNums = New NumericUpDown() {Y_NumericUpDown1, Y_NumericUpDown2, Y_NumericUpDown3, Y_NumericUpDown4, Y_NumericUpDown5, Y_NumericUpDown6, Y_NumericUpDown7, Y_NumericUpDown8}

        ' This must run before Refurbish_display fills the fields, since a Y below Minimum would
        ' throw there. Types 0 and 3 allow values down to -50, type 1 down to -60 as the drag
        ' allows; the others stop at 0.
        If (Curve_Type = 0) Or (Curve_Type = 3) Then
            For Each nud As NumericUpDown In YNums
                nud.Minimum = -50
            Next
        ElseIf Curve_Type = 1 Then
            For Each nud As NumericUpDown In YNums
                nud.Minimum = -60
            Next
        Else
            For Each nud As NumericUpDown In YNums
                nud.Minimum = 0
            Next
        End If
        ' Initial_Curve fills ParaSet.DisCurve.Points and sets the unit label before
        ' Refurbish_display plots the points and copies them into the fields.
        Initial_Curve()
        CurrentPoint = -1

        Refurbish_display()      '显示更新 
        ' Only from here on do field edits flow into the chart.
        Me.IsLoad = True
    End Sub

    '刷新显示
    Private Sub Refurbish_display()
        ' Rebuilds series 0 from ParaSet.DisCurve.Points, copies each point into its X and Y
        ' fields and sizes both axes to the data; Load calls it once, after Initial_Curve.
        AxTChart1.ClipPoints = True
        AxTChart1.Series(0).Clear()
        Me.Text = Curve_Caption
        AxTChart1.Header.Text(0) = Curve_CommBox.SelectedItem

        Dim i As Byte
        ' Xmin and Ymin start at 0 like the max values, so a lower bound only drops below 0 for
        ' negative points; X values 15..200 give a bottom axis of 0 * 0.9 - 5 = -5 up to 200 * 1.1
        ' = 220.
        Dim Xmax As Short = 0, Xmin As Short, Ymax As Short = 0, Ymin As Short

        For i = 0 To 7
            ' Points are added in index order, so series point i is curve point i, which every
            ' handler below relies on.
            AxTChart1.Series(0).AddXY(ParaSet.DisCurve.Points(i).X, ParaSet.DisCurve.Points(i).Y, "", 255)

            If Xmax < ParaSet.DisCurve.Points(i).X Then Xmax = ParaSet.DisCurve.Points(i).X
            If Xmin > ParaSet.DisCurve.Points(i).X Then Xmin = ParaSet.DisCurve.Points(i).X

            If Ymax < ParaSet.DisCurve.Points(i).Y Then Ymax = ParaSet.DisCurve.Points(i).Y
            If Ymin > ParaSet.DisCurve.Points(i).Y Then Ymin = ParaSet.DisCurve.Points(i).Y

            ' Setting Value throws if the number lies outside the field's Minimum and Maximum.
            ' That range is 0 to 65535 for X, and -60, -50 or 0 up to 65535 for Y as set in Load.
            XNums(i).Value = ParaSet.DisCurve.Points(i).X
            YNums(i).Value = ParaSet.DisCurve.Points(i).Y

        Next


        '设置坐标最大最小值
        AxTChart1.Axis.Bottom.SetMinMax(Xmin * 0.9 - 5, Xmax * 1.1)
        ' The left axis gets a 20% top margin: Y values 0..1000 give -5 to 1200, and a lowest
        ' point of -50 gives -50 * 0.9 - 5 = -50.
        AxTChart1.Axis.Left.SetMinMax(Ymin * 0.9 - 5, Ymax * 1.2)
        AxTChart1.Series(0).Cursor = 2020

    End Sub
    '鼠标按下选取  
    Private Sub AxTChart1_OnMouseDown(ByVal sender As System.Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseDownEvent) Handles AxTChart1.OnMouseDown
        ' Clicked returns the index of the series point under the cursor or a negative value, so a
        ' miss leaves CurrentPoint negative and no drag starts.
        CurrentPoint = AxTChart1.Series(0).Clicked(e.x, e.y)

        ' Zoom is off while a point is grabbed, so dragging moves the point instead of drawing a
        ' zoom box.
        If (CurrentPoint < 0) Then
            AxTChart1.Zoom.Enable = True   '没有点中时可以放大--
        Else
            AxTChart1.Zoom.Enable = False
        End If

        ' Tag holds the previously selected index; its fields go back to regular weight before the
        ' new point's fields are bolded, so one pair stays bold at a time.
        Me.XNums(AxTChart1.Tag).Font = New Drawing.Font("Arial", 10.5, FontStyle.Regular)
        Me.YNums(AxTChart1.Tag).Font = New Drawing.Font("Arial", 10.5, FontStyle.Regular)
        If CurrentPoint >= 0 Then
            Me.XNums(CurrentPoint).Font = New Drawing.Font("Arial", 10.5, FontStyle.Bold)
            Me.YNums(CurrentPoint).Font = New Drawing.Font("Arial", 10.5, FontStyle.Bold)

            ' A miss leaves Tag unchanged, so the last selected point stays bold.
            AxTChart1.Tag = CurrentPoint
        End If

    End Sub
    '移动显示
    Private Sub AxTChart1_OnMouseMove(ByVal sender As System.Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseMoveEvent) Handles AxTChart1.OnMouseMove
        ' Dragging moves the grabbed point to the cursor. Y is clamped to the left axis range and
        ' X to the bottom axis range, and then both are copied into that point's fields.
        Dim tmps As TeeChart.ISeries = Me.AxTChart1.Series(0)

        If (CurrentPoint > -1) Then
            If tmps.YScreenToValue(e.y) > AxTChart1.Axis.Left.Maximum Then
                tmps.PointValue(CurrentPoint) = AxTChart1.Axis.Left.Maximum
            ElseIf tmps.YScreenToValue(e.y) < AxTChart1.Axis.Left.Minimum Then
                tmps.PointValue(CurrentPoint) = AxTChart1.Axis.Left.Minimum
            ElseIf (tmps.YScreenToValue(e.y) < 0) And (Not (Me.Text.Contains("温度传感器"))) And Not (Me.Text.Contains("Temperature Sensor")) Then  '不是温度则下限为零
                tmps.PointValue(CurrentPoint) = 0
            ElseIf (tmps.YScreenToValue(e.y) < -60) And ((Me.Text.Contains("温度传感器")) Or Me.Text.Contains("Temperature Sensor")) Then
                tmps.PointValue(CurrentPoint) = -60
            Else
                tmps.PointValue(CurrentPoint) = tmps.YScreenToValue(e.y)
            End If
            ' X is rounded to a whole number with the "0" format before it is compared and stored.
            If Format(tmps.XScreenToValue(e.x), "0") > AxTChart1.Axis.Bottom.Maximum Then
                tmps.ValueLists.Items(0).Value(CurrentPoint) = AxTChart1.Axis.Bottom.Maximum
            ElseIf Format(tmps.XScreenToValue(e.x), "0") < AxTChart1.Axis.Bottom.Minimum Then
                tmps.ValueLists.Items(0).Value(CurrentPoint) = AxTChart1.Axis.Bottom.Minimum
            ElseIf Format(tmps.XScreenToValue(e.x), "0") < 0 Then
                tmps.ValueLists.Items(0).Value(CurrentPoint) = 0
            Else
                tmps.ValueLists.Items(0).Value(CurrentPoint) = Format(tmps.XScreenToValue(e.x), "0")
            End If
            ' After clamping, X is kept between its neighbours so the curve's X values stay
            ' ascending; dragging point 3 left of point 2 at X 50 pins point 3 at 50.
            If (CurrentPoint > 0) AndAlso (tmps.ValueLists.Items(0).Value(CurrentPoint - 1) > Format(tmps.XScreenToValue(e.x), "0")) Then
                tmps.ValueLists.Items(0).Value(CurrentPoint) = tmps.ValueLists.Items(0).Value(CurrentPoint - 1)
            ElseIf (CurrentPoint < 7) AndAlso (tmps.ValueLists.Items(0).Value(CurrentPoint + 1) < Format(tmps.XScreenToValue(e.x), "0")) Then
                tmps.ValueLists.Items(0).Value(CurrentPoint) = tmps.ValueLists.Items(0).Value(CurrentPoint + 1)
            End If

            ' Writing the fields raises their ValueChanged handlers, which write the same values
            ' back to the series and recompute the axis range from all fields.
            AxTChart1.Repaint()
            XNums(CurrentPoint).Value = tmps.ValueLists.Items(0).Value(CurrentPoint)
            YNums(CurrentPoint).Value = tmps.PointValue(CurrentPoint)

        End If
        tmps = Nothing
    End Sub

    Private Sub AxTChart1_OnMouseUp(ByVal sender As System.Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseUpEvent) Handles AxTChart1.OnMouseUp
        ' Ends the drag; later mouse moves leave the points alone until another point is clicked.
        CurrentPoint = -1
        AxTChart1.Repaint()

    End Sub


    Private Sub Initial_Curve()
        Dim i As Byte

        ' Each table is 2 by 16. Some columns list nine values, but only the first eight are read.
        ReDim Edit_OilIn_Curve(1, 15)
        Edit_OilIn_Curve(0, 0) = "15,30, 50, 86, 100,132,168, 200"
        Edit_OilIn_Curve(1, 0) = "0, 100,200,400,500,700,1000,1000"
        Edit_OilIn_Curve(0, 1) = "15,30,50,86,100, 132, 168,200"
        Edit_OilIn_Curve(1, 1) = "0, 0, 0, 0, 0,   0,   0,  0"
        Edit_OilIn_Curve(0, 2) = "15, 30, 50, 86, 100, 132,168, 200"
        Edit_OilIn_Curve(1, 2) = "0,  0,  0,  0,  0,   0,  0,   0"
        Edit_OilIn_Curve(0, 3) = "15,30, 50, 86,  100, 132, 168,  200"
        Edit_OilIn_Curve(1, 3) = "0, 100,200,400, 500, 700, 1000, 1000"
        Edit_OilIn_Curve(0, 4) = "16, 32, 64,  96,  112, 128, 160, 176"
        Edit_OilIn_Curve(1, 4) = "0,  83, 186, 262, 303, 359, 455, 517"
        Edit_OilIn_Curve(0, 5) = "16, 32, 48,  64,  96,  128, 160, 176"
        Edit_OilIn_Curve(1, 5) = "0, 179, 241, 338, 503, 703, 938, 1034"
        Edit_OilIn_Curve(0, 6) = "48,  64,  96,  112, 160, 192, 208, 224"
        Edit_OilIn_Curve(1, 6) = "517, 414, 297, 241, 145, 97,  76,  0"
        Edit_OilIn_Curve(0, 7) = "0,    38,   62,  101, 127, 160, 206, 207"
        Edit_OilIn_Curve(1, 7) = "1034, 1034, 758, 483, 345, 207, 69,  0"
        Edit_OilIn_Curve(0, 8) = "32,  96, 112, 128, 160, 192, 208, 224"
        Edit_OilIn_Curve(1, 8) = "703, 372,297, 241, 159, 97,  55,  0"
        Edit_OilIn_Curve(0, 9) = "0, 10,  50,   86,  100, 132, 168,  240"
        Edit_OilIn_Curve(1, 9) = "0, 0,   200,  400, 497, 697, 1000, 1000"
        Edit_OilIn_Curve(0, 10) = "96,  112, 128,  144, 160, 176, 192, 208"
        Edit_OilIn_Curve(1, 10) = "0,   138, 248,  352, 455, 566, 662, 703"
        Edit_OilIn_Curve(0, 11) = "35,  59,  78,   98,  116, 134, 162, 192"
        Edit_OilIn_Curve(1, 11) = "0,   200, 297,  400, 497, 600, 800, 1000"
        Edit_OilIn_Curve(0, 12) = "10,  29,  68,   88,  119, 149, 163, 178"
        Edit_OilIn_Curve(1, 12) = "0,   97,  297,  400, 600, 800, 897, 1000"
        Edit_OilIn_Curve(0, 13) = "24,  36,  48,   68,  88,  119, 149, 177"
        Edit_OilIn_Curve(1, 13) = "0,   97,  200,  297, 400, 600, 800, 1000"
        Edit_OilIn_Curve(0, 14) = "15, 30,  50,  86,  100, 132, 168,  200"
        Edit_OilIn_Curve(1, 14) = "0,  100, 200, 400, 500, 700, 1000, 1000"
        Edit_OilIn_Curve(0, 15) = "15, 30,  50,  86,  100, 132, 168,  200"
        Edit_OilIn_Curve(1, 15) = "0,  100, 200, 400, 500, 700, 1000, 1000"

        ReDim Edit_TemIn_Curve(1, 15)
        Edit_TemIn_Curve(0, 0) = "0, 64,  128, 192, 256, 320, 384, 480"
        Edit_TemIn_Curve(1, 0) = "0, 0,   0,   0,   0,   0,   0,   0"
        Edit_TemIn_Curve(0, 1) = "0, 64,  96,  128, 192, 256, 320, 384, 480"
        Edit_TemIn_Curve(1, 1) = "0, 0,   0,   0,   0,   0,   0,   0,   0"
        Edit_TemIn_Curve(0, 2) = "0, 64,  96,  128, 192, 256, 320, 384, 480"
        Edit_TemIn_Curve(1, 2) = "0, 0,   0 ,  0,   0,   0,    0,  0,    0"
        Edit_TemIn_Curve(0, 3) = "0,    21,   28,   39,   56,  116,  258,  258"
        Edit_TemIn_Curve(1, 3) = "140,  110,  100,  90,   80,   60,   40,  40"
        Edit_TemIn_Curve(0, 4) = "0,   32,  64, 96, 128, 192, 256, 416"
        Edit_TemIn_Curve(1, 4) = "163, 110, 85, 73, 64,  53,  44,  35"
        Edit_TemIn_Curve(0, 5) = "0,   32,  64,  96,  128, 192, 256, 416"
        Edit_TemIn_Curve(1, 5) = "225, 147, 121, 105, 95,  83,  74,  63"
        Edit_TemIn_Curve(0, 6) = "0,   32,  64, 96, 128, 192, 256, 480"
        Edit_TemIn_Curve(1, 6) = "180, 112, 93, 80, 72,  60,  52,  36"
        Edit_TemIn_Curve(0, 7) = "0,   21,  28,  39, 56,  116, 258, 300"
        Edit_TemIn_Curve(1, 7) = "140, 110, 100, 90, 80,  60,  40,  20"
        Edit_TemIn_Curve(0, 8) = "0,   32,  64, 96, 128, 192, 256, 480"
        Edit_TemIn_Curve(1, 8) = "180, 115, 93, 80, 73,  61,  53,  38"
        Edit_TemIn_Curve(0, 9) = "19,  32,  56,  77, 106, 217, 327, 508"
        Edit_TemIn_Curve(1, 9) = "140, 120, 100, 90, 80,  60,  50,  40"
        Edit_TemIn_Curve(0, 10) = "0,   47,  77,  133, 246, 300, 400, 450"
        Edit_TemIn_Curve(1, 10) = "140, 120, 100, 80,  60,  50,  40,  35"
        Edit_TemIn_Curve(0, 11) = "0,   17,  28,  36,  64, 128, 288, 732"
        Edit_TemIn_Curve(1, 11) = "180, 130, 110, 100, 80, 60,  40,  20"
        Edit_TemIn_Curve(0, 12) = "100, 108, 116, 124, 131, 139, 146, 154"
        Edit_TemIn_Curve(1, 12) = "0,   20,  40,  60,  80,  100, 120, 140"
        Edit_TemIn_Curve(0, 13) = "0,   21,  28,  39, 56, 116, 258, 300"
        Edit_TemIn_Curve(1, 13) = "140, 110, 100, 90, 80, 60,  40,  20"
        Edit_TemIn_Curve(0, 14) = "0,   21,  28,  39, 56, 116, 258, 300"
        Edit_TemIn_Curve(1, 14) = "140, 110, 100, 90, 80, 60,  40,  20"
        Edit_TemIn_Curve(0, 15) = "0,   21,  28,  39, 56, 116, 258, 300"
        Edit_TemIn_Curve(1, 15) = "140, 110, 100, 90, 80, 60,  40,  20"

        ReDim Edit_FuelIn_Curve(1, 15)
        Edit_FuelIn_Curve(0, 0) = "0, 64,  128, 192, 256, 320, 384, 480"
        Edit_FuelIn_Curve(1, 0) = "0, 0,   0,   0,   0,   0,   0,   0"
        Edit_FuelIn_Curve(0, 1) = "0, 64,  96,  128, 192, 256, 320, 384, 480"
        Edit_FuelIn_Curve(1, 1) = "0, 0,   0,   0,   0,   0,   0,   0,   0"
        Edit_FuelIn_Curve(0, 2) = "0, 64,  96,  128, 192, 256, 320, 384, 480"
        Edit_FuelIn_Curve(1, 2) = "0, 0,   0,   0,   0,   0,    0,  0,    0"
        Edit_FuelIn_Curve(0, 3) = "7,   21,   34,   71,  107,  128,  156,  196"
        Edit_FuelIn_Curve(1, 3) = "100, 75,   50,   25,    0,    0,  0,    0"
        Edit_FuelIn_Curve(0, 4) = "0,  32,  96,  192,  288,  352, 384, 448"
        Edit_FuelIn_Curve(1, 4) = "0,  14,  51,  107,  163,  201, 220, 255"
        Edit_FuelIn_Curve(0, 5) = "0,   32,  64,  96,  128,  352, 448, 480"
        Edit_FuelIn_Curve(1, 5) = "100, 63,  29,  0,   0,    0,   0,   0"
        Edit_FuelIn_Curve(0, 6) = "0,   32,  64,  96,  160,  192, 224, 256"
        Edit_FuelIn_Curve(1, 6) = "115, 100, 85,  70,   40,  25,  10,  0"
        Edit_FuelIn_Curve(0, 7) = "0,  32,  96,  128,  160, 192, 224, 256"
        Edit_FuelIn_Curve(1, 7) = "0,  37,  107, 142,  178, 213, 249, 255"
        Edit_FuelIn_Curve(0, 8) = "0,  32,  64,  96 ,  160,  224, 256, 480"
        Edit_FuelIn_Curve(1, 8) = "0,  110, 213, 255,  255,  255, 255, 255"
        Edit_FuelIn_Curve(0, 9) = "0,   32,  64,  96,  160,  224, 256, 480"
        Edit_FuelIn_Curve(1, 9) = "116, 64,  14,  0,   0,    0 ,  0,   0"
        Edit_FuelIn_Curve(0, 10) = "0,   7,   21,  34,  71,  107, 256, 480"
        Edit_FuelIn_Curve(1, 10) = "100, 100, 75,  50,  25,    0,   0,  0"
        Edit_FuelIn_Curve(0, 11) = "0,  20,  40,  80,  100, 120, 160, 200"
        Edit_FuelIn_Curve(1, 11) = "0,  10,  20,  40,  50,  60,  80,  100"
        Edit_FuelIn_Curve(0, 12) = "0,  20,  40,  80,  100, 120, 160, 200"
        Edit_FuelIn_Curve(1, 12) = "0,  10,  20,  40,  50,  60,  80,  100"
        Edit_FuelIn_Curve(0, 13) = "0,  20,  40,  80,  100, 120, 160, 200"
        Edit_FuelIn_Curve(1, 13) = "0,  10,  20,  40,  50,  60,  80,  100"
        Edit_FuelIn_Curve(0, 14) = "0,  20,  40,  80,  100, 120, 160, 200"
        Edit_FuelIn_Curve(1, 14) = "0,  10,  20,  40,  50,  60,  80,  100"
        Edit_FuelIn_Curve(0, 15) = "0,  20,  40,  80,  100, 120, 160, 200"
        Edit_FuelIn_Curve(1, 15) = "0,  10,  20,  40,  50,  60,  80,  100"

        ' i selects the table column; entry 3 instead means a self-defined curve read from
        ' IndataConfig, so column 3 of each table is never plotted.
        i = CByte(Curve_CommBox.SelectedIndex)
        Dim Is_Self_define As Boolean
        If Curve_CommBox.SelectedIndex = 3 Then Is_Self_define = True Else Is_Self_define = False
        Label1.BackColor = Drawing.Color.FromArgb(129, 255, 255)
        Label1.Width = 20
        Label1.Text = "Ω"

        ' Eight points, indexes 0 to 7; a Curve_Type outside 1 to 3 leaves them as created here.
        ReDim ParaSet.DisCurve.Points(7)
        If Curve_Type = 2 Then
            Button_UNIT.Visible = True
            If Not Is_Self_define Then
                Dim PointStr_X() As String = Edit_OilIn_Curve(0, i).Split(","c)
                Dim PointStr_Y() As String = Edit_OilIn_Curve(1, i).Split(","c)

                For j As Byte = 0 To 7
                    ' Point j takes the j-th X and Y entries of the chosen column; for example,
                    ' column 0 of type 2 gives point 1 = (30, 100).
                    ParaSet.DisCurve.Points(j).X = CInt(PointStr_X(j))
                    ParaSet.DisCurve.Points(j).Y = CInt(PointStr_Y(j))
                Next j
            Else
                For j As Byte = 0 To 7
                    ' Stored layout: X values at Sensor_Addr+20..27 and Y values at
                    ' Sensor_Addr+28..35, the same slots Button1_Click writes.
                    ParaSet.DisCurve.Points(j).X = IndataConfig(Sensor_Addr + 20 + j)
                    ParaSet.DisCurve.Points(j).Y = IndataConfig(Sensor_Addr + 28 + j)
                Next j
            End If

            ' Stored pressure is in kPa, so the unit label starts at kPa; the unit button and OK
            ' both read this label to know the current unit.
            AxTChart1.Tools.Items(1).AsAnnotation.Text = "kPa"
        ElseIf Curve_Type = 1 Then
            Button_UNIT.Visible = True
            If Not Is_Self_define Then
                Dim PointStr_X() As String = Edit_TemIn_Curve(0, i).Split(","c)
                Dim PointStr_Y() As String = Edit_TemIn_Curve(1, i).Split(","c)

                For j As Byte = 0 To 7
                    ParaSet.DisCurve.Points(j).X = CInt(PointStr_X(j))
                    ParaSet.DisCurve.Points(j).Y = CInt(PointStr_Y(j))
                Next j
            Else
                For j As Byte = 0 To 7
                    ParaSet.DisCurve.Points(j).X = IndataConfig(Sensor_Addr + 20 + j)
                    ' Temperature Y is read through Cint16 here and saved through Cuint16 in
                    ' Button1_Click, while the other types use the stored value directly.
                    ParaSet.DisCurve.Points(j).Y = Cint16(IndataConfig(Sensor_Addr + 28 + j))
                Next j
            End If

            AxTChart1.Tools.Items(1).AsAnnotation.Text = "°C"
        ElseIf Curve_Type = 3 Then

            ' This branch does not show Button_UNIT, and the unit handler has no case for type 3,
            ' so fuel Y stays in its stored units.
            If Not Is_Self_define Then
                Dim PointStr_X() As String = Edit_FuelIn_Curve(0, i).Split(","c)
                Dim PointStr_Y() As String = Edit_FuelIn_Curve(1, i).Split(","c)

                For j As Byte = 0 To 7
                    ParaSet.DisCurve.Points(j).X = CInt(PointStr_X(j))
                    ParaSet.DisCurve.Points(j).Y = CInt(PointStr_Y(j))
                Next j
            Else
                For j As Byte = 0 To 7
                    ParaSet.DisCurve.Points(j).X = IndataConfig(Sensor_Addr + 20 + j)
                    ParaSet.DisCurve.Points(j).Y = IndataConfig(Sensor_Addr + 28 + j)
                Next j
            End If

            AxTChart1.Tools.Items(1).AsAnnotation.Text = "％"
        End If

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CANCEL.Click
        ' Closes without touching IndataConfig, so any drags or typed edits are discarded.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Dim i As Byte

        ' Saves the series rather than ParaSet.DisCurve.Points, because drags and field edits
        ' change only the series. X is rounded, and Y is converted back to the stored unit
        ' according to the unit label.
        If Curve_Type = 2 Then
            If AxTChart1.Tools.Items(1).AsAnnotation.Text = "Psi" Then
                For i = 0 To 7
                    IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))

                    ' Negative pressures are stored as 0.
                    If AxTChart1.Series(0).PointValue(i) < 0 Then
                        IndataConfig(Sensor_Addr + 28 + i) = 0
                    Else
                        ' Psi back to kPa: 29 Psi * 100 / 14.5 = 200.
                        IndataConfig(Sensor_Addr + 28 + i) = Math.Round(AxTChart1.Series(0).PointValue(i) * 100.0R / 14.5)
                    End If

                Next i
            ElseIf AxTChart1.Tools.Items(1).AsAnnotation.Text = "kPa" Then
                For i = 0 To 7
                    IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))

                    If AxTChart1.Series(0).PointValue(i) < 0 Then
                        IndataConfig(Sensor_Addr + 28 + i) = 0
                    Else
                        IndataConfig(Sensor_Addr + 28 + i) = Math.Round(AxTChart1.Series(0).PointValue(i))
                    End If
                Next i
            ElseIf AxTChart1.Tools.Items(1).AsAnnotation.Text = "Bar" Then
                For i = 0 To 7
                    IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))

                    If AxTChart1.Series(0).PointValue(i) < 0 Then
                        IndataConfig(Sensor_Addr + 28 + i) = 0
                    Else
                        ' Bar back to kPa: 2 Bar * 100 = 200.
                        IndataConfig(Sensor_Addr + 28 + i) = Math.Round(AxTChart1.Series(0).PointValue(i) * 100.0R)
                    End If
                Next i
            End If
        ElseIf Curve_Type = 1 Then
            If AxTChart1.Tools.Items(1).AsAnnotation.Text = "°F" Then
                For i = 0 To 7
                    IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))
                    ' °F back to °C before storing: 212 °F gives (212 - 32) * 5 / 9 = 100.
                    ' Temperatures are not clamped at 0.
                    IndataConfig(Sensor_Addr + 28 + i) = Cuint16(Math.Round((AxTChart1.Series(0).PointValue(i) - 32) * 5 / 9))
                Next i
            Else
                For i = 0 To 7
                    IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))
                    IndataConfig(Sensor_Addr + 28 + i) = Cuint16(Math.Round(AxTChart1.Series(0).PointValue(i)))
                Next i
            End If
        ElseIf Curve_Type = 3 Then
            For i = 0 To 7
                IndataConfig(Sensor_Addr + 20 + i) = Math.Round(AxTChart1.Series(0).ValueLists.Items(0).Value(i))

                If AxTChart1.Series(0).PointValue(i) < 0 Then
                    IndataConfig(Sensor_Addr + 28 + i) = 0
                Else
                    IndataConfig(Sensor_Addr + 28 + i) = Math.Round(AxTChart1.Series(0).PointValue(i))
                End If
            Next i
        End If
        ' Selecting entry 3 marks the curve as self-defined, so the next Initial_Curve reads the
        ' values just stored instead of a table column.
        Curve_CommBox.SelectedIndex = 3: Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UNIT.Click '单位
        Dim i As Integer

        ' Cycles pressure through kPa, Bar, Psi and back to kPa, and temperature between °C and
        ' °F, converting each Y in the series and the left axis limits while X stays as it is; the
        ' label text is the only record of the current unit.
        If Curve_Type = 2 Then
            If AxTChart1.Tools.Items(1).AsAnnotation.Text = "Psi" Then
                AxTChart1.Tools.Items(1).AsAnnotation.Text = "kPa"

                For i = 0 To 7
                    AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                    ' Psi to kPa: 29 / 14.5 * 100 = 200.
                    AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) / 14.5 * 100.0
                Next i

                ' The +5 and -5 carry the axis's lower margin through each step: a -5 kPa minimum
                ' becomes (-5 + 5) / 100 - 1 = -1 Bar, then (-1 + 1) * 14.5 - 5 = -5 Psi, then (-5
                ' + 5) / 14.5 * 100 - 5 = -5 kPa.
                AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 5) / 14.5 * 100.0 - 5, (AxTChart1.Axis.Left.Maximum / 14.5 * 100.0))
                AxTChart1.Series(0).ValueFormat = "0"
            ElseIf AxTChart1.Tools.Items(1).AsAnnotation.Text = "kPa" Then
                AxTChart1.Tools.Items(1).AsAnnotation.Text = "Bar"

                For i = 0 To 7
                    AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                    AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) / 100.0
                Next i

                AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 5) / 100 - 1, (AxTChart1.Axis.Left.Maximum / 100))
                ' Bar values are fractional, so the series format shows up to two decimals.
                AxTChart1.Series(0).ValueFormat = "##0.##"
            ElseIf AxTChart1.Tools.Items(1).AsAnnotation.Text = "Bar" Then
                AxTChart1.Tools.Items(1).AsAnnotation.Text = "Psi"

                For i = 0 To 7
                    AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                    ' Bar to Psi: 2 * 14.5 = 29.
                    AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) * 14.5
                Next i

                AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 1) * 14.5 - 5, (AxTChart1.Axis.Left.Maximum * 14.5))
                AxTChart1.Series(0).ValueFormat = "0"
            End If
        ElseIf Curve_Type = 1 Then
            If AxTChart1.Tools.Items(1).AsAnnotation.Text = "°F" Then
                AxTChart1.Tools.Items(1).AsAnnotation.Text = "°C"

                For i = 0 To 7
                    AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                    ' °F to °C: (212 - 32) * 5 / 9 = 100.
                    AxTChart1.Series(0).PointValue(i) = (AxTChart1.Series(0).PointValue(i) - 32) * 5.0 / 9
                Next i

                AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum - 32) * 5.0 / 9, ((AxTChart1.Axis.Left.Maximum - 32) * 5.0 / 9))
                AxTChart1.Series(0).ValueFormat = "0"
            ElseIf AxTChart1.Tools.Items(1).AsAnnotation.Text = "°C" Then
                AxTChart1.Tools.Items(1).AsAnnotation.Text = "°F"

                For i = 0 To 7
                    AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                    AxTChart1.Series(0).PointValue(i) = (AxTChart1.Series(0).PointValue(i) * 9.0 / 5 + 32)
                Next i

                ' Limits convert with the same formula as the points: a -5 °C minimum becomes -5 *
                ' 9 / 5 + 32 = 23 °F.
                AxTChart1.Axis.Left.SetMinMax(AxTChart1.Axis.Left.Minimum * 9.0 / 5 + 32, (AxTChart1.Axis.Left.Maximum * 9.0 / 5 + 32))
                AxTChart1.Series(0).ValueFormat = "0"
            End If
        End If

        ' Each field that changes raises its ValueChanged handler, which writes the value back to
        ' the series and, unless every value is 0, resets the axis from all fields, replacing the
        ' limits set above. Converted Y values must stay inside the fields' Minimum and Maximum.
        For i = 0 To 7
            XNums(i).Value = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
            YNums(i).Value = AxTChart1.Series(0).PointValue(i)
        Next i

    End Sub

    Private Sub NumericUpDownNum_X_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_NumericUpDown2.ValueChanged, X_NumericUpDown3.ValueChanged, X_NumericUpDown4.ValueChanged, X_NumericUpDown5.ValueChanged, X_NumericUpDown6.ValueChanged, X_NumericUpDown7.ValueChanged, X_NumericUpDown8.ValueChanged, X_NumericUpDown1.ValueChanged
        Dim k As Byte
        ' Skips the programmatic changes Load makes while it fills the fields.
        If Not Me.IsLoad Then Exit Sub

        With CType(sender, NumericUpDown)
            ' Point index from the control name: "X_NumericUpDown" is 15 characters long, so
            ' "X_NumericUpDown3" yields "3" and k = 2.
            k = CByte(Mid(.Name, 16, Len(.Name) - 15) - 1)
        End With

        ' Keeps X ascending by pulling a value below the left neighbour, or above the right one,
        ' back to that neighbour. The reassignment raises this handler again, and that call finds
        ' the value in range and runs normally.
        If (k > 0) And (k < 7) Then
            If XNums(k).Value < XNums(k - 1).Value Then XNums(k).Value = XNums(k - 1).Value
            If XNums(k).Value > XNums(k + 1).Value Then XNums(k).Value = XNums(k + 1).Value
        End If
        If k = 0 Then
            If XNums(k).Value > XNums(k + 1).Value Then XNums(k).Value = XNums(k + 1).Value
        End If
        If k = 7 Then
            If XNums(k).Value < XNums(k - 1).Value Then XNums(k).Value = XNums(k - 1).Value
        End If

        With AxTChart1.Series(0)
            .ValueLists.Items(0).Value(k) = CDbl(XNums(k).Value)
        End With

        Dim i As Byte
        Dim XMIN As Short, XMIN_last As Integer, XMAX As Short, XMAX_last As Integer

        ' Both trackers start at 0, so XMIN_last ends as the largest field value and XMAX_last as
        ' the smallest value or 0, whichever is lower. The bottom axis then spans smallest * 0.9 -
        ' 5 to largest * 1.1, as in Refurbish_display; X values 15..200 give -5 to 220.
        For i = 0 To 7
            If XMIN_last < XNums(i).Value Then XMIN_last = CInt(XNums(i).Value)
            If XMAX_last > XNums(i).Value Then XMAX_last = CInt(XNums(i).Value)
        Next i

        ' XMIN and XMAX are 0 on every call, so the axis is reset whenever any field holds a
        ' non-zero value.
        If (XMIN <> XMIN_last) Or (XMAX <> XMAX_last) Then
            XMIN = CShort(XMIN_last): XMAX = CShort(XMAX_last)
            AxTChart1.Axis.Bottom.SetMinMax(XMAX * 0.9 - 5, XMIN * 1.1)
        End If

        AxTChart1.Repaint()
    End Sub

    Private Sub NumericUpDownNum_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y_NumericUpDown1.ValueChanged, Y_NumericUpDown2.ValueChanged, Y_NumericUpDown3.ValueChanged, Y_NumericUpDown4.ValueChanged, Y_NumericUpDown5.ValueChanged, Y_NumericUpDown6.ValueChanged, Y_NumericUpDown7.ValueChanged, Y_NumericUpDown8.ValueChanged
        Dim k As Byte
        If Not Me.IsLoad Then Exit Sub

        With CType(sender, NumericUpDown)
            k = CByte(Mid(.Name, 16, Len(.Name) - 15) - 1)
        End With
        ' Y goes straight to the series with no neighbour check, so the curve may rise and fall
        ' freely.
        AxTChart1.Series(0).PointValue(k) = CDbl(YNums(k).Value)

        Dim i As Byte
        Dim YMIN As Short, YMIN_last As Integer, YMAX As Short, YMAX_last As Integer

        ' Same range rule as the X handler with a 20% top margin: Y values 0..1000 give a left
        ' axis of -5 to 1200, and a lowest point of -50 gives a lower limit of -50.
        For i = 0 To 7
            If YMIN_last < YNums(i).Value Then YMIN_last = CInt(YNums(i).Value)
            If YMAX_last > YNums(i).Value Then YMAX_last = CInt(YNums(i).Value)
        Next i

        If (YMIN <> YMIN_last) Or (YMAX <> YMAX_last) Then
            YMIN = CShort(YMIN_last): YMAX = CShort(YMAX_last)
            AxTChart1.Axis.Left.SetMinMax(YMAX * 0.9 - 5, YMIN * 1.2)
        End If

        AxTChart1.Repaint()
    End Sub

    Private Sub NumericUpDownNum_X_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles X_NumericUpDown1.KeyUp, X_NumericUpDown2.KeyUp, X_NumericUpDown3.KeyUp, X_NumericUpDown4.KeyUp, X_NumericUpDown5.KeyUp, X_NumericUpDown6.KeyUp, X_NumericUpDown7.KeyUp, X_NumericUpDown8.KeyUp
        ' Enter moves from a point's X field to its Y field, so the X and Y pairs can be typed in
        ' sequence.
        If (e.KeyCode = Keys.Enter) Then
            Dim t As Byte
            With CType(sender, NumericUpDown)
                t = CByte(Mid(.Name, 16, Len(.Name) - 15) - 1)
            End With
            YNums(t).Focus()
            ' Text is selected from position 0, so typing replaces the value shown.
            YNums(t).Select(0, Len(YNums(t).Value))

        End If
    End Sub

    Private Sub NumericUpDownNum_Y_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Y_NumericUpDown1.KeyUp, Y_NumericUpDown2.KeyUp, Y_NumericUpDown3.KeyUp, Y_NumericUpDown4.KeyUp, Y_NumericUpDown5.KeyUp, Y_NumericUpDown6.KeyUp, Y_NumericUpDown7.KeyUp, Y_NumericUpDown8.KeyUp
        If (e.KeyCode = Keys.Enter) Then
            Dim t As Byte
            With CType(sender, NumericUpDown)
                t = CByte(Mid(.Name, 16, Len(.Name) - 15) - 1)
            End With
            ' Enter in a Y field moves to the next point's X field; in the last Y field it does
            ' nothing.
            If t < 7 Then
                XNums(t + 1).Focus()
                XNums(t + 1).Select(0, Len(XNums(t + 1).Value))
            End If
        End If
    End Sub
End Class
