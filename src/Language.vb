''' <summary>
''' The texts of the run's end: the errors heading, the status line and the parts of the summary
''' that CallTheFinal joins as copied N, folders N, failed N.
''' </summary>
Public Module Language
    Public Const LB6_sTextErrors As String = "Errors:"
    Public Const LB7_sTextJobIsDone As String = "The job is done"
    Public Const LB8_sTextStoped As String = "Stopped. "
    Public Const LB9_sTextCopied As String = "Files copied: "
    Public Const LB10_sTextSplitter As String = ", folders created: "
    Public Const LB11_sTextFailed As String = ", failed: "
    Public Const LB15_sTextCopied As String = "Files copied: "
End Module
