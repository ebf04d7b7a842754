''' <summary>
''' Holds program-wide shared state: two integers and a six-element string array, indexed 0 through
''' 5.
''' </summary>
Module Module1

    Public NumberOfCardsInteger As Integer
    Public DivisorInteger As Integer
    Public Credits(5) As String

End Module
