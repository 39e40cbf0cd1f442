' STAND-IN for National Instruments' NI-488.2 .NET library (NationalInstruments.NI4882), which no
' package registry serves. It is not NI's code. A Device here does no GPIB: each Write and ReadString
' goes over TCP to the tester and switch matrix stand-in (stubs/DeviceStandIn), one text line each.
' Which port a board and address reach is a setting: the environment variable GPIB_STANDIN, as
' "host:baseport" (127.0.0.1:5000 when unset), gives port baseport + 32 * board + address.
Imports System.IO
Imports System.Net.Sockets

Namespace NationalInstruments.NI4882

    Public Class Device
        Implements IDisposable

        Private ReadOnly client As TcpClient
        Private ReadOnly reader As StreamReader
        Private ReadOnly writer As StreamWriter

        Public Sub New(ByVal boardNumber As Integer, ByVal primaryAddress As Byte)
            Dim setting As String = Environment.GetEnvironmentVariable("GPIB_STANDIN")
            If String.IsNullOrEmpty(setting) Then setting = "127.0.0.1:5000"
            Dim parts() As String = setting.Split(":"c)
            client = New TcpClient(parts(0), CInt(parts(1)) + 32 * boardNumber + primaryAddress)
            client.ReceiveTimeout = 3000
            reader = New StreamReader(client.GetStream())
            writer = New StreamWriter(client.GetStream())
            writer.AutoFlush = True
        End Sub

        Public Sub Write(ByVal data As String)
            writer.Write(data)
        End Sub

        Public Function ReadString() As String
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then Throw New IOException("GPIB device closed the connection")
            Return line & vbLf
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            client.Close()
        End Sub

    End Class

End Namespace
