''' <summary>
''' The calls of the FTDI D2XX driver (FTD2XX.DLL) that connectBtn_Click uses to find the COM port
''' of the USB adapter.
''' </summary>
Module FTD2XX

    Public Enum FT_STATUS As Integer
        FT_OK = 0
        FT_INVALID_HANDLE = 1
        FT_DEVICE_NOT_FOUND = 2
    End Enum

    Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal intDeviceNumber As Integer, ByRef lngHandle As Integer) As FT_STATUS
    Public Declare Function FT_GetComPortNumber Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lplComPortNumber As Integer) As FT_STATUS
    Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As FT_STATUS

End Module
