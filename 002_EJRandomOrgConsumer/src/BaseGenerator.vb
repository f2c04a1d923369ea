Imports System.ComponentModel

'   This file contains code for the BaseGenerator class, which holds what
'   the generator classes share: the randomization method and the
'   connection to random.org.

Public Class BaseGenerator

    '   The randomization method; Random asks for fresh values on each call.
    Private _RandomizationMethod As StructuresAndEnums.RandomizationMethods = StructuresAndEnums.RandomizationMethods.Random
    <Description("Gets or sets a value specifying whether the values are random, or based on the RandomizationIdentifier or the RandomizationDate.")> _
    <Browsable(True)> _
    <DefaultValue(StructuresAndEnums.RandomizationMethods.Random)> _
    Public Property RandomizationMethod() As StructuresAndEnums.RandomizationMethods
        Get
            Return _RandomizationMethod
        End Get
        Set(ByVal value As StructuresAndEnums.RandomizationMethods)
            _RandomizationMethod = value
        End Set
    End Property

    '   The identifier sent when the method is IdentifierBased.
    Private _RandomizationIdentifier As String = ""
    <Description("Gets or sets a value specifying the identifier that the values are based on, when the RandomizationMethod is IdentifierBased.")> _
    <Browsable(True)> _
    <DefaultValue("")> _
    Public Property RandomizationIdentifier() As String
        Get
            Return _RandomizationIdentifier
        End Get
        Set(ByVal value As String)
            _RandomizationIdentifier = value
        End Set
    End Property

    '   The date sent when the method is DateBased.
    Private _RandomizationDate As Date = Today
    <Description("Gets or sets a value specifying the date that the values are based on, when the RandomizationMethod is DateBased.")> _
    <Browsable(True)> _
    Public Property RandomizationDate() As Date
        Get
            Return _RandomizationDate
        End Get
        Set(ByVal value As Date)
            _RandomizationDate = value
        End Set
    End Property

    '   The time-out of the request, in milliseconds.
    Private _ConnectionTimeout As Integer = RemoteData.DefaultTimeout
    <Description("Gets or sets a value specifying the time-out of the request to the service, in milliseconds.")> _
    <Browsable(True)> _
    <DefaultValue(RemoteData.DefaultTimeout)> _
    Public Property ConnectionTimeout() As Integer
        Get
            Return _ConnectionTimeout
        End Get
        Set(ByVal value As Integer)
            _ConnectionTimeout = value
        End Set
    End Property

    '   Creates a new instance of the BaseGenerator class.
    Public Sub New()
    End Sub

    '   Releases (disposes) the resources consumed by the generator; the
    '   base class holds none.
    Public Overridable Sub Dispose()
    End Sub

    '   Returns the value of the rnd parameter for the randomization method.
    Protected Function GetRandomizationParameter() As String
        Select Case RandomizationMethod
            Case StructuresAndEnums.RandomizationMethods.IdentifierBased
                Return "id." & RandomizationIdentifier
            Case StructuresAndEnums.RandomizationMethods.DateBased
                Return "date." & RandomizationDate.ToString("yyyy-MM-dd")
            Case Else
                Return "new"
        End Select
    End Function

    '   Requests the full URL and returns its integers, one per line.
    Protected Function GetIntegerResults(ByVal FullURL As String) As Integer()
        Dim Results As String = RemoteData.GetPageSimple(FullURL, ConnectionTimeout)

        '   A colon signifies an error message from the web server
        If Results.Contains(":") Then
            Throw New Exception(Results)
        End If

        Return Array.ConvertAll(Results.Split(New Char() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries), Function(Line) CInt(Line.Trim()))
    End Function

End Class
