Imports System.Runtime.InteropServices

Module USBAPI

    'Function declarations for the MPUSBAPI.DLL calls
    'From Windows API, to check if HANDLE is valid or not
    Public Const INVALID_HANDLE_VALUE As Short = -1
    Public Const ERROR_INVALID_HANDLE As Short = 6

    'Global/Shared Variables
    Public Const vid_pid As String = "vid_1e09&pid_ff55" 'VID 1E09 & PID FF55
    Public Const out_pipe As String = "\MCHP_EP1" 'OUT pipe for EP1 is "\MCHP_EP1"
    Public Const in_pipe As String = "\MCHP_EP1" 'IN pipe for EP1 is "\MCHP_EP1"
    Public Const MPUSB_FAIL As Short = 0
    Public Const MPUSB_SUCCESS As Short = 1
    Public Const MP_WRITE As Short = 0
    Public Const MP_READ As Short = 1

    Public myInPipe As Int32
    Public myOutPipe As Int32
    Public bUsbConnected As Boolean
    Public bUSBError As Boolean

    'Returns the version of the USB Library
    Public Declare Function MPUSBGetDLLVersion Lib "mpusbapi_NET.dll" Alias "_MPUSBGetDLLVersion" () As Int32

    'Returns the number of USB devices attached whose VID & PID matches pVID_PID
    'If no device is connected returns MPUSB_FAIL which is defined to be zero
    Public Declare Function MPUSBGetDeviceCount Lib "mpusbapi_NET.dll" Alias "_MPUSBGetDeviceCount" (ByVal pVID_PID As String) As Int32

    'Each _successful_ call to MPUSBOpen will create a NEW handle
    'MPUSBOpen fails if there is no USB device attached whose VID and PID match pVID_PID
    'Returns INVALID_HANDLE_VALUE if the call fails
    Public Declare Function MPUSBOpen Lib "mpusbapi_NET.dll" Alias "_MPUSBOpen" (ByVal instance As Int32, ByVal pVID_PID As String, ByVal pEP As String, ByVal dwDir As Int32, ByVal dwReserved As Int32) As Int32

    'Returns TRUE if the handle is successfully closed else FALSE
    'A return value of false indicates that either the app has passed an
    'an invalid handle to MPUSBClose or there's a problem in the driver
    Public Declare Function MPUSBClose Lib "mpusbapi_NET.dll" Alias "_MPUSBClose" (ByVal handle As Int32) As Int32

    'The series of reads are chained together so that the data from
    'successive reads are accumulated in a buffer that is passed to
    'MPUSBRead. pLength should contain the size of pData.
    'Less than requested data will be returned if the specified timeout elapses
    Public Declare Function MPUSBRead Lib "mpusbapi_NET.dll" Alias "_MPUSBRead" (ByVal handle As Int32, ByVal pData As Byte(), ByVal dwLen As Int32, ByRef pLength As Int32, ByVal dwMilliseconds As Int32) As Int32

    'MPUSBWrite writes pLength bytes from pData to the USB device
    'pLength should contain the number of bytes to be written
    'MPUSBWrite _tries_ to write pLength bytes within the specified timeout interval
    Public Declare Function MPUSBWrite Lib "mpusbapi_NET.dll" Alias "_MPUSBWrite" (ByVal handle As Int32, ByVal pData As Byte(), ByVal dwLen As Int32, ByRef pLength As Int32, ByVal dwMilliseconds As Int32) As Int32

    'Reads up to dwLen bytes from the indicated pipe and stuff it in the pData buffer
    'The function will block until dwLen bytes are available or the timeout elapses
    'A return value of 0 indicates the request failed
    Public Declare Function MPUSBReadInt Lib "mpusbapi_NET.dll" Alias "_MPUSBReadInt" (ByVal handle As Int32, ByRef pData As Byte(), ByVal dwLen As Int32, ByRef pLength As Int32, ByVal dwMilliseconds As Int32) As Int32

    Public Declare Function GetLastError Lib "kernel32" Alias "GetLastError" () As Int32

    'Subroutine to initiate USB control
    Public Sub Initialize_USB()
        ' Marking both handles invalid makes CloseMPUSBDevice skip them and SendReceivePacket
        ' refuse to send until OpenMPUSBDevice succeeds.
        myInPipe = INVALID_HANDLE_VALUE
        myOutPipe = INVALID_HANDLE_VALUE
    End Sub

    'Subroutine to get USB device count
    Public Sub GetMPUSBDeviceCount()
        Dim iCount As Int32
        On Error GoTo get_error
        bUSBError = False
        iCount = MPUSBGetDeviceCount(vid_pid)
        ' A zero count flags an error but leaves bUsbConnected unchanged.
        If iCount = MPUSB_FAIL Then
            bUSBError = True
        End If
        Exit Sub
' Only an exception, such as the DLL failing to load, reaches here; it shows a message box and
' sets bUSBError, as no device could be counted.
get_error:
        MsgBox(Err.Number & " : " & Err.Description, vbCritical, "Error message")
        bUSBError = True
    End Sub

    'Subroutine to open USB device
    'After opening USB device, two handles are created, one for input and one for output
    'We need to retain both handles for error checking
    Public Sub OpenMPUSBDevice()
        ' Both pipes name the same endpoint; the MP_WRITE or MP_READ direction is what makes one
        ' the OUT handle and the other the IN handle.
        myOutPipe = MPUSBOpen(0, vid_pid, out_pipe, MP_WRITE, 0)
        myInPipe = MPUSBOpen(0, vid_pid, in_pipe, MP_READ, 0)
        If (myOutPipe = INVALID_HANDLE_VALUE) Or (myInPipe = INVALID_HANDLE_VALUE) Then
            bUSBError = True
            ' The pipe that did open is closed, and both handles are left invalid.
            CloseMPUSBDevice()
        Else
            bUsbConnected = True
        End If

    End Sub

    'Subroutine to close the input and output handle
    Public Sub CloseMPUSBDevice()
        If (myOutPipe <> INVALID_HANDLE_VALUE) Then
            MPUSBClose(myOutPipe)
            ' Resetting the handle makes a repeated close a no-op instead of closing the same
            ' handle twice.
            myOutPipe = INVALID_HANDLE_VALUE
        End If
        If (myInPipe <> INVALID_HANDLE_VALUE) Then
            MPUSBClose(myInPipe)
            myInPipe = INVALID_HANDLE_VALUE
        End If
        bUsbConnected = False
    End Sub

    'This function takes a packet to send and sends it to
    'PIC microcontroller and then starts reading in the response
    'Function returns:
    '0 = Returned with no data (failure)
    '1 = Returned with expected length
    '2 = Returned with less bytes than expected length
    Public Function SendReceivePacket(ByRef SendData As Byte(), ByRef SendLength As Int32, _
    ByRef ReceiveData As Byte(), ByRef ReceiveLength As Int32, ByVal SendDelay As Int32, ByVal ReceiveDelay As Int32) As Int32
        Dim ExpectedLength As Int32
        Dim BytesWritten As Int32
        ' ReceiveLength is ByRef and MPUSBRead overwrites it with the byte count actually read, so
        ' the requested length is kept here for the comparisons below.
        ExpectedLength = ReceiveLength
        If (myOutPipe <> INVALID_HANDLE_VALUE) And (myInPipe <> INVALID_HANDLE_VALUE) Then 'Ensure valid USB connection

            'Send Packet to PIC MCU
            If MPUSBWrite(myOutPipe, SendData, SendLength, BytesWritten, SendDelay) = MPUSB_SUCCESS Then

                'Read in response packet
                If MPUSBRead(myInPipe, ReceiveData, ExpectedLength, ReceiveLength, ReceiveDelay) = MPUSB_SUCCESS Then
                    ' A short reply returns 2 below without setting bUSBError, so callers must
                    ' check the return value as well as the flag.
                    If ReceiveLength = ExpectedLength Then Return 1
                    ' Equality has already returned 1, so this branch catches only a reply longer
                    ' than requested; that counts as a failure and sets bUSBError.
                    If ReceiveLength >= ExpectedLength Then
                        bUSBError = True
                        Return 0
                    End If
                    'incomplete list received
                    Return 2
                Else
                    CheckInvalidHandle()
                End If
            Else
                ' Only an invalid-handle error closes both pipes; any other write or read failure
                ' leaves them open and just returns 0.
                CheckInvalidHandle()
            End If
        End If
        ' Reached when either pipe is invalid or the write or read failed, so every 0 result here
        ' also sets bUSBError.
        bUSBError = True
        Return 0
    End Function

    'Subroutine to check problematic connection
    Public Sub CheckInvalidHandle()
        ' The error that the runtime kept from the failed MPUSB call; a separate GetLastError call
        ' could read a later one.
        If Marshal.GetLastWin32Error() = ERROR_INVALID_HANDLE Then
            Call CloseMPUSBDevice()
        End If
    End Sub
End Module
