''' <summary>
''' The globals as Works sets them up at start, without its reads of Init.ini and fonts.h.
''' </summary>
Public Module TestGlobals

    ''' <summary>
    ''' Every array is allocated anew, so values from earlier facts are dropped. Setting the ComCmd
    ''' structure to Nothing zeroes its flags before RModeConfig is raised, and copying InitConfig
    ''' into both IndataConfig and ModConfig makes the two start equal.
    ''' </summary>
    Public Sub Reset(Optional ByVal language As Integer = 1)
        Define.IndataConfig = New UInt16(879) {}
        Define.ModConfig = New UInt16(879) {}
        Define.InData = New UInt16(879) {}
        Define.RealTimeData = New UInt16(143) {}
        Define.BitData = New UInt16(33) {}
        Define.JZSJData = New UInt16(22) {}
        Define.JZAddrBuf = New UInt16(0) {}
        Define.InitValue(0) = "ALC404"
        Define.InitValue(1) = language
        Define.ComCmd = Nothing
        Define.ComCmd.RModeConfig = True
        Define.CancelFlag = 1
        Define.ControlType = 404
        Define.USB_Com = False
        Initial_Value.InitConfig_Init()
        Define.InitConfig.CopyTo(Define.IndataConfig, 0)
        Define.InitConfig.CopyTo(Define.ModConfig, 0)
        ALC404_MainF.config_to_string()
        Initial_Value.AlarmName()
    End Sub

End Module
