' Binding to the TC/USB-4I counter module's driver, TCUSB4I.dll.
' Every function returns 0 when done, else an error code:
' 1 Numero de serie incorrect, 2 N° de module incorrect, 3 Pas de module détecté, 4 Module non initialisé.
Module TCUSB4I

    ' Opens module numero by its serial number.
    Public Declare Function TCUSB4I_OpenN Lib "TCUSB4I.dll" (ByVal numero As Integer, ByVal sn As UInt32) As Integer
    Public Declare Function TCUSB4I_Close Lib "TCUSB4I.dll" (ByVal numero As Integer) As Integer
    ' One USB read of the module; Pos, Time, Status and the latched values come from the last read.
    Public Declare Function TCUSB4I_Refresh Lib "TCUSB4I.dll" (ByVal numero As Integer) As Integer
    ' Firmware version first, then DLL version.
    Public Declare Function TCUSB4I_Version Lib "TCUSB4I.dll" (ByVal numero As Integer, ByRef versFirm As Byte, ByRef vers As Byte) As Integer
    Public Declare Function TCUSB4I_Latch Lib "TCUSB4I.dll" (ByVal numero As Integer) As Integer
    Public Declare Function TCUSB4I_RAZLatch Lib "TCUSB4I.dll" (ByVal numero As Integer) As Integer
    ' voies is a mask: 1, 2, 4, 8 for channels 1 to 4.
    Public Declare Function TCUSB4I_RAZPos Lib "TCUSB4I.dll" (ByVal numero As Integer, ByVal voies As Integer) As Integer
    ' voie is 1 to 4.
    Public Declare Function TCUSB4I_Pos Lib "TCUSB4I.dll" (ByVal numero As Integer, ByVal voie As Integer, ByRef pos As Integer) As Integer
    Public Declare Function TCUSB4I_PosLatch Lib "TCUSB4I.dll" (ByVal numero As Integer, ByVal voie As Integer, ByRef pos As Integer) As Integer
    Public Declare Function TCUSB4I_Time Lib "TCUSB4I.dll" (ByVal numero As Integer, ByRef time As UInt32) As Integer
    Public Declare Function TCUSB4I_TimeLatch Lib "TCUSB4I.dll" (ByVal numero As Integer, ByRef time As UInt32) As Integer
    ' etat is 1 while a latch is held.
    Public Declare Function TCUSB4I_InputLE Lib "TCUSB4I.dll" (ByVal numero As Integer, ByRef etat As Byte) As Integer
    ' Input states of channel voie: bits 1 I, 2 Z, 4 B, 8 A.
    Public Declare Function TCUSB4I_Status Lib "TCUSB4I.dll" (ByVal numero As Integer, ByVal voie As Integer, ByRef etat As Byte) As Integer

End Module
