<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens FrmMain as the program does and pumps its messages. The settings live in a folder of
''' the tests' own (XDG_DATA_HOME), never in the user's.
''' </summary>
Friend Module Ui
    Private ReadOnly SettingsHome As String = UseOwnSettingsHome()

    Private Function UseOwnSettingsHome() As String
        Dim home As String = NewFolder()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home)
        Return home
    End Function

    ''' <summary>The program's My.Settings.</summary>
    Public ReadOnly Property Saved As Global.CopyFolders.My.MySettings
        Get
            Return Global.CopyFolders.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Fresh default settings, then the main window shown (its Load runs).</summary>
    Public Function OpenForm(Optional setUp As Action(Of Global.CopyFolders.My.MySettings) = Nothing) As FrmMain
        If SettingsHome Is Nothing Then Throw New InvalidOperationException()
        Saved.Reset()
        If setUp IsNot Nothing Then setUp(Saved)
        Dim form As New FrmMain()
        form.Show()
        Pump()
        Return form
    End Function

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Public Sub WaitFor(done As Func(Of Boolean))
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until done()
            If watch.Elapsed.TotalSeconds > 30 Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Raises a Label's Click as a mouse click does.</summary>
    Public Sub Click(label As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(label, {EventArgs.Empty})
    End Sub

    Public Function NewFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "CopyFolders.Tests." & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module
