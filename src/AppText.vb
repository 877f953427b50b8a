''' <summary>
''' The fixed texts of the main window: the mask defaults, the shortening of long paths, the mode
''' shown in the option boxes and Label1's two texts.
''' </summary>
Public Module AppText
    Public Const DefaultMask As String = "*.*"
    Public Const Wildcard As String = "*"
    Public Const Ellipsis As String = "..."
    Public Const DefaultOption As String = "Mirror"
    Public Const IgnoreOnText As String = "Only the marked pairs are copied."
    Public Const IgnoreOffText As String = "No pair is marked: the first pairs up to the number set are copied."
End Module
