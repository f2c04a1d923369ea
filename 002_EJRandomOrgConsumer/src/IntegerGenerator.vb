Imports System.ComponentModel

'   This file contains code for the IntegerGenerator class, which is used
'   to generate randomized integers using random.org's integer service
'   (see http://random.org/integers/).

Public Class IntegerGenerator
    Inherits BaseGenerator

    Private Const MaxQuantity As Short = 10000

    '   URL of the service location.
    Private _URL As String = "http://www.random.org/integers/"
    <Description("Gets or sets a value specifying the URL providing the service.")> _
    <Browsable(True)> _
    <DefaultValue("http://www.random.org/integers/")> _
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

    '   The smallest and largest values that may be returned.
    Private _Range As New StructuresAndEnums.ValueRange(1, 100)
    <Description("Gets or sets a value specifying the smallest and largest integers that may be returned.")> _
    <Browsable(True)> _
    Public Property Range() As StructuresAndEnums.ValueRange
        Get
            Return _Range
        End Get
        Set(ByVal value As StructuresAndEnums.ValueRange)
            _Range = value
        End Set
    End Property

    '   Returns one or more randomly generated integers.
    Public Function GetIntegers() As Integer()
        Return GetIntegerResults(URL & "?num=" & Quantity.ToString() & "&min=" & Range.MinValue.ToString() & "&max=" & Range.MaxValue.ToString() & "&col=1&base=10&format=plain&rnd=" & GetRandomizationParameter())
    End Function

End Class
