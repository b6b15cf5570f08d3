'************************************************************************************
'** Module: I2CSPI
'**
'** Description: Declarations of the USB-I2C/SPI adapter library (I2CSPI.dll) that
'**     Form1 calls.  Each function returning a Byte returns a status: 0 is success,
'**     anything else is an error code.  Arrays are passed by their first element,
'**     from which the library reads or fills the values.
'**
'************************************************************************************
Module I2CSPI
    Public Declare Function Get_DLL_Version Lib "I2CSPI.dll" () As Integer
    Public Declare Function GetSerialNumbers Lib "I2CSPI.dll" (ByRef SerialNumbers As Integer) As Integer
    Public Declare Function SelectBySerialNumber Lib "I2CSPI.dll" (ByVal SerialNumber As Integer) As Integer
    Public Declare Function I2C_GetFrequency Lib "I2CSPI.dll" () As Integer
    Public Declare Function I2C_SetFrequency Lib "I2CSPI.dll" (ByVal Frequency As Integer) As Integer
    Public Declare Function I2C_SendByte Lib "I2CSPI.dll" (ByVal Address As Byte, ByVal Data As Byte) As Byte
    Public Declare Function I2C_ReceiveByte Lib "I2CSPI.dll" (ByVal Address As Byte, ByRef Data As Byte) As Byte
    Public Declare Function I2C_WriteByte Lib "I2CSPI.dll" (ByVal Address As Byte, ByVal Subaddress As Byte, ByVal Data As Byte) As Byte
    Public Declare Function I2C_ReadByte Lib "I2CSPI.dll" (ByVal Address As Byte, ByVal Subaddress As Byte, ByRef Data As Byte) As Byte
    Public Declare Function I2C_WriteArray Lib "I2CSPI.dll" (ByVal Address As Byte, ByVal Subaddress As Short, ByVal Count As Short, ByRef Data As Byte) As Byte
    Public Declare Function I2C_ReadArray Lib "I2CSPI.dll" (ByVal Address As Byte, ByVal Subaddress As Short, ByVal Count As Short, ByRef Data As Byte) As Byte
    Public Declare Sub ShutdownProcedure Lib "I2CSPI.dll" ()
End Module
