Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

'   The tests share one stand-in service and one window at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'   Starts the random.org stand-in of stubs/ in this process, on a free
'   port, and makes it the proxy of every request of this process.
Public Module StandIn

    Public Const StartingBits As Integer = 1000000
    Private Started As Boolean

    Public Sub Start()
        If Started Then Return
        Dim Free As New TcpListener(IPAddress.Loopback, 0)
        Free.Start()
        Dim Port As Integer = CType(Free.LocalEndpoint, IPEndPoint).Port
        Free.Stop()

        Dim Server As New Thread(Sub() RandomOrgStub.Program.Main({Port.ToString(), StartingBits.ToString()}))
        Server.IsBackground = True
        Server.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", Port)

        For Attempt As Integer = 1 To 100
            Try
                Using Client As New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
        Started = True
    End Sub

End Module
