Imports System.ComponentModel

'   This file contains code for the QuotaChecker class, which is used
'   to get the remaining bits of an address using random.org's quota
'   service (see http://random.org/quota/).

Public Class QuotaChecker

    '   URL of the service location.
    Private _URL As String = "http://www.random.org/quota/"
    <Description("Gets or sets a value specifying the URL providing the service.")> _
    <Browsable(True)> _
    <DefaultValue("http://www.random.org/quota/")> _
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property

    '   The IPv4 address to check; when blank, the address of this computer.
    Private _IPAddress As String = ""
    <Description("Gets or sets a value specifying the IPv4 address whose quota is checked.  If blank, the address of the computer making the request is checked.")> _
    <Browsable(True)> _
    <DefaultValue("")> _
    Public Property IPAddress() As String
        Get
            Return _IPAddress
        End Get
        Set(ByVal value As String)
            _IPAddress = value
        End Set
    End Property

    '   Creates a new instance of the QuotaChecker class.
    Public Sub New()
    End Sub

    '   Releases (disposes) the resources consumed by the QuotaChecker
    '   object; it holds none.
    Public Sub Dispose()
    End Sub

    '   Returns the number of bits remaining in the quota.
    Public Function GetRemainingBits() As Integer
        Dim FullURL As String = URL & "?"
        Dim Results As String

        If IPAddress.Trim() <> "" Then
            FullURL &= "ip=" & IPAddress.Trim() & "&"
        End If
        Results = RemoteData.GetPageSimple(FullURL & "format=plain", RemoteData.DefaultTimeout)

        '   A colon signifies an error message from the web server
        If Results.Contains(":") Then
            Throw New Exception(Results)
        End If

        Return CInt(Results.Trim())
    End Function

End Class
