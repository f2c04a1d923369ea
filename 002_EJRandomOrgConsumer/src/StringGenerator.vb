Imports System.ComponentModel

'   This file contains code for the StringGenerator class, which is used
'   to generate randomized strings using random.org's string service 
'   (see http://random.org/strings/).

Public Class StringGenerator
    Inherits BaseGenerator

    ''' <summary>
    ''' Short holds up to 32,767, so this limit of 10,000 fits the property type.
    ''' </summary>
    Private Const MaxQuantity As Short = 10000
    Private Const MaxStringLength As Byte = 20

    '   URL of the service location.
    Private _URL As String = "http://www.random.org/strings/"
    <Description("Gets or sets a value specifying the URL providing the service.")> _
    <Browsable(True)> _
    <DefaultValue("http://www.random.org/strings/")> _
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property

    '   The quantity of values to be returned; between 1 and 10,000.
    Private _Quantity As Short = 1
    <Description("Gets or sets a value specifying the number of items in the array returned by the GetIntegers() function.")> _
    <Browsable(True)> _
    <DefaultValue(1)> _
    Public Property Quantity() As Short
        Get
            Return _Quantity
        End Get
        Set(ByVal value As Short)
            If value < 1 Then
                Throw New Exception("The minimum allowed quantity is 1.")
            ElseIf value > MaxQuantity Then
                Throw New Exception("The maximum allowed quantity is " & MaxQuantity.ToString("#,###") & ".")
            End If
            _Quantity = value
        End Set
    End Property

    '   The length of the values to be returned; between 1 and 20 characters.
    Private _StringLength As Byte = 1
    <Description("Gets or sets a value specifying the length of the randomly-generated string(s).")> _
    <Browsable(True)> _
    <DefaultValue(1)> _
    Public Property StringLength() As Byte
        Get
            Return _StringLength
        End Get
        Set(ByVal value As Byte)
            ' Byte cannot be negative, so zero is the only value this check rejects.
            If value < 1 Then
                Throw New Exception("The minimum allowed string length is 1 character.")
            ElseIf value > MaxStringLength Then
                ' With "#,###" the limit of 20 formats as "20", with no separator.
                Throw New Exception("The maximum allowed string length is " & MaxStringLength.ToString("#,###") & " characters.")
            End If
            _StringLength = value
        End Set
    End Property

    '   Determines whether numbers are allowed to be returned (True), 
    '   or forbidden (False).
    Private _AllowNumbers As Boolean = True
    <Description("Gets or sets a value specifying whether numeric characters are allowed to appear in the randomly-generated string(s).")> _
    <Browsable(True)> _
    <DefaultValue(True)> _
    Public Property AllowNumbers() As Boolean
        Get
            Return _AllowNumbers
        End Get
        Set(ByVal value As Boolean)
            _AllowNumbers = value
        End Set
    End Property

    '   Determines whether uppercase letters are allowed to be returned (True), 
    '   or forbidden (False).
    Private _AllowUppercaseAlpha As Boolean = True
    <Description("Gets or sets a value specifying whether uppercase letters are allowed to appear in the randomly-generated string(s).")> _
    <Browsable(True)> _
    <DefaultValue(True)> _
    Public Property AllowUppercaseAlpha() As Boolean
        Get
            Return _AllowUppercaseAlpha
        End Get
        Set(ByVal value As Boolean)
            _AllowUppercaseAlpha = value
        End Set
    End Property

    '   Determines whether lowercase letters are allowed to be returned (True), 
    '   or forbidden (False).
    Private _AllowLowercaseAlpha As Boolean = True
    <Description("Gets or sets a value specifying whether lowercase letters are allowed to appear in the randomly-generated string(s).")> _
    <Browsable(True)> _
    <DefaultValue(True)> _
    Public Property AllowLowercaseAlpha() As Boolean
        Get
            Return _AllowLowercaseAlpha
        End Get
        Set(ByVal value As Boolean)
            _AllowLowercaseAlpha = value
        End Set
    End Property

    '   Determines whether strings will necessarily be unique (True), or
    '   might possibly allow duplicates (False).
    Private _EnsureUnique As Boolean = False
    ''' <summary>
    ''' The service enforces this limit, not this class. For example, length 1 with digits only
    ''' allows at most 10 distinct strings.
    ''' </summary>
    <Description("Gets or sets a value specifying whether the randomly-generated strings should be unique (as a series of raffle tickets drawn from a hat) or not (as a series of die rolls).  If set to True, the quantity of strings requested must be less than or equal to the number of strings that exist (with the requested length and characters).")> _
    <Browsable(True)> _
    <DefaultValue(False)> _
    Public Property EnsureUnique() As Boolean
        Get
            Return _EnsureUnique
        End Get
        Set(ByVal value As Boolean)
            _EnsureUnique = value
        End Set
    End Property

    '   Creates a new instance of the StringGenerator class.
    Public Sub New()
        MyBase.New()
    End Sub

    '   Releases (disposes) the resources consumed by the StringGenerator
    '   object.
    Public Overrides Sub Dispose()
        MyBase.Dispose()
    End Sub

    '   Returns one or more randomly generated strings.
    Public Function GetStrings() As String()
        Dim FullURL As String = ""
        Dim Strings() As String = Nothing
        Dim Results As String = ""
        Dim ResultsArray() As String = Nothing

        Try

            ' A zero-length array, not Nothing, so an empty response returns an empty array
            ' and Strings.Length works inside the loop.
            ReDim Strings(-1)

            '   The full URL call has extra commands
            FullURL = GetFullURL()

            '   The result will be a collection of strings,
            '   separated by carriage-return line-feed characters
            Results = RemoteData.GetPageSimple(FullURL, ConnectionTimeout)

            '   If there is a colon in the returned results, then
            '   this will signify an error from the web server
            If Results.Contains(":") Then
                ' Valid strings hold only digits and letters, so a colon marks a service
                ' message. The whole response text becomes the exception message.
                Throw New Exception(Results)
            End If

            '   Begin parsing the result

            '   First, get rid of all instances of the carriage return (\r)
            '   character
            Results = Results.Replace(vbCrLf, vbLf)
            ' This must run after the CRLF replacement. Reversing the order would turn each
            ' CRLF into two line-feeds.
            Results = Results.Replace(vbCr, vbLf)

            '   Trim any trailing newline characters
            Do While Results.EndsWith(vbLf)
                ' Without this, Split would leave an empty final element.
                Results = Results.Substring(0, Results.Length - 1)
            Loop

            '   Now, split the string into values separated by the line-feed
            ResultsArray = Split(Results, vbLf)

            '   Iterate through all of the returned strings, adding them
            '   to our return set
            For Each ResultString As String In ResultsArray

                '   Be sure to skip empty lines!
                If Not ResultString.Trim() = "" Then
                    ' Grows the array by one. For example, with Length 2 this gives three
                    ' elements, and the old Length 2 is the index of the new slot.
                    ReDim Preserve Strings(Strings.Length)
                    Strings(Strings.Length - 1) = ResultString.Trim()
                End If
            Next ResultString

        Catch ex As Exception
            ' A bare Throw rethrows with the original stack trace intact.
            Throw
        Finally
            ResultsArray = Nothing
        End Try

        ' On success this is always an array, possibly empty, and never Nothing.
        Return Strings

    End Function

    '   Returns the complete string used to access the server.
    Private Function GetFullURL() As String
        Dim URLBuilder As New System.Text.StringBuilder()
        Dim ReturnValue As String = ""

        Try

            ' URL is used as given, and a query starting with "?" is added. For defaults plus
            ' Random the result ends
            ' "?num=1&len=1&digits=on&upperalpha=on&loweralpha=on&unique=off&format=plain&rnd=new".
            URLBuilder.Append(URL)
            URLBuilder.Append("?num=")
            URLBuilder.Append(Quantity.ToString())
            URLBuilder.Append("&len=")
            URLBuilder.Append(StringLength.ToString())
            URLBuilder.Append("&digits=")
            ' IIf returns Object, so Append uses the chosen string's text.
            URLBuilder.Append(IIf(AllowNumbers, "on", "off"))
            URLBuilder.Append("&upperalpha=")
            URLBuilder.Append(IIf(AllowUppercaseAlpha, "on", "off"))
            URLBuilder.Append("&loweralpha=")
            URLBuilder.Append(IIf(AllowLowercaseAlpha, "on", "off"))
            URLBuilder.Append("&unique=")
            URLBuilder.Append(IIf(EnsureUnique, "on", "off"))
            ' Plain format gives one string per line, which GetStrings parses.
            URLBuilder.Append("&format=")
            URLBuilder.Append("plain")
            URLBuilder.Append("&rnd=")

            ' The rnd value picks fresh randomness or a repeatable sequence. The same
            ' identifier or date with the same other settings repeats the result.
            Select Case RandomizationMethod
                Case StructuresAndEnums.RandomizationMethods.IdentifierBased
                    URLBuilder.Append("id.")
                    URLBuilder.Append(RandomizationIdentifier)
                Case StructuresAndEnums.RandomizationMethods.DateBased
                    URLBuilder.Append("date.")
                    ' Only the date part is sent, as four-digit year, two-digit month and
                    ' two-digit day, so any time on the same day gives the same result.
                    URLBuilder.Append(RandomizationDate.ToString("yyyy-MM-dd"))
                Case Else
                    ' Random and any unlisted value both request fresh randomness.
                    URLBuilder.Append("new")
            End Select

            '   Return the URL
            ReturnValue = URLBuilder.ToString()

        Catch ex As Exception
            Throw
        Finally
            URLBuilder = Nothing
        End Try

        Return ReturnValue
    End Function

End Class
