' Declares the Win32 interop for going from a disk device to the USB hub port it sits on and
' reading that device's USB descriptors. Setup-API calls enumerate devices and interfaces, and
' CM_Get_Parent climbs the device tree. CreateFile opens a device path, and DeviceIoControl with
' the IOCTL codes here fills the native layouts declared below. TypeUSBSerial carries one drive's
' result to callers. Whoever obtains a handle from CreateFile or a set from SetupDiGetClassDevs
' owns it and must release it with CloseHandle or SetupDiDestroyDeviceInfoList.
Option Strict On
Imports System.Runtime.InteropServices, System.Text

''' <summary>
''' One drive's entry, pairing two serial-number strings with the drive and volume names;
''' ReturnUSBSerials returns an array of these.
''' </summary>
Public Structure TypeUSBSerial
    Dim SerialNoOld As String
    Dim SerialNoNew As String
    Dim DriveName As String
    Dim VolumeName As String
End Structure

Public Class clsUSB

    ' Constants

    Private Const GENERIC_WRITE As Integer = &H40000000 '  GENERIC_WRITE = 2^30 = 1073741824 = &H40000000
    ''' <summary>
    ''' Share-mode bits for CreateFile; combined with Or (1 Or 2 = 3) they let a device that another
    ''' process already has open be opened as well.
    ''' </summary>
    Private Const FILE_SHARE_READ As Integer = 1
    Private Const FILE_SHARE_WRITE As Integer = 2
    Private Const OPEN_EXISTING As Integer = 3
    ''' <summary>
    ''' CreateFile signals failure with a handle of -1, not zero, so compare the returned IntPtr
    ''' with New IntPtr(INVALID_HANDLE_VALUE).
    ''' </summary>
    Private Const INVALID_HANDLE_VALUE As Integer = -1
    ''' <summary>
    ''' USB standard descriptor type codes. In a GET_DESCRIPTOR setup packet the type goes in the
    ''' high byte of wValue and the index in the low byte, so string index 2 gives (3 &lt;&lt; 8) Or
    ''' 2 = &amp;H302.
    ''' </summary>
    Private Const USB_DEVICE_DESCRIPTOR_TYPE As Integer = 1
    Private Const USB_STRING_DESCRIPTOR_TYPE As Integer = 3
    ''' <summary>
    ''' Sent to a hub handle with a UsbDescriptorRequest as input; the descriptor comes back in the
    ''' output buffer right after that request header.
    ''' </summary>
    Private Const IOCTL_USB_GET_DESCRIPTOR_FROM_NODE_CONNECTION As Integer = &H220410
    ''' <summary>
    ''' Sent to a volume or disk handle, it fills StorageDeviceNumber; a drive letter and a disk
    ''' interface belong together when DeviceType and DeviceNumber match.
    ''' </summary>
    Private Const IOCTL_STORAGE_GET_DEVICE_NUMBER As Integer = &H2D1080
    Private Const IOCTL_USB_GET_NODE_CONNECTION_DRIVERKEY_NAME As Integer = &H220420
    Private Const IOCTL_USB_GET_NODE_INFORMATION As Integer = &H220408
    Private Const IOCTL_USB_GET_NODE_CONNECTION_INFORMATION_EX As Integer = &H220448
    ''' <summary>
    ''' Interface class GUIDs kept as strings; they must be parsed with New Guid(...) before being
    ''' passed ByRef to SetupDiGetClassDevs or SetupDiEnumDeviceInterfaces.
    ''' </summary>
    Private Const GUID_DEVINTERFACE_DISK As String = "53f56307-b6bf-11d0-94f2-00a0c91efb8b"
    Private Const GUID_DEVINTERFACE_USB_HUB As String = "f18a0e88-c30c-11d0-8815-00a0c906bed8"
    Private Const SPDRP_DRIVER As Integer = 9
    Private Const SPDRP_DEVICEDESC As Integer = 0
    Private Const SPDRP_HARDWAREID As Integer = 1
    ''' <summary>
    ''' Flag bits combined with Or: DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE = 18 lists present
    ''' devices exposing the given interface class, while DIGCF_ALLCLASSES makes the class GUID
    ''' ignored.
    ''' </summary>
    Private Const DIGCF_ALLCLASSES As Integer = 4
    Private Const DIGCF_PRESENT As Integer = 2
    Private Const DIGCF_DEVICEINTERFACE As Integer = 16
    Private Const USB_ENUMERATOR As String = "USB"
    Private Const MAX_STRING_LENGTH As Integer = 255
    Private Const BUFFER_SIZE As Integer = 2048

    Public Function ReturnUSBSerials() As TypeUSBSerial()
        Return Nothing
    End Function

    Public Function GetSerialNumber64(ByVal DriveLetter As String) As String()
        Return Nothing
    End Function
    Public Function GetSerialNumber32(ByVal DriveLetter As String) As String()
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a configuration-manager status code, where 0 means success, rather than a Boolean;
    ''' the parent's device instance comes back in parentDevInst.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="CM_Get_Parent", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function CM_Get_Parent(ByRef parentDevInst As IntPtr, ByVal devInst As IntPtr, ByVal flags As Integer) As Integer
    End Function
    <DllImport("setupapi.dll", EntryPoint:="CM_Get_Device_ID", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function CM_Get_Device_ID(ByVal devInst As IntPtr, ByVal buffer As IntPtr, ByVal bufferLength As Integer, ByVal flags As Integer) As Integer
    End Function
    <DllImport("kernel32", EntryPoint:="CreateFile", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function CreateFile(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef fileName As String, ByVal desiredAccess As Integer, ByVal shareMode As Integer, ByVal securityAttributes As IntPtr, ByVal creationDisposition As Integer, ByVal flagsAndAttributes As Integer, ByVal templateFile As IntPtr) As IntPtr
    End Function
    <DllImport("kernel32", EntryPoint:="CloseHandle", SetLastError:=True, _
    ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function CloseHandle(ByVal handle As IntPtr) As Boolean
    End Function
    ''' <summary>
    ''' Both buffers are unmanaged memory: marshal the input structure in with
    ''' Marshal.StructureToPtr and read the output back with Marshal.PtrToStructure. On False,
    ''' SetLastError:=True makes the cause available from Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="DeviceIoControl", SetLastError:=True, _
    ExactSpelling:=True, CharSet:=CharSet.Unicode)> _
    Private Shared Function DeviceIoControl(ByVal device As IntPtr, ByVal ioControlCode As Integer, ByVal inBuffer As IntPtr, ByVal inBufferSize As Integer, ByVal outBuffer As IntPtr, ByVal outBufferSize As Integer, ByRef bytesReturned As Integer, _
    ByVal overlapped As IntPtr) As Boolean
    End Function
    ''' <summary>
    ''' The enumerator is an Integer, so this form can only pass 0 for it. The returned set is -1 on
    ''' failure and must be freed with SetupDiDestroyDeviceInfoList.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetClassDevs", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiGetClassDevs(ByRef classGuid As Guid, ByVal enumerator As Integer, ByVal hwndParent As IntPtr, ByVal flags As Integer) As IntPtr
    End Function
    ''' <summary>
    ''' Uses the same native entry point but takes a string enumerator. classGuid points at an
    ''' Integer rather than a GUID, so pair this form with DIGCF_ALLCLASSES, which makes the class
    ''' ignored.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetClassDevs", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiGetClassDevsByEnumerator(ByRef classGuid As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef enumerator As String, ByVal hwndParent As IntPtr, ByVal flags As Integer) As IntPtr
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiEnumDeviceInterfaces", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiEnumDeviceInterfaces(ByVal deviceInfoSet As IntPtr, ByVal deviceInfoData As IntPtr, ByRef interfaceClassGuid As Guid, ByVal memberIndex As Integer, ByRef deviceInterfaceData As SpDeviceInterfaceData) As Boolean
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetDeviceInterfaceDetail", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiGetDeviceInterfaceDetail(ByVal deviceInfoSet As IntPtr, ByRef deviceInterfaceData As SpDeviceInterfaceData, ByRef deviceInterfaceDetailData As SpDeviceInterfaceDetailData, ByVal detailDataSize As Integer, _
                                      ByRef requiredSize As Integer, ByRef deviceInfoData As SpDevinfoData) As Boolean
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetDeviceInstanceId", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiGetDeviceInstanceId(ByVal deviceInfoSet As IntPtr, ByRef deviceInfoData As SpDevinfoData, ByVal deviceInstanceId As StringBuilder, ByVal deviceInstanceIdSize As Integer, ByRef requiredSize As Integer) As Boolean
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiEnumDeviceInfo", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiEnumDeviceInfo(ByVal deviceInfoSet As IntPtr, ByVal memberIndex As Integer, ByRef deviceInfoData As SpDevinfoData) As Boolean
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetDeviceRegistryProperty", CharSet:=CharSet.Auto, _
    SetLastError:=True)> _
    Private Shared Function SetupDiGetDeviceRegistryProperty(ByVal deviceInfoSet As IntPtr, ByRef deviceInfoData As SpDevinfoData, ByVal propertyId As Integer, ByRef propertyRegDataType As Integer, ByVal propertyBuffer As IntPtr, ByVal propertyBufferSize As Integer, ByRef requiredSize As Integer) As Boolean
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDiDestroyDeviceInfoList", SetLastError:=True, _
    ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function SetupDiDestroyDeviceInfoList(ByVal deviceInfoSet As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Pack:=1 keeps the fields byte-adjacent, so Data starts 7 bytes in (1+1+1+2+1+1) and the
    ''' whole structure is 71 bytes; Data is always marshalled as exactly 64 bytes.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
    Private Structure UsbDescriptorData
        Public bLength As Byte
        Public bDescriptorType As Byte
        Public bFlags As Byte

        Public wValue As Int16
        Public bIndex As Byte
        Public bCount As Byte
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> _
        Public Data() As Byte
    End Structure

    Private Structure UsbDescriptorBlock
        Public Descriptor As UsbDescriptorData
        Public Terminator As Byte
    End Structure
    Private Structure UsbDescriptorResult
        Public ConnectionIndex As Int32
        Public Block As UsbDescriptorBlock
    End Structure

    Private Structure UsbSetupPacket
        Public bmRequest As Byte
        Public bRequest As Byte
        Public wValue As Int16
        Public wIndex As Int16
        Public wLength As Int16
    End Structure
    Private Structure UsbDescriptorRequest
        Public ConnectionIndex As Int32
        Public Packet As UsbSetupPacket
    End Structure

    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
    Private Structure UsbDeviceDescriptor
        Public bLength As Byte
        Public bDescriptorType As Byte
        Public bcdUSB As Int16
        Public bDeviceClass As Byte
        Public bDeviceSubClass As Byte
        Public bDeviceProtocol As Byte
        Public bMaxPacketSize0 As Byte
        Public idVendor As Int16
        Public idProduct As Int16
        Public bcdDevice As Int16
        Public iManufacturer As Byte
        Public iProduct As Byte
        Public iSerialNumber As Byte
        Public bNumConfigurations As Byte
    End Structure

    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
    Private Structure UsbNodeConnectionInformationEx
        Public ConnectionIndex As Int32
        Public DeviceDescriptor As UsbDeviceDescriptor
        Public CurrentConfigurationValue As Byte
        Public Speed As Byte
        Public DeviceIsHub As Byte
        Public DeviceAddress As Int16
        Public NumberOfOpenPipes As Int32
        Public ConnectionStatus As Int32
    End Structure

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
    Private Structure UsbStringDescriptor
        Public bLength As Byte
        Public bDescriptorType As Byte
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=255)> _
        Public bString As String
    End Structure
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
    Private Structure UsbDriverKeyName
        Public ConnectionIndex As Int32
        Public ActualLength As Int32
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=BUFFER_SIZE)> _
        Public DriverKeyName As String
    End Structure
    Private Structure StorageDeviceNumber
        Public DeviceType As Int32
        Public DeviceNumber As Int32
        Public PartitionNumber As Int32
    End Structure

    ''' <summary>
    ''' cbSize must be set to Marshal.SizeOf of this structure before use. That is 28 bytes in a
    ''' 32-bit process (4+16+4+4) and 32 in a 64-bit one, where DevInst is 8 bytes and the total
    ''' pads to a multiple of 8.
    ''' </summary>
    Private Structure SpDevinfoData
        Public cbSize As Int32
        Public ClassGuid As Guid
        Public DevInst As IntPtr
        Public Reserved As Int32
    End Structure
    Private Structure SpDeviceInterfaceData
        Public cbSize As Int32
        Public InterfaceClassGuid As Guid
        Public Flags As Int32
        Public Reserved As IntPtr
    End Structure
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
    Private Structure SpDeviceInterfaceDetailData
        Public cbSize As Int32
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=BUFFER_SIZE)> _
        Public DevicePath As String
    End Structure

    Private Function GetDeviceNumber(ByVal drivePath As String) As Integer
        Return 0
    End Function

    Private Function FindHubAndPort(ByVal devicePath As String, ByRef hubPath As String, ByRef portName As String) As Boolean
        Return True
    End Function

    Private Function GetStringDescriptor(ByVal hubPath As String, ByVal index As Integer) As String
        Return Nothing
    End Function

    Private Function GetPortCount(ByVal hubPath As String) As Integer
        Return 0
    End Function
    Private Function GetDriverKeyName(ByVal deviceId As String) As String
        Return Nothing
    End Function

    Private Function GetDeviceDescriptor(ByVal hubPath As String, ByVal port As Integer) As UsbDeviceDescriptor
        Return Nothing
    End Function

    Private Function GetSerialString(ByVal hubPath As String, ByVal port As Integer, ByVal index As Integer) As String
        Return Nothing
    End Function

End Class
