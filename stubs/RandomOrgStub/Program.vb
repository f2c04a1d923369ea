'   Stand-in for the random.org HTTP service, which cannot be reached from
'   here.  It answers the plain-text integer, sequence, string and quota
'   requests that the library sends, for any host name, so that a client
'   reaches it as its HTTP proxy.
'   Usage: RandomOrgStub.exe [port (8080)] [bits of each address (1000000)]

Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Public Module Program

    Private ReadOnly RemainingBits As New Dictionary(Of String, Long)
    Private StartingBits As Long

    Public Sub Main(ByVal args() As String)
        Dim Listener As New HttpListener()
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 8080)

        StartingBits = If(args.Length > 1, CLng(args(1)), 1000000)
        Listener.Prefixes.Add("http://*:" & Port & "/")
        Listener.Start()
        Console.WriteLine("Random.org stand-in listening on port " & Port)

        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Text As String
            Try
                Text = Answer(Context.Request)
                If Text Is Nothing Then
                    Context.Response.StatusCode = 404
                    Text = "Not found" & vbLf
                End If
            Catch ex As ArgumentException
                Context.Response.StatusCode = 503
                Text = "Error: " & ex.Message & vbLf
            End Try
            Context.Response.ContentType = "text/plain"
            Dim Body() As Byte = Encoding.ASCII.GetBytes(Text)
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        Loop
    End Sub

    '   Returns the answer to a request, or Nothing for an unknown path.
    Private Function Answer(ByVal Request As HttpListenerRequest) As String
        Dim Query As Specialized.NameValueCollection = Request.QueryString
        Dim Caller As String = Request.RemoteEndPoint.Address.ToString()
        Dim Values As New List(Of String)

        Select Case Request.Url.AbsolutePath
            Case "/integers/"
                Dim Quantity As Integer = Number(Query, "num", 1, 10000)
                Dim Min As Integer = Number(Query, "min", -1000000000, 1000000000)
                Dim Max As Integer = Number(Query, "max", -1000000000, 1000000000)
                If Min > Max Then Throw New ArgumentException("min must not be above max.")
                Dim Generator As Random = Seeded(Query("rnd"))
                For i As Integer = 1 To Quantity
                    Values.Add(Generator.Next(Min, Max + 1).ToString())
                Next
                Spend(Caller, Quantity * Math.Log(CLng(Max) - Min + 1, 2))
            Case "/sequences/"
                Dim Min As Integer = Number(Query, "min", -1000000000, 1000000000)
                Dim Max As Integer = Number(Query, "max", -1000000000, 1000000000)
                If Min > Max Then Throw New ArgumentException("min must not be above max.")
                If CLng(Max) - Min >= 10000 Then Throw New ArgumentException("a sequence holds at most 10000 integers.")
                Dim Generator As Random = Seeded(Query("rnd"))
                For Value As Integer = Min To Max
                    Values.Insert(Generator.Next(Values.Count + 1), Value.ToString())
                Next
                Spend(Caller, Values.Count * Math.Log(Values.Count, 2))
            Case "/strings/"
                Dim Quantity As Integer = Number(Query, "num", 1, 10000)
                Dim Length As Integer = Number(Query, "len", 1, 20)
                Dim Characters As String = If(Switch(Query, "digits"), "0123456789", "") & _
                    If(Switch(Query, "upperalpha"), "ABCDEFGHIJKLMNOPQRSTUVWXYZ", "") & _
                    If(Switch(Query, "loweralpha"), "abcdefghijklmnopqrstuvwxyz", "")
                Dim Unique As Boolean = Switch(Query, "unique")
                If Characters = "" Then Throw New ArgumentException("at least one character set must be on.")
                If Unique AndAlso Quantity > Math.Pow(Characters.Length, Length) Then Throw New ArgumentException("fewer unique strings exist than were asked for.")
                Dim Generator As Random = Seeded(Query("rnd"))
                Do While Values.Count < Quantity
                    Dim Value As New StringBuilder()
                    For i As Integer = 1 To Length
                        Value.Append(Characters(Generator.Next(Characters.Length)))
                    Next
                    If Not (Unique AndAlso Values.Contains(Value.ToString())) Then Values.Add(Value.ToString())
                Loop
                Spend(Caller, Quantity * Length * Math.Log(Characters.Length, 2))
            Case "/quota/"
                Dim Address As IPAddress = Nothing
                If Query("ip") IsNot Nothing AndAlso Not (Query("ip").Split("."c).Length = 4 AndAlso IPAddress.TryParse(Query("ip"), Address) AndAlso Address.AddressFamily = Sockets.AddressFamily.InterNetwork) Then
                    Throw New ArgumentException("ip must be an IPv4 address.")
                End If
                Values.Add(Bits(If(Address Is Nothing, Caller, Address.ToString())).ToString())
            Case Else
                Return Nothing
        End Select

        Return String.Join(vbLf, Values) & vbLf
    End Function

    '   Returns the whole-number parameter, checked against its bounds.
    Private Function Number(ByVal Query As Specialized.NameValueCollection, ByVal Name As String, ByVal Min As Integer, ByVal Max As Integer) As Integer
        Dim Value As Integer
        If Not Integer.TryParse(Query(Name), Value) OrElse Value < Min OrElse Value > Max Then
            Throw New ArgumentException(Name & " must be a whole number from " & Min & " to " & Max & ".")
        End If
        Return Value
    End Function

    '   Returns whether an on/off parameter is on.
    Private Function Switch(ByVal Query As Specialized.NameValueCollection, ByVal Name As String) As Boolean
        If Query(Name) <> "on" AndAlso Query(Name) <> "off" Then Throw New ArgumentException(Name & " must be on or off.")
        Return Query(Name) = "on"
    End Function

    '   Returns a generator for the rnd parameter: fresh for "new", else
    '   seeded from the identifier or the date, so that it repeats.
    Private Function Seeded(ByVal Rnd As String) As Random
        Dim Day As Date
        If Rnd = "new" Then Return New Random()
        If Rnd Is Nothing OrElse Not (Rnd.StartsWith("id.") OrElse (Rnd.StartsWith("date.") AndAlso Date.TryParseExact(Rnd.Substring(5), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Day))) Then
            Throw New ArgumentException("rnd must be new, id.<identifier> or date.<yyyy-MM-dd>.")
        End If
        Using Hash As MD5 = MD5.Create()
            Return New Random(BitConverter.ToInt32(Hash.ComputeHash(Encoding.UTF8.GetBytes(Rnd)), 0))
        End Using
    End Function

    '   Returns the remaining bits of an address.
    Private Function Bits(ByVal Address As String) As Long
        If Not RemainingBits.ContainsKey(Address) Then RemainingBits(Address) = StartingBits
        Return RemainingBits(Address)
    End Function

    '   Takes the bits that an answer used from the caller's address.
    Private Sub Spend(ByVal Address As String, ByVal Used As Double)
        ' Bits are only ever taken away here, so an address's count never rises while the process
        ' runs; random.org instead tops up each address's quota every day.
        RemainingBits(Address) = Bits(Address) - CLng(Math.Ceiling(Used))
    End Sub

End Module
