''' <summary>
''' The sensor curve editor, opened from the sensor page, on the chart stand-in.
''' </summary>
<Collection("Globals")>
Public Class CurveTests

    Private Shared Sub Mouse(ByVal chart As Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(chart, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' Opens the editor from sensor 1's page, a temperature sensor on the given curve, hands it to
    ' act once it shows, then closes the page.
    Private Shared Sub OnCurve(ByVal curveIndex As UInt16, ByVal act As Action(Of Frm_curve))
        Define.Sensor_Frm_Num = 1
        Define.IndataConfig(165) = 1
        Define.IndataConfig(166) = curveIndex
        Dim sensor = ALC404.My.MyProject.Forms.Frm_Sensor1
        sensor.Show()
        Dim drive As New Timer With {.Interval = 100}
        AddHandler drive.Tick,
            Sub()
                Dim curve = Application.OpenForms.OfType(Of Frm_curve)().FirstOrDefault()
                If curve Is Nothing Then Return
                drive.Stop()
                act(curve)
            End Sub
        drive.Start()
        sensor.Button_curveSet.PerformClick()
        sensor.Close()
    End Sub

    <Fact>
    Public Sub DraggingAPointChangesTheCurveWrittenOnOk()
        TestGlobals.Reset()
        Dim shown As Double
        OnCurve(4,
            Sub(curve)
                Dim chart = curve.AxTChart1, s = chart.Series(0)
                ' Screen position of point 2 from the chart's own linear scale.
                Dim px = Function(v As Double, f As Func(Of Integer, Double)) CInt((v - f(0)) / (f(1) - f(0)))
                Dim x = px(s.ValueLists.Items(0).Value(2), AddressOf s.XScreenToValue)
                Dim y = px(s.PointValue(2), AddressOf s.YScreenToValue)
                shown = s.PointValue(2)
                Mouse(chart, "OnMouseDown", x, y)
                Mouse(chart, "OnMouseMove", x, y - 40)
                Mouse(chart, "OnMouseUp", x, y - 40)
                curve.Button_OK.PerformClick()
            End Sub)
        Assert.InRange(Define.IndataConfig(165 + 28 + 2), shown + 1, shown + 1000)
        Assert.Equal(3US, Define.IndataConfig(166))
    End Sub

    ' A user temperature curve keeps degrees below zero as signed words: it opens again, and OK
    ' writes the same words back.
    <Fact>
    Public Sub UserTemperatureCurveBelowZeroOpensAgain()
        TestGlobals.Reset()
        Dim words() As UInt16 = {10, 20, 40, 80, 120, 160, 200, 250, 65526, 0, 10, 30, 50, 70, 90, 120}
        words.CopyTo(Define.IndataConfig, 185)
        OnCurve(3, Sub(curve) curve.Button_OK.PerformClick())
        Assert.Equal(words, Define.IndataConfig.Skip(185).Take(16).ToArray())
    End Sub

End Class
