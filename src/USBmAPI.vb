''' <summary>
''' Declares each native function exported by USBm.dll under the same name, so the rest of the
''' program calls these module procedures directly, without qualifying them by the module name. The
''' module holds no state and adds no logic: each argument goes straight to the native function, and
''' its Short result comes back unchanged. Scalar inputs are Byte or Short values passed ByVal,
''' outputs come back through ByRef Byte parameters, and text travels through String parameters. Any
''' order of calls needed between these procedures is set by the native library, not by anything
''' here.
''' </summary>
Module USBmAPI
 ''' <summary>
 ''' The DLL is located and loaded at the first call to any of these procedures, not at program
 ''' start, so a missing USBm.dll surfaces as a DllNotFoundException at that call.
 ''' </summary>
 Public Declare Function USBm_NumberOfDevices Lib "USBm.dll" Alias "USBm_NumberOfDevices" () As Short

 ''' <summary>
 ''' Device is a Byte, so only indexes 0 through 255 can be passed; converting a larger Integer at
 ''' the call site throws OverflowException before the native function runs.
 ''' </summary>
 Public Declare Function USBm_DeviceValid Lib "USBm.dll" Alias "USBm_DeviceValid" (ByVal device As Byte) As Short

 Public Declare Function USBm_DeviceVID Lib "USBm.dll" Alias "USBm_DeviceVID" (ByVal device As Byte) As Short

 Public Declare Function USBm_DevicePID Lib "USBm.dll" Alias "USBm_DevicePID" (ByVal device As Byte) As Short

 Public Declare Function USBm_DeviceDID Lib "USBm.dll" Alias "USBm_DeviceDID" (ByVal device As Byte) As Short

 Public Declare Function USBm_DeviceFirmwareVer Lib "USBm.dll" Alias "USBm_DeviceFirmwareVer" (ByVal device As Byte) As Short

 ''' <summary>
 ''' With no Ansi, Unicode or Auto modifier, a Declare marshals strings as Ansi, so this text
 ''' crosses the boundary as single-byte characters in the system code page.
 ''' </summary>
 Public Declare Function USBm_DeviceMfr Lib "USBm.dll" Alias "USBm_DeviceMfr" (ByVal device As Byte, ByVal manufacturer As String) As Short

 Public Declare Function USBm_DeviceProd Lib "USBm.dll" Alias "USBm_DeviceProd" (ByVal device As Byte, ByVal product As String) As Short

 Public Declare Function USBm_DeviceSer Lib "USBm.dll" Alias "USBm_DeviceSer" (ByVal device As Byte, ByVal serial As String) As Short

 Public Declare Function USBm_RecentError Lib "USBm.dll" Alias "USBm_RecentError" (ByVal errorstring As String) As Short

 Public Declare Function USBm_ClearRecentError Lib "USBm.dll" Alias "USBm_ClearRecentError" () As Short

 Public Declare Function USBm_DebugString Lib "USBm.dll" Alias "USBm_DebugString" (ByVal debugstrng As String) As Short

 ''' <summary>
 ''' ByRef on a Byte passes the address of the caller's variable, so the native function can write a
 ''' value back into it rather than only receive one.
 ''' </summary>
 Public Declare Function USBm_WriteDevice Lib "USBm.dll" Alias "USBm_WriteDevice" (ByVal device As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_ReadDevice Lib "USBm.dll" Alias "USBm_ReadDevice" (ByVal device As Byte, ByRef data As Byte) As Short

 ''' <summary>
 ''' Timeout is a Short, so the largest value that can be passed is 32767 and negative values are
 ''' representable.
 ''' </summary>
 Public Declare Function USBm_SetReadTimeout Lib "USBm.dll" Alias "USBm_SetReadTimeout" (ByVal timeout As Short) As Short

 Public Declare Function USBm_FindDevices Lib "USBm.dll" Alias "USBm_FindDevices" () As Short

 Public Declare Function USBm_CloseDevice Lib "USBm.dll" Alias "USBm_CloseDevice" (ByVal device As Byte) As Short

 Public Declare Function USBm_Copyright Lib "USBm.dll" Alias "USBm_Copyright" (ByVal copyrightstring As String) As Short

 Public Declare Function USBm_About Lib "USBm.dll" Alias "USBm_About" (ByVal errorstring As String) As Short

 Public Declare Function USBm_Version Lib "USBm.dll" Alias "USBm_Version" (ByVal versionstring As String) As Short

 Public Declare Function USBm_InitPorts Lib "USBm.dll" Alias "USBm_InitPorts" (ByVal device As Byte) As Short

 Public Declare Function USBm_WriteA Lib "USBm.dll" Alias "USBm_WriteA" (ByVal device As Byte, ByVal data As Byte) As Short

 Public Declare Function USBm_WriteB Lib "USBm.dll" Alias "USBm_WriteB" (ByVal device As Byte, ByVal data As Byte) As Short

 ''' <summary>
 ''' The two terms are separate ByVal bytes and reach the native function in the order declared
 ''' here, and WriteBBit below uses the same shape.
 ''' </summary>
 Public Declare Function USBm_WriteABit Lib "USBm.dll" Alias "USBm_WriteABit" (ByVal device As Byte, ByVal and_term As Byte, ByVal or_term As Byte) As Short

 Public Declare Function USBm_WriteBBit Lib "USBm.dll" Alias "USBm_WriteBBit" (ByVal device As Byte, ByVal and_term As Byte, ByVal or_term As Byte) As Short

 Public Declare Function USBm_ReadA Lib "USBm.dll" Alias "USBm_ReadA" (ByVal device As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_ReadB Lib "USBm.dll" Alias "USBm_ReadB" (ByVal device As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_SetBit Lib "USBm.dll" Alias "USBm_SetBit" (ByVal device As Byte, ByVal Bit As Byte) As Short

 Public Declare Function USBm_ResetBit Lib "USBm.dll" Alias "USBm_ResetBit" (ByVal device As Byte, ByVal Bit As Byte) As Short

 ''' <summary>
 ''' Dir0 and dir1 are both plain Byte values, so passing them in the wrong order compiles without
 ''' error and only shows up at run time.
 ''' </summary>
 Public Declare Function USBm_DirectionA Lib "USBm.dll" Alias "USBm_DirectionA" (ByVal device As Byte, ByVal dir0 As Byte, ByVal dir1 As Byte) As Short

 Public Declare Function USBm_DirectionB Lib "USBm.dll" Alias "USBm_DirectionB" (ByVal device As Byte, ByVal dir0 As Byte, ByVal dir1 As Byte) As Short

 ''' <summary>
 ''' Data, port and sel are all Byte, so arguments are matched by position alone; swapping port and
 ''' sel compiles cleanly but sends each value to the other native parameter.
 ''' </summary>
 Public Declare Function USBm_StrobeWrite Lib "USBm.dll" Alias "USBm_StrobeWrite" (ByVal device As Byte, ByVal data As Byte, ByVal port As Byte, ByVal sel As Byte) As Short

 Public Declare Function USBm_StrobeRead Lib "USBm.dll" Alias "USBm_StrobeRead" (ByVal device As Byte, ByRef data As Byte, ByVal port As Byte, ByVal sel As Byte) As Short

 Public Declare Function USBm_StrobeWrite2 Lib "USBm.dll" Alias "USBm_StrobeWrite2" (ByVal device As Byte, ByVal data As Byte, ByVal port As Byte, ByVal sel As Byte, ByVal length As Byte) As Short

 Public Declare Function USBm_StrobeRead2 Lib "USBm.dll" Alias "USBm_StrobeRead2" (ByVal device As Byte, ByRef data As Byte, ByVal port As Byte, ByVal sel As Byte, ByVal length As Byte) As Short

 ''' <summary>
 ''' Both count and data are ByRef, so the native function receives two addresses and may update the
 ''' caller's count as well as the data byte.
 ''' </summary>
 Public Declare Function USBm_StrobeWrites Lib "USBm.dll" Alias "USBm_StrobeWrites" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_StrobeReads Lib "USBm.dll" Alias "USBm_StrobeReads" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_InitLCD Lib "USBm.dll" Alias "USBm_InitLCD" (ByVal device As Byte, ByVal sel As Byte, ByVal port As Byte) As Short

 Public Declare Function USBm_LCDCmd Lib "USBm.dll" Alias "USBm_LCDCmd" (ByVal device As Byte, ByVal data As Byte) As Short

 Public Declare Function USBm_LCDData Lib "USBm.dll" Alias "USBm_LCDData" (ByVal device As Byte, ByVal data As Byte) As Short

 Public Declare Function USBm_InitSPI Lib "USBm.dll" Alias "USBm_InitSPI" (ByVal device As Byte, ByVal data As Byte) As Short

 Public Declare Function USBm_SPIMaster Lib "USBm.dll" Alias "USBm_SPIMaster" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short

 ''' <summary>
 ''' Index is passed by value while data is passed by address, so only data can be written back to
 ''' the caller.
 ''' </summary>
 Public Declare Function USBm_SPISlaveWrite Lib "USBm.dll" Alias "USBm_SPISlaveWrite" (ByVal device As Byte, ByVal index As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_SPISlaveRead Lib "USBm.dll" Alias "USBm_SPISlaveRead" (ByVal device As Byte, ByRef count As Byte, ByRef data As Byte) As Short

 ''' <summary>
 ''' Eight consecutive Byte parameters mean the compiler cannot catch a misordered argument, so
 ''' calls must follow this declaration's order exactly.
 ''' </summary>
 Public Declare Function USBm_Stepper Lib "USBm.dll" Alias "USBm_Stepper" (ByVal device As Byte, ByVal channel As Byte, ByVal enable As Byte, ByVal direction As Byte, ByVal steptype As Byte, ByVal initial As Byte, ByVal steprate As Byte, ByVal steps As Byte) As Short

 ''' <summary>
 ''' Besides the Short returned, this call can hand back a byte through data, so callers read both.
 ''' </summary>
 Public Declare Function USBm_Reset1Wire Lib "USBm.dll" Alias "USBm_Reset1Wire" (ByVal device As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_Write1Wire Lib "USBm.dll" Alias "USBm_Write1Wire" (ByVal device As Byte, ByVal data As Byte) As Short

 Public Declare Function USBm_Read1Wire Lib "USBm.dll" Alias "USBm_Read1Wire" (ByVal device As Byte, ByRef data As Byte) As Short

 Public Declare Function USBm_Write1WireBit Lib "USBm.dll" Alias "USBm_Write1WireBit" (ByVal device As Byte, ByVal data As Byte) As Short

 ''' <summary>
 ''' Like Read1Wire above, the result byte arrives through the ByRef data parameter, separate from
 ''' the Short return value.
 ''' </summary>
 Public Declare Function USBm_Read1WireBit Lib "USBm.dll" Alias "USBm_Read1WireBit" (ByVal device As Byte, ByRef data As Byte) As Short
End Module
