Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim port As String


    Dim Ret As String
    ''' <summary>
    ''' Going below zero on this ULong throws OverflowException rather than wrapping to a large
    ''' value.
    ''' </summary>
    Dim cnt As ULong
    Dim textFile As String
    Dim OpenedFile As String

    ''' <summary>
    ''' In VB.NET this single As clause makes W, X and Y all UInteger, not only Y. Each holds 0 to
    ''' 4294967295, and taking one below zero throws OverflowException while integer overflow checks
    ''' are on, which is the default.
    ''' </summary>
    Dim W As UInteger
    Dim X As UInteger

    Dim AkkuType, HeliMode As Byte

    Dim dummy As Byte
    ''' <summary>
    ''' A Byte accumulator throws OverflowException when a sum passes 255, unless overflow checks
    ''' are turned off. Wrapping sums need masking, for example (CRC + b) And &amp;HFF computed in a
    ''' wider type.
    ''' </summary>
    Dim CRC As Byte
    Private Label As String

End Class
