''' <summary>
''' Holds public state that any code in the project can read or change: eight integers starting at
''' zero, and two strings that each start as one line break.
''' </summary>
Module GlobalVariables
    Public itemrank As Integer = 0
    Public pros As String = vbNewLine
    Public cons As String = vbNewLine
    Public this As Integer = 0
    Public outof As Integer = 0
    Public cthis As Integer = 0
    Public coutof As Integer = 0
    Public cnum As Integer = 0
    Public num As Integer = 0
    Public tnum As Integer = 0
End Module
