''' <summary>
''' Program-wide public state: a size defaulting to 200, two strings and a flag.
''' </summary>
Module Module1
    Public txtSize As Integer = 200
    Public file, myKey As String
    Public areWeDone As Boolean

End Module
