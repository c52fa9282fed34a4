Imports System.Runtime.InteropServices

''' <summary>
''' The unit's 120-byte settings block as it travels on the serial line, byte for byte. Words are
''' little-endian; the last byte is the checksum, the low byte of the sum of the other 119.
''' </summary>
<StructLayout(LayoutKind.Sequential, Pack:=1)> _
Public Structure Data_Str
    ''' <summary>The 23 settings that the settings file and the text boxes carry, in file order.</summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
    Public Structure Setting_Str
        Public index0 As Byte
        Public index1 As Byte
        Public index2 As Byte
        Public index3 As Byte
        Public index4 As Byte
        Public index5 As Byte
        Public index6 As Byte
        Public index7 As Byte
        Public index8 As Byte
        Public index9 As Byte
        Public index10 As Byte
        Public index11 As Byte
        Public index12 As Byte
        Public index13 As Byte
        Public index14 As Byte
        Public index15 As Byte
        Public index16 As Byte
        Public index17 As Byte
        Public index18 As Byte
        Public index19 As Byte
        Public index20 As Byte
        Public index21 As Byte
        Public index22 As Byte
    End Structure

    Public Setting As Setting_Str
    ''' <summary>0..100: RPM gain on; 1000..1100: off, gain plus 1000.</summary>
    Public RPM_Gain As UShort
    Public Pit_Rate As Short
    Public Roll_Rate As Short
    Public Ele_Rate As Short
    Public Yaw_Rate As Short
    ''' <summary>Stored at 50 times the shown limit.</summary>
    Public Ail_Limit As UShort
    Public Ele_Limit As UShort
    Public Roll_Gain As UShort
    Public Ele_Gain As UShort
    Public Yaw_Gain As Byte
    Public Yaw_Dly As Byte
    Public Yaw_RLimit As Byte
    Public Yaw_LLimit As Byte
    Public Half_PWM As Byte
    Public Digital As Byte
    Public Yaw_Rev As Byte
    Public Roll_Rev As Byte
    Public Ele_Rev As Byte
    Public CCPM_Normal As Byte
    Public E250 As Byte
    ''' <summary>Firmware version in tenths.</summary>
    Public Version As Byte
    Public RPM_Cmd As UShort
    Public Empty As Byte
    Public Garbage_01 As Byte
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=62)> _
    Public Reserved() As Byte
    Public CheckSum As Byte
End Structure
