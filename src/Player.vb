''' <summary>
''' Holds one player's tag, name, number and team, plus four fields declared without a type, and has
''' no behavior of its own.
''' </summary>
Public Class Player
    Public Tag As String
    Public Name As String
    Public Number As Integer
    Public Team As Integer
    Public PCount
    Public FCount
    Public NPCount
    Public NFCount

End Class
