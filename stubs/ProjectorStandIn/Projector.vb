' Stand-in for the projector, which is a device and not here: a small SDCP server on 127.0.0.1 that
' keeps what is set and answers what is asked, as ../../../shared/PROTOCOL.md describes.
' Usage: ProjectorStandIn.exe [port (53484)] [model name (VPL-GTZ280)]
Imports System.Net
Imports System.Net.Sockets

Public Class Projector
    Public ReadOnly Items As New Dictionary(Of Integer, Integer)
    Public ReadOnly Gamma As New Dictionary(Of String, Integer())
    Public ReadOnly Zones As New Dictionary(Of String, Byte())
    Public CalibratorName As String = ""
    Public ModelName As String
    Private ReadOnly listener As TcpListener

    Public Shared Sub Main(ByVal args As String())
        Dim p As New Projector(If(args.Length > 0, CInt(args(0)), 53484), If(args.Length > 1, args(1), "VPL-GTZ280"))
        Console.WriteLine("Projector stand-in " & p.ModelName & " on 127.0.0.1:" & p.Port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(ByVal port As Integer, ByVal model As String)
        ModelName = model
        ' Start values that getAllStatus names: input Display Port1/HDMI1, aspect Normal, gamma 2.2, pictures at 50.
        Dim start As Integer(,) = {{&H1, 2}, {&H10, 50}, {&H11, 50}, {&H12, 50}, {&H13, 50}, {&H14, 10},
                                   {&H20, 1}, {&H22, 4}, {&H57, 50}, {&H5F, 50}, {&H68, 30}, {&H69, 30}}
        For i As Integer = 0 To start.GetLength(0) - 1
            Items(start(i, 0)) = start(i, 1)
        Next
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim t As New Threading.Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim t As New Threading.Thread(Sub() Serve(client))
                t.IsBackground = True
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim s As NetworkStream = client.GetStream()
            Try
                Do
                    Dim head As Byte() = ReadBytes(s, 10)
                    If head Is Nothing Then Exit Do
                    Dim data As Byte() = If(head(9) = 0, New Byte() {}, ReadBytes(s, head(9)))
                    If data Is Nothing Then Exit Do
                    Dim reply As Byte()
                    SyncLock Me
                        reply = Answer(head, data)
                    End SyncLock
                    s.Write(reply, 0, reply.Length)
                Loop
            Catch ex As IO.IOException
            End Try
        End Using
    End Sub

    Private Shared Function ReadBytes(ByVal s As NetworkStream, ByVal count As Integer) As Byte()
        Dim buf(count - 1) As Byte
        Dim got As Integer = 0
        Do While got < count
            Dim n As Integer = s.Read(buf, got, count - got)
            If n = 0 Then Return Nothing
            got += n
        Loop
        Return buf
    End Function

    ''' <summary>The reply to one request: header, item, then the data bytes.</summary>
    Public Function Answer(ByVal head As Byte(), ByVal data As Byte()) As Byte()
        Dim item As Integer = head(7) * 256 + head(8)
        Dim out As Byte() = {}
        If head(6) = 1 Then
            If item = &H8001 Then
                out = Text.Encoding.ASCII.GetBytes(ModelName.PadRight(12, ChrW(0)))
            Else
                Dim v As Integer = If(Items.ContainsKey(item), Items(item), 0)
                out = {CByte((v >> 8) And &HFF), CByte(v And &HFF)}
            End If
        ElseIf item = &H7000 Then
            out = Frame(data)
        ElseIf data.Length = 2 Then
            Items(item) = data(0) * 256 + data(1)
        End If
        Return New Byte() {2, &HA, &H53, &H4F, &H4E, &H59, 1, head(7), head(8), CByte(out.Length)}.Concat(out).ToArray()
    End Function

    ''' <summary>The sub-commands of item 70 00: gamma tables (A5 ... 5A), panel zones and the
    ''' calibrator name (AB ... BA). Frames that keep nothing are acknowledged with no data.</summary>
    Private Function Frame(ByVal f As Byte()) As Byte()
        If f.Length > 22 AndAlso f(0) = &HA5 AndAlso f(11) = &H8C Then
            Dim table As Integer() = GammaTable(f(17), f(18))
            If f(12) = 0 Then
                For i As Integer = 0 To f(21) - 1
                    table(f(20) + i) = f(22 + 2 * i) * 256 + f(23 + 2 * i)
                Next
                Return {}
            End If
            Dim out(67) As Byte
            For i As Integer = 0 To 15
                out(24 + 2 * i) = CByte(table(f(20) + i) >> 8)
                out(25 + 2 * i) = CByte(table(f(20) + i) And &HFF)
            Next
            Return out
        ElseIf f.Length > 22 AndAlso f(0) = &HA5 AndAlso f(11) = &H8B AndAlso f(22) = 6 Then
            For c As Byte = 0 To 2
                Gamma.Remove(f(20) & " " & c)
            Next
        ElseIf f.Length > 12 AndAlso f(0) = &HAB AndAlso f(3) = &H92 Then
            Dim key As String = f(7) & " " & f(8) & " " & f(9)
            If Not Zones.ContainsKey(key) Then Zones(key) = New Byte(152) {}
            If f(12) = &H99 Then
                Array.Copy(f, 13, Zones(key), 0, 153)
            Else
                Zones(key)(f(11) * 17 + f(10)) = f(13)
            End If
        ElseIf f.Length > 11 AndAlso f(0) = &HAB AndAlso f(3) = 1 AndAlso f(4) = 0 Then
            CalibratorName = Text.Encoding.ASCII.GetString(f, 9, f.Length - 12)
        ElseIf f.Length > 8 AndAlso f(0) = &HAB AndAlso f(3) = 1 AndAlso f(4) = 1 Then
            Dim name As Byte() = Text.Encoding.ASCII.GetBytes(CalibratorName)
            Dim body As Byte() = New Byte() {0, CByte(name.Length + 12), 1, 1, 0, CByte(name.Length + 3), 0, &H62}.Concat(name).Concat({CByte(0)}).ToArray()
            Dim sum As Integer = body.Sum(Function(b) CInt(b))
            Return New Byte() {&HAB}.Concat(body).Concat({CByte(sum And &HFF), CByte(&HBA)}).ToArray()
        End If
        Return {}
    End Function

    ''' <summary>Table t, channel c: 64 values from 0 to 1023, a 2.2 curve until written.</summary>
    Public Function GammaTable(ByVal t As Integer, ByVal c As Integer) As Integer()
        Dim key As String = t & " " & c
        If Not Gamma.ContainsKey(key) Then
            Gamma(key) = Enumerable.Range(0, 64).Select(Function(i) CInt(Math.Round(1023 * Math.Pow(i / 63, 2.2)))).ToArray()
        End If
        Return Gamma(key)
    End Function
End Class
