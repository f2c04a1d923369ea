Imports System.ComponentModel

'   This file contains code for the SequenceGenerator class, which is used
'   to put a range of integers in random order using random.org's sequence
'   service (see http://random.org/sequences/).

Public Class SequenceGenerator
    Inherits BaseGenerator

    '   URL of the service location.
    Private _URL As String = "http://www.random.org/sequences/"
    <Description("Gets or sets a value specifying the URL providing the service.")> _
    <Browsable(True)> _
    <DefaultValue("http://www.random.org/sequences/")> _
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property

    '   The smallest and largest values of the sequence.
    Private _Range As New StructuresAndEnums.ValueRange(1, 10)
    <Description("Gets or sets a value specifying the smallest and largest integers of the sequence.")> _
    <Browsable(True)> _
    Public Property Range() As StructuresAndEnums.ValueRange
        Get
            Return _Range
        End Get
        Set(ByVal value As StructuresAndEnums.ValueRange)
            _Range = value
        End Set
    End Property

    '   Returns every integer of the range once, in random order.
    Public Function GetSequence() As Integer()
        Return GetIntegerResults(URL & "?min=" & Range.MinValue.ToString() & "&max=" & Range.MaxValue.ToString() & "&col=1&format=plain&rnd=" & GetRandomizationParameter())
    End Function

End Class
