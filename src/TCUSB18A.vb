''' <summary>
''' The entry points of the module's driver, TCUSB18A.dll. BADR is the module number (1 for the
''' first module); each function returns 0 on success or the driver's error code.
''' </summary>
Public Class TCUSB18A

    Public Declare Function TCUSB18A_OpenN Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByVal serial As UInt32) As Integer
    Public Declare Function TCUSB18A_Close Lib "TCUSB18A.dll" (ByVal BADR As Integer) As Integer
    Public Declare Function TCUSB18A_Refresh Lib "TCUSB18A.dll" (ByVal BADR As Integer) As Integer
    Public Declare Function TCUSB18A_Output Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByVal outputs As Byte) As Integer
    Public Declare Function TCUSB18A_Input Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByRef inputs As UInt32) As Integer
    Public Declare Function TCUSB18A_Counter Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByVal n As Integer, ByRef value As Byte) As Integer
    Public Declare Function TCUSB18A_AnaInVolts Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByVal n As Integer, ByRef volts As Double) As Integer
    Public Declare Function TCUSB18A_AnaOutVolts Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByVal n As Integer, ByVal volts As Double) As Integer
    Public Declare Function TCUSB18A_Version Lib "TCUSB18A.dll" (ByVal BADR As Integer, ByRef firmware As Byte, ByRef dll As Byte) As Integer

End Class
