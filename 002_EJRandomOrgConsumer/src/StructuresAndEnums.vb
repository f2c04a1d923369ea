'   This file contains code for structures and enumerations
'   used by the generator classes.

Public Class StructuresAndEnums

    '   Specifies a range of values.
    Public Structure ValueRange

        '   Create a new ValueRange structure.
        Public Sub New(ByVal MinValue As Integer, ByVal MaxValue As Integer)
            Me.MinValue = MinValue
            Me.MaxValue = MaxValue
        End Sub

        '   The smallest allowable value.
        Public MinValue As Integer

        '   The largest allowable value.
        Public MaxValue As Integer

    End Structure

    '   Specifies whether a randomization method is random (e.g., atmospheric
    '   noises are used to generate a random number) or pseudodeterministic
    '   (e.g., the random number is based on an identifier).
    Public Enum RandomizationMethods
        ''' <summary>
        ''' Sent as "new", asking for fresh randomness on each call.
        ''' </summary>
        Random
        ''' <summary>
        ''' Repeatable: results depend on the identifier string sent.
        ''' </summary>
        IdentifierBased
        ''' <summary>
        ''' Repeatable per calendar day, because the time of day is dropped when the date is
        ''' sent.
        ''' </summary>
        DateBased
    End Enum

End Class
