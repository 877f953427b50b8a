''' <summary>
''' The texts the copy run works with: the mode name and the words before an exception's message.
''' </summary>
Public Module res
    Public Const sModeMirror As String = "Mirror"
    Public Const sExceptions As String = "Exception: "
End Module
