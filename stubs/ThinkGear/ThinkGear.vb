' Stand-in for the NeuroSky ThinkGear library, written for this project: it reads the ThinkGear serial stream from a named pipe or file named like the port (e.g. COM12 in the current folder).

''' <summary>
''' Each ConnectScan starts one scan on a background thread. A scan ends with exactly one of
''' DeviceNotFound, DeviceConnectFail or DeviceDisconnected, raised by whoever takes it out of
''' current; a scan ended by StopScan, or replaced by a newer ConnectScan, ends quietly.
''' </summary>
Public Class Connector

    Public Event DeviceValidating As EventHandler
    Public Event DeviceFound As EventHandler
    Public Event DeviceConnected As EventHandler
    Public Event DeviceConnectFail As EventHandler
    Public Event DeviceNotFound As EventHandler
    Public Event DeviceDisconnected As EventHandler
    Public Event EKGPersonalizationEvent As EventHandler

    ' Time allowed from the start of a scan to its first packet with a good checksum.
    Private Const ConnectTimeoutMs As Integer = 5000

    Private ReadOnly gate As New Object
    Private current As Scan

    Private Class Scan
        Public ReadOnly PortName As String
        Public Device As Device          ' set, under gate, by the first good packet
        Public Watchdog As Timer         ' kept here so that it is not collected
        Public Sub New(ByVal portName As String)
            Me.PortName = portName
        End Sub
    End Class

    Public Class DeviceEventArgs
        Inherits EventArgs
        Public ReadOnly Property Device As Device
        Friend Sub New(ByVal device As Device)
            Me.Device = device
        End Sub
    End Class

    Public Sub ConnectScan(ByVal portName As String)
        Dim scan As New Scan(portName)
        SyncLock gate
            current = scan
        End SyncLock
        Dim worker As New Thread(Sub() Run(scan))
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub StopScan()
        TakeCurrent(current, False)
    End Sub

    Public Sub Close()
        If TakeCurrent(current, True) Then RaiseEvent DeviceDisconnected(Me, EventArgs.Empty)
    End Sub

    Public Sub EKGstopDetection()   ' nothing to stop here
    End Sub

    ''' <summary>
    ''' Ends the scan if it is still current and, where whileConnected is given, is connected (True)
    ''' or not yet (False). True for the one caller that ends it, which raises its final event.
    ''' </summary>
    Private Function TakeCurrent(ByVal scan As Scan, Optional ByVal whileConnected As Boolean? = Nothing) As Boolean
        SyncLock gate
            If scan Is Nothing OrElse current IsNot scan Then Return False
            If whileConnected.HasValue AndAlso whileConnected.Value <> (scan.Device IsNot Nothing) Then Return False
            current = Nothing
            Return True
        End SyncLock
    End Function

    Private Sub Run(ByVal scan As Scan)
        RaiseEvent DeviceValidating(Me, EventArgs.Empty)
        If Not File.Exists(scan.PortName) Then
            If TakeCurrent(scan) Then RaiseEvent DeviceNotFound(Me, EventArgs.Empty)
            Return
        End If
        ' Opening a FIFO blocks until a writer comes and a read blocks until data comes, so the
        ' timeout cannot be left to this thread.
        scan.Watchdog = New Timer(Sub(state)
                                      If TakeCurrent(scan, False) Then RaiseEvent DeviceConnectFail(Me, EventArgs.Empty)
                                  End Sub, Nothing, ConnectTimeoutMs, Timeout.Infinite)
        Try
            Using port As New FileStream(scan.PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Do
                    Dim payload As Byte() = NextPayload(port)
                    If Volatile.Read(current) IsNot scan Then Return
                    If scan.Device Is Nothing Then
                        SyncLock gate
                            If current IsNot scan Then Return
                            scan.Device = New Device(scan.PortName)
                        End SyncLock
                        scan.Watchdog.Dispose()
                        RaiseEvent DeviceFound(Me, New DeviceEventArgs(scan.Device))
                        RaiseEvent DeviceConnected(Me, New DeviceEventArgs(scan.Device))
                    Else
                        scan.Device.Receive(payload)
                    End If
                Loop
            End Using
        Catch ex As ThreadAbortException
            ' The process is ending: no event.
        Catch ex As Exception
            ' End of stream or a failed read.
            If TakeCurrent(scan) Then
                If scan.Device Is Nothing Then
                    RaiseEvent DeviceConnectFail(Me, EventArgs.Empty)
                Else
                    RaiseEvent DeviceDisconnected(Me, EventArgs.Empty)
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the payload of the next packet with a good checksum; packets with a bad one are
    ''' dropped. Throws EndOfStreamException at the end of the stream.
    ''' </summary>
    Private Shared Function NextPayload(ByVal port As Stream) As Byte()
        Do
            If TakeByte(port) <> &HAA Then Continue Do
            If TakeByte(port) <> &HAA Then Continue Do
            Dim length As Integer = TakeByte(port)
            Do While length = &HAA
                length = TakeByte(port)
            Loop
            If length > 169 Then Continue Do
            Dim payload(length - 1) As Byte
            Dim sum As Integer = 0
            For i As Integer = 0 To length - 1
                payload(i) = CByte(TakeByte(port))
                sum += payload(i)
            Next
            If TakeByte(port) = ((Not sum) And &HFF) Then Return payload
        Loop
    End Function

    Private Shared Function TakeByte(ByVal port As Stream) As Integer
        Dim b As Integer = port.ReadByte()
        If b < 0 Then Throw New EndOfStreamException()
        Return b
    End Function

End Class

Public Class Device

    Public ReadOnly Property PortName As String

    ''' <summary>Raised on the connector's reading thread, once for each packet.</summary>
    Public Event DataReceived As EventHandler

    Public Class DataEventArgs
        Inherits EventArgs
        ''' <summary>One row a packet: the packet's payload, to be decoded by TGParser.</summary>
        Public ReadOnly Property DataRowArray As Byte()()
        Friend Sub New(ByVal rows As Byte()())
            DataRowArray = rows
        End Sub
    End Class

    Friend Sub New(ByVal portName As String)
        Me.PortName = portName
    End Sub

    Friend Sub Receive(ByVal payload As Byte())
        RaiseEvent DataReceived(Me, New DataEventArgs(New Byte()() {payload}))
    End Sub

End Class

Public Class TGParser

    Private Shared ReadOnly BandNames As String() = {"EegPowerDelta", "EegPowerTheta", "EegPowerAlpha1", "EegPowerAlpha2",
                                                     "EegPowerBeta1", "EegPowerBeta2", "EegPowerGamma1", "EegPowerGamma2"}

    ''' <summary>One dictionary a row given to the last Read, holding only the values that row carried.</summary>
    Public ReadOnly Property ParsedData As Dictionary(Of String, Double)() = {}

    Public Sub Read(ByVal dataRowArray As Byte()())
        _ParsedData = dataRowArray.Select(AddressOf Decode).ToArray()
    End Sub

    Private Shared Function Decode(ByVal payload As Byte()) As Dictionary(Of String, Double)
        Dim values As New Dictionary(Of String, Double)
        Dim i As Integer = 0
        Do While i < payload.Length
            Dim code As Integer = payload(i)
            Dim length As Integer = 1
            i += 1
            If code >= &H80 Then
                If i >= payload.Length Then Exit Do
                length = payload(i)
                i += 1
            End If
            If i + length > payload.Length Then Exit Do
            Select Case code
                Case &H2 : values("PoorSignal") = payload(i)
                Case &H4 : values("Attention") = payload(i)
                Case &H5 : values("Meditation") = payload(i)
                Case &H80
                    If length = 2 Then
                        Dim raw As Integer = payload(i) * 256 + payload(i + 1)
                        If raw >= &H8000 Then raw -= &H10000
                        values("Raw") = raw
                    End If
                Case &H83
                    If length = 24 Then
                        For band As Integer = 0 To 7
                            Dim at As Integer = i + band * 3
                            values(BandNames(band)) = payload(at) * 65536 + payload(at + 1) * 256 + payload(at + 2)
                        Next
                    End If
            End Select
            i += length
        Loop
        Return values
    End Function

End Class
