''' <summary>
''' Declares overridable read-only string-array properties in C, E and TW variants for inputs,
''' outputs, ATS state, pressure, temperature and PLC alarm text, plus a settable name. The base
''' class leaves these arrays as Nothing unless a subclass overrides them. A shared helper turns a
''' character code into a 24×24 glyph by reading 72 bytes from a font file beside the executable and
''' returning them as hex.
''' </summary>
Public Class Controller
    Public Overridable Property ConName As String
    Public Overridable ReadOnly Property Input_C As String()
    Public Overridable ReadOnly Property Input_E As String()
    Public Overridable ReadOnly Property Input_TW As String()
    Public Overridable ReadOnly Property Output_C As String()
    Public Overridable ReadOnly Property Output_E As String()
    Public Overridable ReadOnly Property Output_TW As String()
    Public Overridable ReadOnly Property ATSState_C As String()
    Public Overridable ReadOnly Property ATSState_E As String()
    Public Overridable ReadOnly Property ATSState_TW As String()

    Public Overridable ReadOnly Property Pressure_C As String()
    Public Overridable ReadOnly Property Pressure_E As String()
    Public Overridable ReadOnly Property Pressure_TW As String()


    Public Overridable ReadOnly Property Temperature_C As String()
    Public Overridable ReadOnly Property Temperature_E As String()
    Public Overridable ReadOnly Property Temperature_TW As String()

    Public Shared Function GetZiku24_24(ByVal StrUcode As UInt16) As String
        Dim sblBuilder As New System.Text.StringBuilder

        Dim mystart As UInt32
        Dim myFile As String
        Dim FileByte() As Byte
        Try
            'UCODE 减去前面英文部分, 乘以每个字科所占字节
            mystart = CUInt(((StrUcode - 0) * 72))
            myFile = Application.StartupPath & "\hzk24f.dat"
            ' The whole file is read on every call. A missing or unreadable file lands in the
            ' Catch, which warns and returns the all-zero glyph.
            FileByte = My.Computer.FileSystem.ReadAllBytes(myFile)
            ' A start offset past the end of the file returns the same 144-character zero string
            ' instead of throwing.
            If mystart >= FileByte.Length Then Return "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000"
        Catch ex As Exception
            MsgBox(Common.Info(ParaSet.info_Text.缺少字库文件_请与厂家联系))
            Return "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End Try
        Dim i As Byte = 0
        For i = 0 To 71
            ' Each byte becomes two uppercase hex digits, padded on the left by Right, so byte 10
            ' gives 0A and the result is 144 characters.
            sblBuilder.Append(Right("00" & Hex(FileByte(CInt(mystart + i))), 2))
        Next
        Return sblBuilder.ToString
    End Function
    ''' <summary>
    ''' The alarm text arrays follow the same C, TW and E grouping and are left for subclasses to
    ''' fill.
    ''' </summary>
    Public Overridable ReadOnly Property PLCAlarmStr_C As String()
    Public Overridable ReadOnly Property PLCAlarmStr_TW As String()
    Public Overridable ReadOnly Property PLCAlarmStr_E As String()
End Class
