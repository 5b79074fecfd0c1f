' Stand-in for System.IO.Ports.SerialPort, compiled in only off Windows, where Mono's class cannot
' open a pseudo-terminal or raise DataReceived. It holds just the members Form1 uses: Open opens the
' device file that PortName names, and a background thread reads what arrives and raises
' DataReceived once ReceivedBytesThreshold bytes wait, as Windows' class does. The line settings are
' kept but not applied; stubs/board's line is raw.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub SerialDataReceivedEventHandler(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

    Public Class SerialPort
        Inherits Component

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity = Parity.None
        Public Property DataBits As Integer = 8
        Public Property StopBits As StopBits = StopBits.One
        Public Property ReceivedBytesThreshold As Integer = 1

        ' The reading thread and Write each have a stream of their own: Mono's FileStream, shared
        ' between the two threads, was seen to send a write twice or lose it.
        Private reading As FileStream
        Private writing As FileStream
        Private ReadOnly received As New StringBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return writing IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            reading = New FileStream(PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            writing = New FileStream(PortName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim reader As New Thread(AddressOf Receive)
            reader.IsBackground = True
            reader.Start()
        End Sub

        Public Sub Write(ByVal text As String)
            Dim bytes = Encoding.ASCII.GetBytes(text)
            writing.Write(bytes, 0, bytes.Length)
            writing.Flush()
        End Sub

        Public Function ReadExisting() As String
            SyncLock received
                Dim text = received.ToString()
                received.Clear()
                Return text
            End SyncLock
        End Function

        Public Sub DiscardInBuffer()
            SyncLock received
                received.Clear()
            End SyncLock
        End Sub

        ' Ends when the line goes away (the read fails or returns nothing).
        Private Sub Receive()
            Dim buffer(255) As Byte
            Dim count As Integer
            Do
                Try
                    count = reading.Read(buffer, 0, buffer.Length)
                Catch ex As IOException
                    Return
                End Try
                If count = 0 Then Return
                Dim waiting As Integer
                SyncLock received
                    received.Append(Encoding.ASCII.GetString(buffer, 0, count))
                    waiting = received.Length
                End SyncLock
                If waiting >= ReceivedBytesThreshold Then RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs)
            Loop
        End Sub

    End Class

End Namespace
