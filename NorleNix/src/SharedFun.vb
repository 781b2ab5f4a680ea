' Turns raw 16-bit readings into display text and picks language strings. GetMonitorValue is the
' core: it maps reserved sentinel values to marker strings and otherwise scales the value. The
' temperature, pressure and level formatters call it, add units and converted figures, and repeat
' the marker in every slot. The Cint16, Cuint16 and Cint32 helpers reinterpret unsigned words as
' signed two's-complement values and back, and the language-string functions choose an array by
' Common.Language and return "******" on any failure.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.IO.Ports

Public Class SharedFun

    ''' <summary>
    ''' Symbol -1 (the default) reads the word as signed, and any other value reads it as unsigned.
    ''' Point 1 or 2 divides by 10 or 100, and any other value gives a whole number. Format uses the
    ''' thread's current culture, so the decimal separator follows SetLanguage.
    ''' </summary>
    Public Shared Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal Symbol As Integer = -1) As String
        If Symbol = -1 Then

            ' Sentinels are compared as Integer, so 32767, 32766, 32768 and 32769 are caught
            ' before the signed conversion would turn the upper two into negatives.
            If monitorValue = Short.MaxValue Then  '显示++++
                Return "++++"
            ElseIf monitorValue = Short.MaxValue - 1 Then  '显示####
                Return "####"
            ElseIf monitorValue = Short.MaxValue + 1 Then  '显示----
                Return "LLLL" 'HGM 换成 "LLLL"
            ElseIf monitorValue = Short.MaxValue + 2 Then  'SPM显示----
                Return "HHHH" 'HGM 换成 "HHHH"
            Else
                If Point = 1 Then
                    ' Example: 65526 becomes -10 through Cint16 and is shown as "-1.0" with Point
                    ' 1.
                    Return (Format(Cint16(monitorValue) / 10, "0.0")) '保留1位小数
                ElseIf Point = 2 Then
                    Return (Format(Cint16(monitorValue) / 100, "0.00")) '保留2位小数
                Else
                    Return CStr(Cint16(monitorValue))
                End If
            End If
        Else
            '无符号
            If monitorValue = &HFFFF Then  '显示++++
                Return "++++"
            ElseIf monitorValue = &HFFFE Then  '显示####
                Return "####"
            Else
                ' Example: 1234 with Point 2 gives "12.34", and values on this path are never
                ' negative.
                If Point = 1 Then
                    Return (Format(monitorValue / 10, "0.0")) '保留1位小数
                ElseIf Point = 2 Then
                    Return (Format(monitorValue / 100, "0.00")) '保留2位小数
                Else
                    Return CStr(monitorValue)
                End If
            End If

        End If
    End Function

    ''' <summary>
    ''' Flag 1 gives Celsius only. Otherwise Fahrenheit is 32 + signed raw value × 1.8, rounded to
    ''' whole degrees, so 25 gives "25°C , 77°F". The raw value is shown without a decimal point.
    ''' </summary>
    Public Shared Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return GetMonitorValue(TempValue) & " °" + "C"
        Else
            If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Or GetMonitorValue(TempValue) = "HHHH" Or GetMonitorValue(TempValue) = "LLLL" Then
                Return GetMonitorValue(TempValue) & "°C , " & GetMonitorValue(TempValue) & "°F"
            Else
                Return GetMonitorValue(TempValue) & "°C , " & Format((32 + Cint16(TempValue) * 1.8), "0;-0;0") & "°F"
            End If
        End If
    End Function

    ''' <summary>
    ''' Bar is the unsigned raw value / 100 and Psi is raw × 0.145, so 250 gives "250kPa , 2.50 Bar
    ''' , 36.25 Psi".
    ''' </summary>
    Public Shared Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return GetMonitorValue(PressValue) & " kPa"
        Else
            If GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Or GetMonitorValue(PressValue) = "HHHH" Or GetMonitorValue(PressValue) = "LLLL" Then
                Return GetMonitorValue(PressValue) & "kPa , " & GetMonitorValue(PressValue) & " Bar , " & GetMonitorValue(PressValue) & " Psi"
            Else
                Return GetMonitorValue(PressValue) & "kPa , " & Format((PressValue / 100), "0.00") & " Bar , " & Format((PressValue * 0.145), "0.00") & " Psi"
            End If
        End If
    End Function

    Public Shared Function GetLevelValue(ByVal LevelValue As UInt16) As String
        Return GetMonitorValue(LevelValue) & " %"
    End Function

    Public Shared Function GetLevel_FuelTankVolumeValue(ByVal LevelValue As UInt16, ByVal VolumeValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return GetMonitorValue(LevelValue) & " %"
        Else
            If GetMonitorValue(LevelValue) = "++++" Or GetMonitorValue(LevelValue) = "####" Or GetMonitorValue(LevelValue) = "HHHH" Or GetMonitorValue(LevelValue) = "LLLL" Then
                Return GetMonitorValue(LevelValue) & "% , " & GetMonitorValue(LevelValue) & " L"
            Else
                ' Litres are level percent × VolumeValue / 100, formatted with no pattern so
                ' fractions show: level 33 with volume 50 gives "33% , 16.5 L".
                Return GetMonitorValue(LevelValue) & "% , " & Format((Cint32(LevelValue) * VolumeValue / 100), "") & " L"
            End If
        End If
    End Function

    ''' <summary>
    ''' Two's-complement reinterpretation: 32768 to 65535 become the value minus 65536 (65535 gives
    ''' -1), and lower values pass through unchanged.
    ''' </summary>
    Public Shared Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= Short.MaxValue + 1 Then
            Return Data - (UInt16.MaxValue + 1)
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Inverse of Cint16, so -1 gives 65535.
    ''' </summary>
    Public Shared Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Return (UInt16.MaxValue + 1) + Data
        Else
            Return Data
        End If
    End Function

    Public Shared Function Cint32(ByVal Data As UInt32) As Int32
        ' The 1L forces Long arithmetic, so Int32.MaxValue + 1 does not overflow.
        If Data >= (Int32.MaxValue + 1L) Then
            Return Data - (UInt32.MaxValue + 1)
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Joins the high and low words into one Integer. &amp;H7FFFFFFF and &amp;H7FFFFFFE return
    ''' marker strings, and anything else comes back as decimal text: H16 = 1 and L16 = 2 give
    ''' "65538".
    ''' </summary>
    Public Shared Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As String
        If ((CInt(H16) << 16) + L16) = Int32.MaxValue Then
            Return "++++"
        ElseIf ((CInt(H16) << 16) + L16) = (Int32.MaxValue - 1) Then
            Return "####"
        Else
            Return (CInt(H16) << 16) + L16
        End If
    End Function

    ''' <summary>
    ''' Simplified and traditional Chinese select their own arrays, and every other language falls
    ''' to Str_E. A bad Index or a missing array is caught and shown as "******".
    ''' </summary>
    Public Shared Function GetLanString(ByVal Index As UInt16, ByVal Str_C As String(), ByVal Str_TW As String(), ByVal Str_E As String()) As String
        Try
            If Common.Language = Common._Language.简体中文 Then
                Return Str_C(Index)
            ElseIf Common.Language = Common._Language.繁体中文 Then
                Return Str_TW(Index)
            Else
                Return Str_E(Index)
            End If

        Catch ex As Exception
            Return "******"
        End Try

    End Function

    ''' <summary>
    ''' A user-configured string at UserConfigIndex wins when it is not blank and gets AddStr
    ''' appended. Otherwise the built-in string at Index is returned without AddStr.
    ''' </summary>
    Public Shared Function GetUserConfigLanString(ByVal Index As UInt16, ByVal UserConfigIndex As UInt16, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, ByVal UserStr_C() As String, ByVal UserStr_TW() As String, ByVal UserStr_E() As String, ByVal AddStr As String) As String
        Try
            If Common.Language = Common._Language.简体中文 Then
                If Trim(UserStr_C(UserConfigIndex)) = "" Then
                    Return Str_C(Index)
                Else
                    Return UserStr_C(UserConfigIndex) & AddStr
                End If
            ElseIf Common.Language = Common._Language.繁体中文 Then
                If Trim(UserStr_TW(UserConfigIndex)) = "" Then
                    Return Str_TW(Index)
                Else
                    Return UserStr_TW(UserConfigIndex) & AddStr
                End If
            Else
                If Trim(UserStr_E(UserConfigIndex)) = "" Then
                    Return Str_E(Index)
                Else
                    Return UserStr_E(UserConfigIndex) & AddStr
                End If
            End If

        Catch ex As Exception
            Return "******"
        End Try
    End Function

    ''' <summary>
    ''' Only the low three bits of d1 are used, so d1 = 10 tests bit 2, and D = &amp;H05 returns
    ''' True.
    ''' </summary>
    Public Shared Function BitByteN(ByVal D As Byte, ByVal d1 As UInt16) As Boolean
        Return IIf(((D >> (d1 And &H7)) And 1) = 1, True, False)
    End Function

End Class
