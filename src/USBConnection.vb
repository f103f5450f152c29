' Finds USB device interfaces through the SetupAPI and exchanges bytes with one of them through
' Win32 file handles. Any data read is passed to USBDataReceived subscribers as an ASCII string.
' GetConnectedUSBDevices yields device path strings, and a caller passes one to
' OpenUSBdevicehandle. That method stores a synchronous handle in a field, which the write,
' cancel, close and ReadOld methods then use, so it must be called first and CloseUSBdevice last.
' OpenUSBdeviceRead and OpenUSBdeviceWriteReadOld instead open their own overlapped handle from a
' path, do one timed read (after a write, for the latter) and close it. A separate chain starting
' at GetDeviceNames reads a device's description text from a device information set that the
' caller supplies.
Imports System
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Collections
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Management
Imports System.IO
Imports System.Text
Imports System.Data
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices
Imports System.Timers

''' <summary>
''' Each instance holds at most one open device handle, in deviceHandle. The read buffers, events
''' and OVERLAPPED blocks of the read methods are per call, live in unmanaged memory, and are freed
''' before those methods return True.
''' </summary>
Public Class USBConnection

#Region "Declare Structures..."
    ''' <summary>
    ''' GetConnectedUSBDevices does not marshal this structure; it writes the size field and reads
    ''' the path by byte offsets in a raw buffer laid out the same way.
    ''' </summary>
    Public Structure SP_DEVICE_INTERFACE_DETAIL_DATA
        Dim cbsize As Integer
        Dim DevicePath As String
    End Structure


    Public Structure SP_DEVINFO_DATA
        Dim cdSize As Integer
        Dim ClassGuid As Guid
        Dim DevInst As Integer
        Dim Reserved As UInt32
    End Structure

    ''' <summary>
    ''' cbsize must be set to Marshal.SizeOf of the structure before a SetupAPI enumeration call
    ''' fills it. GetDeviceNames and GetDeviceInfoData also set Flags to -1 as a marker meaning no
    ''' entry exists at that index.
    ''' </summary>
    Public Structure SP_DEVICE_INTERFACE_DATA
        Public cbsize As Integer
        Public InterfaceClassGuid As Guid
        Public Flags As Integer              'DWORD
        Public ReservedPtr As IntPtr         'ULONG_PTR. 
    End Structure

    Public Structure Security_Attributes
        Public nLength As Long
        Public lpSecurityDescriptor As Long
        Public bInheritHandle As Long
    End Structure
#End Region

#Region "Declare Constants..."
    Public Const DIGCF_PRESENT As Integer = &H2
    ''' <summary>
    ''' &amp;H12 also carries the &amp;H2 bit of DIGCF_PRESENT, so passing only this constant to
    ''' SetupDiGetClassDevs limits the set to devices currently present.
    ''' </summary>
    Public Const DIGCF_DEVICEINTERFACE As Integer = &H12
    ''' <summary>
    ''' Parsed into a Guid in GetConnectedUSBDevices, where it selects both the device set and the
    ''' interfaces enumerated from it.
    ''' </summary>
    Public Const GUID_DEVINTERFACE_USB_DEVICE_STRING = "{A5DCBF10-6530-11D2-901F-00C04FB951ED}"
    Friend Const FILE_ATTRIBUTE_NORMAL As Integer = &H80
    ''' <summary>
    ''' Only the handles opened inside OpenUSBdeviceRead and OpenUSBdeviceWriteReadOld use this
    ''' flag. The handle from OpenUSBdevicehandle uses FILE_ATTRIBUTE_NORMAL, so ReadFile and
    ''' WriteFile on it return only after the transfer completes, even when an OVERLAPPED block is
    ''' passed.
    ''' </summary>
    Friend Const FILE_FLAG_OVERLAPPED As Integer = &H40000000
    Friend Const FILE_SHARE_READ As Integer = 1
    Friend Const FILE_SHARE_WRITE As Integer = 2
    Friend Const GENERIC_READ As Integer = &H80000000
    Friend Const GENERIC_WRITE As Integer = &H40000000
    Friend Const OPEN_EXISTING As Integer = 3
    ''' <summary>
    ''' WaitForSingleObject results; the read methods branch on these two and treat any other result
    ''' like a timeout.
    ''' </summary>
    Friend Const WAIT_OBJECT_0 As Integer = 0
    Friend Const WAIT_TIMEOUT As Integer = &H102
#End Region

#Region "Enumerators..."
    ''' <summary>
    ''' Matched against the type code that GetRegistryType returns; a type not listed here makes
    ''' GetRegistryValue return Nothing.
    ''' </summary>
    Private Enum Reg_Types
        REG_SZ = 1
        REG_BINARY = 3
        REG_DWORD = 4
        REG_MULTI_SZ = 7
    End Enum

    ''' <summary>
    ''' Passed unchanged, as integers, to SetupDiGetDeviceRegistryPropertyA; GetDeviceName uses
    ''' SPDRP_DEVICEDESC.
    ''' </summary>
    Public Enum DeviceRegistryValueNames
        SPDRP_DEVICEDESC = 0
        SPDRP_HARDWAREID = 1
        SPDRP_COMPATIBLEIDS = 2
        SPDRP_SERVICE = 4
        SPDRP_CLASS = 7
        SPDRP_CLASSGUID = 8
        SPDRP_DRIVER = 9
        SPDRP_CONFIGFLAGS = 10
        SPDRP_MFG = 11
        SPDRP_FRIENDLYNAME = 12
        SPDRP_LOCATION_INFORMATION = 13
        SPDRP_PHYSICAL_DEVICE_OBJECT_NAME = 14
        SPDRP_CAPABILITIES = 15
        SPDRP_UI_NUMBER = 16
        SPDRP_UPPERFILTERS = 17
        SPDRP_LOWERFILTERS = 18
        SPDRP_BUSTYPEGUID = 19
        SPDRP_LEGACYBUSTYPE = 20
        SPDRP_BUSNUMBER = 21
        SPDRP_ENUMERATOR_NAME = 22
        SPDRP_SECURITY = 23
        SPDRP_SECURITY_SDS = 24
        SPDRP_DEVTYPE = 25
        SPDRP_EXCLUSIVE = 26
        SPDRP_CHARACTERISTICS = 27
        SPDRP_ADDRESS = 28
        SPDRP_UI_NUMBER_DESC_FORMAT = 29
        SPDRP_DEVICE_POWER_DATA = 30
        SPDRP_REMOVAL_POLICY = 31
        SPDRP_REMOVAL_POLICY_HW_DEFAULT = 32
        SPDRP_REMOVAL_POLICY_OVERRIDE = 33
        SPDRP_INSTALL_STATE = 34
        SPDRP_LOCATION_PATHS = 35
        SPDRP_BASE_CONTAINERID = 36
    End Enum
#End Region

#Region "Declare Event..."
    ''' <summary>
    ''' Raised synchronously on the calling thread by each read method, after its unmanaged memory
    ''' is freed. The string always spans the full 4096-byte read buffer, not just the bytes
    ''' received.
    ''' </summary>
    Public Event USBDataReceived(ByVal DataString As String)
#End Region

#Region "Variable..."
    Public Structure ConfigurationDataType
        Dim cookie As Long
        Dim cbsize As Long
        Dim RingBuffersize As Long
    End Structure

    ''' <summary>
    ''' Filled in GetDeviceNames, which returns only Name to its caller.
    ''' </summary>
    Public Structure Device
        Dim Name As String
        Dim DevInfo As SP_DEVICE_INTERFACE_DATA
    End Structure

    ''' <summary>
    ''' Keeps the path last passed to OpenUSBdevicehandle.
    ''' </summary>
    Dim devicePathName As String
    ''' <summary>
    ''' Shared by OpenUSBdeviceWrite, OpenUSBdeviceReadOld, CancelIOUSBdevice and CloseUSBdevice; it
    ''' is Nothing before the first open and after any close or failure path.
    ''' </summary>
    Dim deviceHandle As SafeFileHandle
    ''' <summary>
    ''' Shared, so one timer serves all instances. The only code here that touches it is the error
    ''' path of OpenUSBdeviceReadOld, which disables it.
    ''' </summary>
    Shared tmrWriteFile As Timers.Timer


#End Region

#Region "USB ..."
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function CloseHandle(hObject As IntPtr) As Boolean
    End Function

    ' setup structure and interface
    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Auto)> Public Shared Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, ByVal Enumerator As IntPtr, ByVal hwndParent As IntPtr, ByVal Flags As Int32) As IntPtr
    End Function

    <DllImport("setupapi.dll", SetLastError:=True)> Public Shared Function SetupDiEnumDeviceInterfaces(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Int32, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean

    End Function

    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Auto)> Public Shared Function SetupDiGetDeviceInterfaceDetail(DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As Int32, ByRef RequiredSize As Int32, ByVal DeviceInfoData As IntPtr) As Boolean
    End Function

    <DllImport("Setupapi.dll", SetLastError:=True)> Public Shared Function SetupDiDestroyDeviceInfoList(ByVal DeviceInfoSet As IntPtr) As Integer

    End Function

    <DllImport("kernel32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Shared Function GetLastError() As Long
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> Public Shared Function CreateFile(lpFileName As String, dwDesiredAccess As Int32, dwShareMode As Int32, lpSecurityAttributes As IntPtr, dwCreationDisposition As Int32, dwFlagsAndAttributes As Int32, hTemplateFile As Int32) As SafeFileHandle

    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function ReadFile(hFile As Microsoft.Win32.SafeHandles.SafeFileHandle, lpBuffer As IntPtr, nNumberofBytesToRead As Integer, ByRef lpNumberofBytesRead As Integer, lpOverlapped As IntPtr) As Boolean
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function WriteFile(hFile As Microsoft.Win32.SafeHandles.SafeFileHandle, lpBuffer As Byte(), nNumberofBytesToWrite As Integer, ByRef lpNumberofBytesWritten As Integer, lpOverlapped As IntPtr) As Boolean
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function CancelIo(hFile As Microsoft.Win32.SafeHandles.SafeFileHandle) As Integer
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function GetOverlappedResult(hFile As Microsoft.Win32.SafeHandles.SafeFileHandle, lpOverlapped As IntPtr, ByRef lpNumberOfBytesTransferred As Integer, bWait As Boolean) As Boolean
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function WaitForSingleObject(hHandle As IntPtr, dwMilliseconds As Integer) As Integer
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> Public Shared Function CreateEvent(SecurityAtrributes As IntPtr, bManualReset As Boolean, ByRef bInitialState As Boolean, lbName As String) As IntPtr

    End Function

    ''' <summary>
    ''' Returns an ArrayList of device interface path strings, which are suitable for
    ''' OpenUSBdevicehandle and the path-based read methods. An empty list means no interface was
    ''' found.
    ''' </summary>
    Function GetConnectedUSBDevices()
        Dim RequiredSize As Integer
        Dim DeviceInterfaceDetailData As IntPtr
        Dim arr As ArrayList
        Dim strDevicePath As String
        Dim DevInfoSet As IntPtr
        Dim Devices As Device()
        Dim Success As Boolean = True
        Dim Index As Integer
        Dim DevInterfaceData As SP_DEVICE_INTERFACE_DATA
        Dim MyGuid As New Guid(GUID_DEVINTERFACE_USB_DEVICE_STRING)
        Dim unmanagedData As IntPtr
        Dim Overlapped As NativeOverlapped = New NativeOverlapped
        Dim gEventHandle As IntPtr
        Index = 0

        Try
            arr = New ArrayList
            gEventHandle = CreateEvent(IntPtr.Zero, False, False, String.Empty)
            Overlapped.OffsetLow = 0
            Overlapped.OffsetHigh = 0
            Overlapped.EventHandle = gEventHandle
            unmanagedData = Marshal.AllocHGlobal(Marshal.SizeOf(Overlapped))
            Marshal.StructureToPtr(Overlapped, unmanagedData, False)

            ' The returned set handle must be released with SetupDiDestroyDeviceInfoList, which
            ' happens after the loop.
            DevInfoSet = SetupDiGetClassDevs(MyGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_DEVICEINTERFACE)

            '.........................................................................
            ' 32 bit driver for usb
            '.........................................................................

            DevInterfaceData.cbsize = Marshal.SizeOf(DevInterfaceData)

            ' Index counts upward from 0, and each pass asks for the interface at that position.
            Do While Success
                Success = SetupDiEnumDeviceInterfaces(DevInfoSet, IntPtr.Zero, MyGuid, Index, DevInterfaceData)

                If Success Then
                    ' The first call passes no buffer and a size of 0 only to learn RequiredSize;
                    ' its False result is overwritten by the real call below.
                    Success = SetupDiGetDeviceInterfaceDetail(DevInfoSet, DevInterfaceData, IntPtr.Zero, 0, RequiredSize, IntPtr.Zero)

                    DeviceInterfaceDetailData = Marshal.AllocHGlobal(RequiredSize)
                    ' The size field counts the DWORD plus the start of the path, not the whole
                    ' buffer. With 8-byte pointers it is 8. With 4-byte pointers it is 4 plus the
                    ' character size, e.g. 4 + 2 = 6 when Auto marshals as Unicode.
                    Marshal.WriteInt32(DeviceInterfaceDetailData, Convert.ToInt32(IIf(IntPtr.Size = 4, 4 + System.Runtime.InteropServices.Marshal.SystemDefaultCharSize, 8)))
                    ' An interface whose detail lookup fails is skipped. Enumeration stops when
                    ' the interface enumeration returns False.
                    Success = SetupDiGetDeviceInterfaceDetail(DevInfoSet, DevInterfaceData, DeviceInterfaceDetailData, RequiredSize, RequiredSize, IntPtr.Zero)

                    If Success Then
                        ' The path text begins right after the 4-byte size field, at the same
                        ' offset on both pointer widths.
                        Dim pDevicePathName As IntPtr = New IntPtr(DeviceInterfaceDetailData.ToInt64 + 4)
                        strDevicePath = Marshal.PtrToStringAuto(pDevicePathName)

                        arr.Add(strDevicePath)
                    End If
                    Marshal.FreeHGlobal(DeviceInterfaceDetailData)
                    ' Without this reset, a failed detail lookup would leave Success False and the
                    ' Do While condition would end enumeration early.
                    Success = True
                End If

                Index += 1
            Loop

            SetupDiDestroyDeviceInfoList(DevInfoSet)
            Marshal.FreeHGlobal(unmanagedData)
            CloseHandle(gEventHandle)

            Return arr

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Opens the path synchronously for reading and writing, sharing both, and stores the handle in
    ''' deviceHandle for the other field-based methods. Returns True or throws.
    ''' </summary>
    Function OpenUSBdevicehandle(NameOfDevice As String) As Boolean
        devicePathName = NameOfDevice

        Try
            deviceHandle = CreateFile(devicePathName, GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, FILE_ATTRIBUTE_NORMAL, 0)

            If deviceHandle.IsInvalid Then
                ' Win32Exception with no arguments picks up the last Win32 error, which CreateFile
                ' records because SetLastError is True.
                Throw New Win32Exception()
            End If
            Return True
        Catch ex As Exception
            deviceHandle.Close()
            deviceHandle.Dispose()
            deviceHandle = Nothing
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes the first PrintDataRead bytes of PrintData through the handle from
    ''' OpenUSBdevicehandle, blocking until the transfer ends. It returns True whenever no exception
    ''' occurs, whatever WriteFile reported, and on an exception it disposes deviceHandle before
    ''' rethrowing.
    ''' </summary>
    Function OpenUSBdeviceWrite(PrintData() As Byte, PrintDataRead As Long) As Boolean
        Dim nNumberofBytesToWrite As Integer
        Dim lpNumberofBytesWritten As Integer = Nothing
        Dim bytecounter As Integer = 0
        nNumberofBytesToWrite = 0

        Try
            ' If no handle was opened, deviceHandle is Nothing, so this access throws and control
            ' moves to the Catch block.
            If Not deviceHandle.IsInvalid Then
                Dim bRet As Boolean = WriteFile(deviceHandle, PrintData, PrintDataRead, lpNumberofBytesWritten, IntPtr.Zero)
            End If

            Return True
        Catch ex As Exception
            deviceHandle.Close()
            deviceHandle.Dispose()
            deviceHandle = Nothing
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' After a close, deviceHandle is Nothing, so OpenUSBdevicehandle must be called again before
    ''' any field-based method is used.
    ''' </summary>
    Function CloseUSBdevice() As Boolean
        Try
            If Not deviceHandle.IsInvalid Then
                deviceHandle.Close()
                deviceHandle.Dispose()
                deviceHandle = Nothing
            End If
            Return True
        Catch ex As Exception
            deviceHandle.Close()
            deviceHandle.Dispose()
            deviceHandle = Nothing
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Cancels pending I/O issued by this thread on deviceHandle. When the handle is invalid, the
    ''' function reaches its end without a Return and so yields False.
    ''' </summary>
    Function CancelIOUSBdevice(NameOfDevice As String) As Boolean
        Try
            If Not deviceHandle.IsInvalid Then
                Dim bRet As Boolean = (CancelIo(deviceHandle) <> 0)
                Return bRet
            End If
        Catch ex As Exception
            deviceHandle.Close()
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Opens its own read-only overlapped handle on the path and does one read of up to 4096 bytes.
    ''' The read waits at most intReadTimeout milliseconds, with 5000 by default. It then closes the
    ''' handle, raises USBDataReceived and returns True; the deviceHandle field is not used.
    ''' </summary>
    Function OpenUSBdeviceRead(NameOfDevice As String, Optional intReadTimeout As Int64 = 5000) As Boolean
        Dim file, m_fileName As String
        m_fileName = NameOfDevice
        ' This local shadows the deviceHandle field, so the field's handle is neither used nor
        ' changed here.
        Dim deviceHandle As SafeFileHandle
        Dim M_Event As IntPtr
        Dim nNumberofBytesToRead As Integer
        Dim lpNumberofBytesRead As Integer = Nothing
        Dim bytecounter As Integer = 0
        nNumberofBytesToRead = 0
        Dim M_ReadData() As Byte = Nothing
        Dim intWaitResult As Integer
        Dim fSuccess As Boolean
        Dim objUnmanagedByteArray As IntPtr
        Dim objUnmanagedOverlapped As IntPtr
        Dim Overlapped As NativeOverlapped = New NativeOverlapped

        Try
            ' Resizing Nothing creates a new zero-filled array of &H1000 = 4096 bytes, which sets
            ' both the read size and the length of the string raised later.
            Array.Resize(M_ReadData, &H1000)

            ' The event is auto-reset and starts unsignalled; stored in the OVERLAPPED block, it
            ' is signalled when the read completes.
            M_Event = CreateEvent(IntPtr.Zero, False, False, String.Empty)
            Overlapped.OffsetLow = 0
            Overlapped.OffsetHigh = 0
            Overlapped.EventHandle = M_Event
            objUnmanagedByteArray = Marshal.AllocHGlobal(M_ReadData.Length)
            objUnmanagedOverlapped = Marshal.AllocHGlobal(Marshal.SizeOf(Overlapped))
            ' The OVERLAPPED block is copied to unmanaged memory so its address stays fixed while
            ' the read may still be pending.
            Marshal.StructureToPtr(Overlapped, objUnmanagedOverlapped, False)

            deviceHandle = CreateFile(m_fileName, GENERIC_READ, _
                                        FILE_SHARE_READ, IntPtr.Zero, _
                                        OPEN_EXISTING, FILE_FLAG_OVERLAPPED, 0)

            If Not deviceHandle.IsInvalid Then
                fSuccess = ReadFile(deviceHandle, objUnmanagedByteArray, _
                                    M_ReadData.Length, lpNumberofBytesRead, _
                                    objUnmanagedOverlapped)

                ' A False return covers both a read still pending and an immediate failure; both
                ' cases wait on the event.
                If Not fSuccess Then
                    intWaitResult = WaitForSingleObject(M_Event, intReadTimeout)
                    Select Case intWaitResult
                        ' The event is already signalled, so GetOverlappedResult does not need
                        ' to wait.
                        Case WAIT_OBJECT_0
                            fSuccess = True
                            ' Fills lpNumberofBytesRead with the count actually transferred, which
                            ' bounds the copy below.
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, False)

                        ' CancelIo stops the pending read, and GetOverlappedResult waits until it
                        ' has stopped, before the buffer and OVERLAPPED block are freed below.
                        Case WAIT_TIMEOUT
                            CancelIo(deviceHandle)
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                        Case Else
                            CancelIo(deviceHandle)
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                    End Select
                End If


                ' fSuccess is True only if ReadFile finished at once or the event was signalled.
                ' After a timeout or wait failure it stays False, and the buffer keeps its zeros.
                If fSuccess Then

                    ' Only lpNumberofBytesRead bytes are copied, so any remaining bytes of
                    ' M_ReadData stay zero.
                    Marshal.Copy(objUnmanagedByteArray, M_ReadData, 0, lpNumberofBytesRead)
                End If

                ' Example: if 5 bytes spelling HELLO arrive, the string is 4096 characters long,
                ' HELLO followed by 4091 NUL characters. Bytes above 127 decode as question marks.
                file = System.Text.Encoding.ASCII.GetString(M_ReadData)

                'Free byte array from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                'Free overlapped struct from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedOverlapped)

                deviceHandle.Close()

                RaiseEvent USBDataReceived(file)

                file = Nothing

            Else
                ' An invalid handle still frees both blocks, raises no event and returns True.
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                Marshal.FreeHGlobal(objUnmanagedOverlapped)
            End If
            CloseHandle(M_Event)

            Return True
        Catch ex As Exception
            ' Shows the message and stack trace in a message box before rethrowing.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & vbCrLf & ex.StackTrace)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Opens its own overlapped read/write handle on the path, writes the first PrintDataRead bytes
    ''' of PrintData and waits for that write to finish. After a 500 ms pause it does one timed read
    ''' of up to 4096 bytes, then raises USBDataReceived and closes the handle.
    ''' </summary>
    Function OpenUSBdeviceWriteReadOld(NameOfDevice As String, PrintData() As Byte, PrintDataRead As Long, Optional intReadTimeout As Int64 = 5000) As Boolean
        Dim file, m_fileName As String
        m_fileName = NameOfDevice
        Dim deviceWriteHandle As SafeFileHandle
        Dim M_Event As IntPtr
        Dim nNumberofBytesToRead As Integer
        Dim lpNumberofBytesRead As Integer = Nothing
        Dim bytecounter As Integer = 0
        nNumberofBytesToRead = 0
        Dim M_ReadData() As Byte = Nothing
        Dim intWaitResult As Integer
        Dim fSuccess As Boolean
        Dim objUnmanagedByteArray As IntPtr
        Dim objUnmanagedOverlapped As IntPtr
        Dim Overlapped As NativeOverlapped = New NativeOverlapped

        Try
            Array.Resize(M_ReadData, &H1000)

            M_Event = CreateEvent(IntPtr.Zero, False, False, String.Empty)
            Overlapped.OffsetLow = 0
            Overlapped.OffsetHigh = 0
            Overlapped.EventHandle = M_Event
            objUnmanagedByteArray = Marshal.AllocHGlobal(M_ReadData.Length)
            objUnmanagedOverlapped = Marshal.AllocHGlobal(Marshal.SizeOf(Overlapped))
            Marshal.StructureToPtr(Overlapped, objUnmanagedOverlapped, False)

            ' FILE_FLAG_OVERLAPPED lets the read below return at once while pending, so it can be
            ' bounded by intReadTimeout.
            deviceWriteHandle = CreateFile(m_fileName, GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, (FILE_FLAG_OVERLAPPED), 0)

            If Not deviceWriteHandle.IsInvalid Then

                fSuccess = True

                ' Pinning keeps PrintData from moving while the overlapped write may still be
                ' running; the pin is released only after GetOverlappedResult has waited for
                ' completion.
                Dim hPrintData As GCHandle = GCHandle.Alloc(PrintData, GCHandleType.Pinned)
                WriteFile(deviceWriteHandle, PrintData, PrintDataRead, nNumberofBytesToRead, objUnmanagedOverlapped)
                ' bWait True blocks until the write ends, and nNumberofBytesToRead receives the
                ' count written. The OVERLAPPED block must be idle before the read below reuses
                ' it.
                GetOverlappedResult(deviceWriteHandle, objUnmanagedOverlapped, nNumberofBytesToRead, True)
                hPrintData.Free()

                ' The 500 ms pause gives the device's reply time to arrive before the read is
                ' issued on the shared OVERLAPPED block.
                System.Threading.Thread.Sleep(500)

                ' ReadFile resets the shared event before it starts, so a signal left over from
                ' the write cannot end the wait early.
                fSuccess = ReadFile(deviceWriteHandle, objUnmanagedByteArray, _
                                    M_ReadData.Length, lpNumberofBytesRead, _
                                    objUnmanagedOverlapped)

                If Not fSuccess Then

                    intWaitResult = WaitForSingleObject(M_Event, intReadTimeout)
                    Select Case intWaitResult


                        Case WAIT_OBJECT_0
                            fSuccess = True
                            GetOverlappedResult(deviceWriteHandle, objUnmanagedOverlapped, lpNumberofBytesRead, False)
                        Case WAIT_TIMEOUT
                            CancelIo(deviceWriteHandle)
                            GetOverlappedResult(deviceWriteHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                        Case Else
                            CancelIo(deviceWriteHandle)
                            GetOverlappedResult(deviceWriteHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                    End Select
                End If

                If fSuccess Then
                    Marshal.Copy(objUnmanagedByteArray, M_ReadData, 0, lpNumberofBytesRead)
                End If

                ' Decodes all 4096 bytes as in OpenUSBdeviceRead, so unread positions become NUL
                ' characters.
                file = System.Text.Encoding.ASCII.GetString(M_ReadData)

                'Free byte array from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                'Free overlapped struct from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedOverlapped)

                deviceWriteHandle.Close()

                RaiseEvent USBDataReceived(file)

                file = Nothing

            Else
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                Marshal.FreeHGlobal(objUnmanagedOverlapped)
            End If
            CloseHandle(M_Event)

            Return True
        Catch ex As Exception
            deviceWriteHandle.Close()
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads through the handle from OpenUSBdevicehandle, which must be open, and leaves it open
    ''' for later calls. Since that handle was not opened as overlapped, ReadFile returns only when
    ''' the read finishes, and the wait branch is reached only if it fails.
    ''' </summary>
    Function OpenUSBdeviceReadOld(Optional intReadTimeout As Int32 = 5000) As Boolean
        Dim file As String
        Dim M_Event As IntPtr
        Dim nNumberofBytesToRead As Integer
        Dim lpNumberofBytesRead As Integer = Nothing
        Dim bytecounter As Integer = 0
        nNumberofBytesToRead = 0
        Dim M_ReadData() As Byte = Nothing
        Dim intWaitResult As Integer
        Dim fSuccess As Boolean
        Dim objUnmanagedByteArray As IntPtr
        Dim objUnmanagedOverlapped As IntPtr
        Dim Overlapped As NativeOverlapped = New NativeOverlapped

        Try
            Array.Resize(M_ReadData, &H1000)

            M_Event = CreateEvent(IntPtr.Zero, False, False, String.Empty)
            Overlapped.OffsetLow = 0
            Overlapped.OffsetHigh = 0
            Overlapped.EventHandle = M_Event
            objUnmanagedByteArray = Marshal.AllocHGlobal(M_ReadData.Length)
            objUnmanagedOverlapped = Marshal.AllocHGlobal(Marshal.SizeOf(Overlapped))
            Marshal.StructureToPtr(Overlapped, objUnmanagedOverlapped, False)

            ' deviceHandle being Nothing throws here, leading to the Catch block with the event
            ' and unmanaged blocks still allocated.
            If Not deviceHandle.IsInvalid Then

                fSuccess = ReadFile(deviceHandle, objUnmanagedByteArray, M_ReadData.Length, lpNumberofBytesRead, objUnmanagedOverlapped)

                If Not fSuccess Then
                    intWaitResult = WaitForSingleObject(M_Event, intReadTimeout)
                    Select Case intWaitResult
                        Case WAIT_OBJECT_0
                            fSuccess = True
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, False)
                        Case WAIT_TIMEOUT ' dwMilliseconds elapsed.
                            CancelIo(deviceHandle)
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                        Case Else
                            CancelIo(deviceHandle)
                            GetOverlappedResult(deviceHandle, objUnmanagedOverlapped, lpNumberofBytesRead, True)
                    End Select
                End If

                If fSuccess Then
                    ' Copies only the bytes received; the rest of M_ReadData stays zero.
                    Marshal.Copy(objUnmanagedByteArray, M_ReadData, 0, lpNumberofBytesRead)
                End If

                file = System.Text.Encoding.ASCII.GetString(M_ReadData)

                'Free byte array from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                'Free overlapped struct from unmanaged memory.
                Marshal.FreeHGlobal(objUnmanagedOverlapped)


                ' The handle is not closed here, unlike the path-based read methods.
                RaiseEvent USBDataReceived(file)

                file = Nothing

            Else
                Marshal.FreeHGlobal(objUnmanagedByteArray)
                Marshal.FreeHGlobal(objUnmanagedOverlapped)
            End If
            CloseHandle(M_Event)

            Return True
        Catch ex As Exception

            ' Any exception disposes the shared handle and stops the shared timer, if one exists,
            ' before rethrowing.
            deviceHandle.Close()
            deviceHandle.Dispose()
            deviceHandle = Nothing
            If tmrWriteFile IsNot Nothing Then
                tmrWriteFile.Enabled = False
            End If

            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the description text of the entry at index i in the caller's device information set.
    ''' It returns "Name Unavailable" when the lookup yields Nothing, and Nothing when no entry
    ''' exists at i or the name lookup fails with Win32 error 13.
    ''' </summary>
    Function GetDeviceNames(DevInfoSet As IntPtr, i As Integer)

        Dim DevInfo As SP_DEVICE_INTERFACE_DATA

        'get each USB device
        Try
            DevInfo = GetDeviceInfoData(DevInfoSet, i)

        Catch ex As Win32Exception When ex.NativeErrorCode = 259
            DevInfo.Flags = -1
        Catch ex As Win32Exception
            Throw
        End Try

        If DevInfo.Flags <> -1 Then

            Dim Name As Device

            Dim strName As String

            Try
                strName = GetDeviceName(DevInfoSet, DevInfo)
                If strName Is Nothing Then
                    strName = "Name Unavailable"
                End If

                Name.Name = strName
                Name.DevInfo = DevInfo

            Catch ex As Win32Exception
                ' Error 13 is swallowed, which leaves Name.Name as Nothing for the Return below.
                If ex.NativeErrorCode = 13 Then
                Else
                    Throw
                End If
            End Try

            Return Name.Name
        End If

        Return Nothing

    End Function
    ''' <summary>
    ''' Fills one structure from the set at MemberIndex. It throws Win32Exception when the call
    ''' fails with a nonzero last error, and otherwise marks a failure with Flags -1.
    ''' </summary>
    Private Function GetDeviceInfoData(ByVal DevInfoSet As IntPtr, ByVal MemberIndex As Integer) As SP_DEVICE_INTERFACE_DATA

        Dim DevInfoData As SP_DEVICE_INTERFACE_DATA
        DevInfoData.Flags = 0
        DevInfoData.ReservedPtr = Convert.ToUInt32(0)
        DevInfoData.cbsize = Marshal.SizeOf(DevInfoData)

        Dim Succes As Boolean

        Succes = SetupDiEnumDeviceInfo(DevInfoSet, MemberIndex, DevInfoData)
        If Not Succes Then
            If Marshal.GetLastWin32Error <> 0 Then
                Throw New System.ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
            Else
                DevInfoData.Flags = -1
            End If
        End If

        Return DevInfoData

    End Function
    ''' <summary>
    ''' Returns the SPDRP_DEVICEDESC property as a string, or Nothing when GetRegistryValue yields
    ''' none.
    ''' </summary>
    Private Function GetDeviceName(ByRef DevInfoSet As IntPtr, ByRef DeviceInfoData As SP_DEVICE_INTERFACE_DATA) As String
        Return CType(GetRegistryValue(DevInfoSet, DeviceInfoData, DeviceRegistryValueNames.SPDRP_DEVICEDESC), String)
    End Function

    ''' <summary>
    ''' Learns the property's registry type first, then reads it the way that type needs. DWORD
    ''' values come back as Integer and string or multi-string values as one string with NUL
    ''' separators turned into line breaks; binary values come back as a fixed message and other
    ''' types as Nothing.
    ''' </summary>
    Private Function GetRegistryValue(ByVal DevInfoSet As IntPtr, ByVal DeviceInfoData As SP_DEVICE_INTERFACE_DATA, ByVal ValueName As DeviceRegistryValueNames) As Object

        ' The structure is copied to unmanaged memory because the property overloads take the
        ' device data as an IntPtr. Finally frees the copy on every path.
        Dim RegTypeBuffer As IntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(DeviceInfoData))
        Marshal.StructureToPtr(DeviceInfoData, RegTypeBuffer, False)

        Dim RegistryDataType As Reg_Types
        Dim Succes As Boolean

        Try
            ' We cant require the size so we have to use this method to determine type
            RegistryDataType = GetRegistryType(DevInfoSet, RegTypeBuffer, ValueName)

            Select Case RegistryDataType

                Case Reg_Types.REG_DWORD
                    Dim buff As IntPtr

                    ' The DWORD is read straight into the IntPtr variable, and its low 32 bits are
                    ' returned.
                    Succes = SetupDiGetDeviceRegistryPropertyA(DevInfoSet, RegTypeBuffer, CType(ValueName, Integer), IntPtr.Zero, buff, 1000, IntPtr.Zero)
                    Return buff.ToInt32

                Case Reg_Types.REG_MULTI_SZ, Reg_Types.REG_SZ

                    Dim RequiredSize As IntPtr
                    Dim bytRegBuff() As Byte
                    Dim b As Byte
                    Dim strReturn As String

                    ' This is a size query with no buffer. Not turns the expected failure into
                    ' Succes = True, so an exception later is not caught by the Not Succes filter
                    ' below.
                    Succes = Not SetupDiGetDeviceRegistryPropertyA(DevInfoSet, RegTypeBuffer, CType(ValueName, Integer), IntPtr.Zero, IntPtr.Zero, 0, RequiredSize)
                    ' ReDim takes an upper bound, so the buffer holds RequiredSize + 1 bytes; the
                    ' extra zero byte becomes a trailing line break that Trim removes.
                    ReDim bytRegBuff(RequiredSize.ToInt32)
                    Succes = SetupDiGetDeviceRegistryPropertyA(DevInfoSet, RegTypeBuffer, CType(ValueName, Integer), IntPtr.Zero, bytRegBuff, RequiredSize.ToInt32, RequiredSize)
                    ' Each byte maps to one character, and each zero byte maps to a line break.
                    ' Example: bytes A, B, 0, C, 0, 0 give "AB", break, "C", break, break, which
                    ' Trim reduces to "AB", break, "C".
                    For Each b In bytRegBuff
                        Select Case b
                            Case 0
                                strReturn &= vbNewLine
                            Case Else
                                strReturn &= Chr(b)
                        End Select
                    Next

                    ' strReturn starts as Nothing, but VB concatenation treats Nothing as empty,
                    ' so the appends above work on the first byte.
                    Return strReturn.Trim

                Case Reg_Types.REG_BINARY
                    Return "Not Reading Binary Values"

                Case Else
                    Return Nothing

            End Select

        Catch ex As Exception When Not Succes

            ' This filter only catches exceptions raised while Succes is False, including any from
            ' GetRegistryType. Such an exception becomes a Win32Exception if a Win32 error is
            ' recorded, and Nothing otherwise.
            If Marshal.GetLastWin32Error <> 0 Then
                Throw New System.ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
            Else
                Return Nothing
            End If
        Catch ex As Win32Exception
            Throw
        Finally
            Marshal.FreeHGlobal(RegTypeBuffer)
        End Try

    End Function

    ''' <summary>
    ''' Calls the property function with a zero-size buffer only to have it report the property's
    ''' registry type through regTypeBuff.
    ''' </summary>
    Private Function GetRegistryType(ByVal DevInfoSet As System.IntPtr, ByRef DevInfo As System.IntPtr, ByVal ValueName As DeviceRegistryValueNames) As Reg_Types

        Dim regTypeBuff As IntPtr = IntPtr.Zero

        Dim Succes As Boolean = SetupDiGetDeviceRegistryPropertyA(DevInfoSet, DevInfo, CType(ValueName, Int32), regTypeBuff, New StringBuilder(""), 0, IntPtr.Zero)

        If Succes Then
            Return regTypeBuff.ToInt32
        Else
            Dim lasterror As Int32 = Marshal.GetLastWin32Error
            ' Win32 error 122, ERROR_INSUFFICIENT_BUFFER, is the expected result of the zero-size
            ' call, and the type has still been filled in.
            If lasterror = 122 Then
                Return regTypeBuff.ToInt32
            End If
        End If

        If Marshal.GetLastWin32Error <> 0 Then
            Throw New System.ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
        Else
            ' 0 matches no Reg_Types member, so GetRegistryValue falls to Case Else and returns
            ' Nothing.
            Return 0
        End If

    End Function

#Region "SetUpDi API Declarations..."

    <DllImport("Setupapi.dll", SetLastError:=True, CharSet:=CharSet.Auto)> Private Shared Function SetupDiEnumDeviceInfo(ByVal DeviceInfoSet As IntPtr, ByVal MemberIndex As Integer, ByRef DeviceInfoData As SP_DEVICE_INTERFACE_DATA) As Boolean
    End Function
    ''' <summary>
    ''' Three overloads differ only in the buffer parameter: a StringBuilder for the type probe, a
    ''' Byte array for string values, and a ByRef IntPtr that receives a DWORD directly.
    ''' </summary>
    <DllImport("Setupapi.dll", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)> Private Shared Function SetupDiGetDeviceRegistryPropertyA(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByVal intProperty As Integer, ByRef PropertyRegDataType As IntPtr, ByVal PropertyBuffer As StringBuilder, ByVal PropertyBufferSize As Integer, ByRef RequiredSize As IntPtr) As Boolean
    End Function

    <DllImport("Setupapi.dll", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)> Private Shared Function SetupDiGetDeviceRegistryPropertyA(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByVal intProperty As Integer, ByRef PropertyRegDataType As IntPtr, ByVal PropertyBuffer() As Byte, ByVal PropertyBufferSize As Integer, ByRef RequiredSize As IntPtr) As Boolean
    End Function

    <DllImport("Setupapi.dll", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)> Private Shared Function SetupDiGetDeviceRegistryPropertyA(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByVal intProperty As Integer, ByRef PropertyRegDataType As IntPtr, ByRef PropertyBuffer As IntPtr, ByVal PropertyBufferSize As Integer, ByRef RequiredSize As IntPtr) As Boolean
    End Function
#End Region

#End Region

End Class
