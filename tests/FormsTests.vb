''' <summary>
''' Every window of the program opens on the factory defaults, and the language switch turns the
''' main window's resource captions English and back.
''' </summary>
<Collection("Globals")>
Public Class FormsTests

    Public Sub New()
        TestGlobals.Reset(0)
        Define.ComData_Err = True
    End Sub

    Public Shared Iterator Function Forms() As IEnumerable(Of Object())
        For Each t In GetType(FrmMain).Assembly.GetTypes().Concat(GetType(NorleNix.Common).Assembly.GetTypes())
            ' Types from both the program assembly and the NorleNix assembly become theory cases,
            ' passed by name.
            If t.IsSubclassOf(GetType(Form)) Then Yield {t.Name}
        Next
    End Function

    <Theory>
    <MemberData(NameOf(Forms))>
    Public Sub FormOpensOnTheDefaultsWithoutAnError(ByVal name As String)
        ' The type is found again by name; First takes the first match across the two assemblies.
        Dim t = GetType(FrmMain).Assembly.GetTypes().Concat(GetType(NorleNix.Common).Assembly.GetTypes()).First(Function(x) x.Name = name)
        Define.Tag_treeview = &H102000
        Define.Sensor_Frm_Num = 1
        Define.Input_Frm_Num = 1
        Define.Bat_Frm_Num = 1
        Using answer As New MsgBoxAnswer, f As Form = Activator.CreateInstance(t)
            ' FrmMain is only constructed, not shown; every other form is shown, given one message
            ' pass and closed.
            If t IsNot GetType(FrmMain) Then
                f.Show()
                Application.DoEvents()
                f.Close()
            End If
            ' Opening on the defaults must not raise any message box.
            Assert.Empty(answer.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageSwitchTurnsTheMenusEnglishAndBack()
        Dim f As New FrmMain
        Try
            ALC404.Common.changeLanguage("en-US", f)
            Assert.Equal("&File", f.FileMenu.Text)
            Assert.Equal("&Help", f.HelpMenu.Text)
            ALC404.Common.changeLanguage("zh-CN", f)
            Assert.Equal("文件(&F)", f.FileMenu.Text)
        Finally
            ' Both cultures are reset so that later tests do not inherit the language switch.
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        End Try
    End Sub

    <Fact>
    Public Sub EnginePageFollowsTheLanguage()
        ' With InitValue(1) set to 1, the page shows English captions and engine type names.
        Define.InitValue(1) = 1
        Using f As New Frm_Engine
            f.Show()
            Assert.Equal("Flywheel Teeth", f.Label_name_teeth.Text)
            Assert.Equal(ParaSet.EngineType_E(0), f.ComboBox_engineType.Items(0))
        End Using
    End Sub

End Class
