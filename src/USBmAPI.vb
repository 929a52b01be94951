' Declares the native functions exported by USBm.dll so the rest of the program can call them
' directly. Each call names a device by a Byte index and returns a 16-bit Short status. Calls that
' return text fill a StringBuilder supplied by the caller, and calls that return data write
' through ByRef Byte arguments.
Option Strict Off
Option Explicit On
''' <summary>
''' As a Module, every declaration here is shared and can be called from anywhere in the project
''' without qualification.
''' </summary>
Module USBmAPI
' *********************SUMMARY******************************************
'
' Declarations for the USBm DLL functions.
'
' ***********************************************************************

    ' All functions return 1 if successful, 0 if not.
    ' Call USBm_RecentError to display information about the error.

    Declare Function USBm_NumberOfDevices Lib "USBm.dll" () As Short
    ''' <summary>
    ''' The device argument is a Byte, so only indexes 0 to 255 can be passed; with Option Strict
    ''' Off, a wider integer is narrowed implicitly and throws an overflow at run time if it is out
    ''' of range.
    ''' </summary>
    Declare Function USBm_DeviceValid Lib "USBm.dll" (ByVal device As Byte) As Short
	Declare Function USBm_DeviceVID Lib "USBm.dll" (ByVal device As Byte) As Short
    Declare Function USBm_DevicePID Lib "USBm.dll" (ByVal device As Byte) As Short
    Declare Function USBm_DeviceDID Lib "USBm.dll" (ByVal device As Byte) As Short
    ''' <summary>
    ''' A StringBuilder passed ByVal is marshalled as a writable character buffer sized by its
    ''' capacity, so the caller must create it with enough capacity before the DLL copies the text
    ''' back into it.
    ''' </summary>
    Declare Function USBm_DeviceMfr Lib "USBm.dll" (ByVal device As Byte, ByVal manufacturer As System.Text.StringBuilder) As Short
    Declare Function USBm_DeviceProd Lib "USBm.dll" (ByVal device As Byte, ByVal product As System.Text.StringBuilder) As Short
    Declare Function USBm_DeviceSer Lib "USBm.dll" (ByVal device As Byte, ByVal serial As System.Text.StringBuilder) As Short
    ''' <summary>
    ''' The message describing the last failed call comes back in the caller's StringBuilder, sized
    ''' as for the other text calls.
    ''' </summary>
    Declare Function USBm_RecentError Lib "USBm.dll" (ByVal errorstring As System.Text.StringBuilder) As Short
    Declare Function USBm_ClearRecentError Lib "USBm.dll" () As Short
    Declare Function USBm_DebugString Lib "USBm.dll" (ByVal debugstrng As System.Text.StringBuilder) As Short
    ''' <summary>
    ''' ByRef passes the address of a single byte, so the DLL reads from and can write back into the
    ''' caller's variable or array element.
    ''' </summary>
    Declare Function USBm_WriteDevice Lib "USBm.dll" (ByVal device As Byte, ByRef data As Byte) As Short
    Declare Function USBm_ReadDevice Lib "USBm.dll" (ByVal device As Byte, ByRef data As Byte) As Short
    ''' <summary>
    ''' The timeout is a Short, so values beyond 32767 cannot be passed.
    ''' </summary>
    Declare Function USBm_SetReadTimeout Lib "USBm.dll" (ByVal timeout As Short) As Short
    Declare Function USBm_FindDevices Lib "USBm.dll" () As Short
    Declare Function USBm_CloseDevice Lib "USBm.dll" (ByVal device As Byte) As Short
    Declare Function USBm_Copyright Lib "USBm.dll" (ByVal copyrightstring As System.Text.StringBuilder) As Short
    Declare Function USBm_About Lib "USBm.dll" (ByVal aboutstring As System.Text.StringBuilder) As Short
    Declare Function USBm_Version Lib "USBm.dll" (ByVal versionstring As System.Text.StringBuilder) As Short
    Declare Function USBm_InitPorts Lib "USBm.dll" (ByVal device As Byte) As Short
    Declare Function USBm_WriteA Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte) As Short
    Declare Function USBm_WriteB Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte) As Short
    ''' <summary>
    ''' Both bit masks are passed by value as whole bytes, and nothing is written back to the
    ''' caller.
    ''' </summary>
    Declare Function USBm_WriteABit Lib "USBm.dll" (ByVal device As Byte, ByVal and_term As Byte, ByVal or_term As Byte) As Short
    Declare Function USBm_WriteBBit Lib "USBm.dll" (ByVal device As Byte, ByVal and_term As Byte, ByVal or_term As Byte) As Short
    Declare Function USBm_ReadA Lib "USBm.dll" (ByVal device As Byte, ByRef data As Byte) As Short
    Declare Function USBm_ReadB Lib "USBm.dll" (ByVal device As Byte, ByRef data As Byte) As Short
    Declare Function USBm_SetBit Lib "USBm.dll" (ByVal device As Byte, ByVal bit As Byte) As Short
    Declare Function USBm_ResetBit Lib "USBm.dll" (ByVal device As Byte, ByVal bit As Byte) As Short
    Declare Function USBm_DirectionA Lib "USBm.dll" (ByVal device As Byte, ByVal dir0 As Byte, ByVal dir1 As Byte) As Short
    Declare Function USBm_DirectionB Lib "USBm.dll" (ByVal device As Byte, ByVal dir0 As Byte, ByVal dir1 As Byte) As Short
    Declare Function USBm_StrobeWrite Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte, ByVal port As Byte, ByVal sel As Byte) As Short
    ''' <summary>
    ''' Unlike StrobeWrite, data is ByRef here so the byte read from the device lands in the
    ''' caller's variable.
    ''' </summary>
    Declare Function USBm_StrobeRead Lib "USBm.dll" (ByVal device As Byte, ByRef data As Byte, ByVal port As Byte, ByVal sel As Byte) As Short
    Declare Function USBm_InitLCD Lib "USBm.dll" (ByVal device As Byte, ByVal sel As Byte, ByVal port As Byte) As Short
    Declare Function USBm_LCDCmd Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte) As Short
    Declare Function USBm_LCDData Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte) As Short
    Declare Function USBm_InitSPI Lib "USBm.dll" (ByVal device As Byte, ByVal data As Byte) As Short
    ''' <summary>
    ''' Both count and data are passed by address, so the DLL can update either the count or the
    ''' data in the caller's variables.
    ''' </summary>
    Declare Function USBm_SPIMaster Lib "USBm.dll" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short
    Declare Function USBm_SPISlaveWrite Lib "USBm.dll" (ByVal device As Byte, ByVal index As Byte, ByRef data As Byte) As Short
    Declare Function USBm_SPISlaveRead Lib "USBm.dll" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short
    ''' <summary>
    ''' All seven settings are single bytes passed by value, so each is limited to 0 to 255.
    ''' </summary>
    Declare Function USBm_Stepper Lib "USBm.dll" (ByVal device As Byte, ByVal channel As Byte, ByVal enable As Byte, ByVal direction As Byte, ByVal steptype As Byte, ByVal initial As Byte, ByVal steprate As Byte) As Short

End Module
