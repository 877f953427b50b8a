''' <summary>
''' Runs copies through BtnStart as the user does, on folders the tests make: pair k copies
''' Path(2k-1) to Path(2k).
''' </summary>
Public Class CopyRunTests

    ''' <summary>A source folder with two files and a subfolder with one, and an empty target.</summary>
    Private Shared Function MakePair() As String()
        ' Each pair gets three files of distinct lengths and one subfolder, so each copied pair
        ' adds 3 to the files figure and 1 to the folders figure; two pairs give the 6 and 2 that
        ' the summaries below expect.
        Dim source As String = NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(source, "a.txt"), "a")
        IO.File.WriteAllText(IO.Path.Combine(source, "b.txt"), "bb")
        IO.Directory.CreateDirectory(IO.Path.Combine(source, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(source, "sub", "c.txt"), "ccc")
        Return {source, NewFolder()}
    End Function

    ''' <summary>
    ''' Pair k fills the settings Path(2k-1) and Path(2k) by name, so k = 3 sets Path5 as source and
    ''' Path6 as target.
    ''' </summary>
    Private Shared Sub SetPair(settings As Global.CopyFolders.My.MySettings, k As Integer, pair As String())
        settings("Path" & (2 * k - 1)) = pair(0)
        settings("Path" & (2 * k)) = pair(1)
    End Sub

    ''' <summary>
    ''' PerformClick returns while the copy goes on. The Settings button is disabled from the start
    ''' and enabled again at the end, so its state marks the run's end, and WaitFor pumps messages
    ''' until then.
    ''' </summary>
    Private Shared Sub RunCopy(form As FrmMain)
        form.BtnStart.PerformClick()
        Assert.False(form.BtnSettings.Enabled)
        WaitFor(Function() form.BtnSettings.Enabled)
    End Sub

    ''' <summary>
    ''' Builds the figures line the form should show, so Summary(6, 2, 0) gives "Files copied: 6,
    ''' folders created: 2, failed: 0".
    ''' </summary>
    Private Shared Function Summary(copied As Integer, created As Integer, failed As Integer) As String
        Return Language.LB15_sTextCopied & copied & Language.LB10_sTextSplitter & created & Language.LB11_sTextFailed & failed
    End Function

    <Fact>
    Public Sub CopyFirstPairs_CopiesPairsUpToItemsWithProgressAndFigures()
        ' Three pairs are set but Items is 2, so only pairs 1 and 2 are copied and pair 3's target
        ' must stay empty.
        Dim pair1 As String() = MakePair(), pair2 As String() = MakePair(), pair3 As String() = MakePair()
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 2
                                              SetPair(s, 1, pair1)
                                              SetPair(s, 2, pair2)
                                              SetPair(s, 3, pair3)
                                          End Sub)
            RunCopy(form)
            Assert.Equal("ccc", IO.File.ReadAllText(IO.Path.Combine(pair1(1), "sub", "c.txt")))
            Assert.Equal("bb", IO.File.ReadAllText(IO.Path.Combine(pair2(1), "b.txt")))
            Assert.Empty(IO.Directory.GetFileSystemEntries(pair3(1)))
            Assert.Equal(Summary(6, 2, 0), form.LblRight.Text)
            Assert.Equal(Language.LB7_sTextJobIsDone, form.LblBottom.Text)
            ' At the end the bar is continuous and full: its value equals its maximum of 10.
            Assert.Equal(ProgressBarStyle.Continuous, form.pgbarFileCopy.Style)
            Assert.Equal(10, form.pgbarFileCopy.Maximum)
            Assert.Equal(10, form.pgbarFileCopy.Value)
            ' The status label first shows another colour and only later goes back to the form's
            ' colour, so the check waits for that change rather than asserting it at once.
            Assert.NotEqual(form.BackColor, form.LblBottom.BackColor)
            WaitFor(Function() form.LblBottom.BackColor = form.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CopyMarkedPairs_CopiesOnlyTheMarkedOnes()
        ' Items is 1, yet pairs 1 and 3 are marked and are the ones copied: pair 3 lies beyond the
        ' count and is copied, while pair 2 is not.
        Dim pair1 As String() = MakePair(), pair2 As String() = MakePair(), pair3 As String() = MakePair()
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 1
                                              SetPair(s, 1, pair1)
                                              SetPair(s, 2, pair2)
                                              SetPair(s, 3, pair3)
                                          End Sub)
            Click(form.pctIgore1)
            Click(form.pctIgore3)
            RunCopy(form)
            Assert.True(IO.File.Exists(IO.Path.Combine(pair1(1), "a.txt")))
            Assert.Empty(IO.Directory.GetFileSystemEntries(pair2(1)))
            Assert.True(IO.File.Exists(IO.Path.Combine(pair3(1), "sub", "c.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub MirrorAndBK_DeleteExtraFilesUnlessBKKeepsThem_AndSkipUnchangedFiles()
        ' Both targets hold a file the sources lack; mirroring removes it from pair 1's target,
        ' while BK2 = 1 leaves it in pair 2's target.
        Dim pair1 As String() = MakePair(), pair2 As String() = MakePair()
        IO.File.WriteAllText(IO.Path.Combine(pair1(1), "extra.txt"), "x")
        IO.File.WriteAllText(IO.Path.Combine(pair2(1), "extra.txt"), "x")
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 2
                                              SetPair(s, 1, pair1)
                                              SetPair(s, 2, pair2)
                                              s.BK2 = 1
                                          End Sub)
            RunCopy(form)
            Assert.False(IO.File.Exists(IO.Path.Combine(pair1(1), "extra.txt")))
            Assert.True(IO.File.Exists(IO.Path.Combine(pair2(1), "extra.txt")))
            Assert.Equal(Summary(6, 2, 0), form.LblRight.Text)
            ' The figures are the window's totals: a second run over unchanged files adds none,
            ' a changed file is copied again.
            IO.File.WriteAllText(IO.Path.Combine(pair1(0), "a.txt"), "changed")
            RunCopy(form)
            ' The total becomes 6 + 1 = 7 files because only a.txt changed; folders stay at 2
            ' because sub already exists in both targets.
            Assert.Equal(Summary(7, 2, 0), form.LblRight.Text)
            Assert.Equal("changed", IO.File.ReadAllText(IO.Path.Combine(pair1(1), "a.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub Errors_AreCountedAndListedOnce()
        Dim pair1 As String() = MakePair()
        ' A file stands where the target folder "sub" must be; BK keeps it from the mirror.
        Dim blockedFolder As String = IO.Path.Combine(pair1(1), "sub")
        ' With the file in place, a.txt and b.txt copy but sub and c.txt cannot, giving Summary(2,
        ' 0, 1): two error lines under the heading but one failure in the figures.
        IO.File.WriteAllText(blockedFolder, "")
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 1
                                              s.BK1 = 1
                                              SetPair(s, 1, pair1)
                                          End Sub)
            RunCopy(form)
            Assert.Equal(Summary(2, 0, 1), form.LblRight.Text)
            Dim lines As String() = form.TxtErrors.Lines
            Assert.Equal(Language.LB6_sTextErrors, lines(0))
            Assert.StartsWith(form.lblName1.Text & ": " & blockedFolder & ": ", lines(1))
            Assert.StartsWith(form.lblName1.Text & ": " & IO.Path.Combine(blockedFolder, "c.txt") & ": ", lines(2))
            IO.File.Delete(blockedFolder)
            ' Once the file is gone, the rerun creates sub and copies c.txt, giving 2 + 1 = 3
            ' files and 0 + 1 = 1 folder; failed stays 1 and no error line is added.
            RunCopy(form)
            Assert.Equal(lines, form.TxtErrors.Lines)
            Assert.Equal(Summary(3, 1, 1), form.LblRight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stop_EndsTheRunAfterTheCurrentPairWithTheStoppedSummary()
        Dim pair1 As String() = MakePair(), pair2 As String() = MakePair()
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 2
                                              SetPair(s, 1, pair1)
                                              SetPair(s, 2, pair2)
                                          End Sub)
            ' A second click while the run is going asks it to stop; Start stays disabled until
            ' the run ends, and pair 2 is never begun.
            form.BtnStart.PerformClick()
            form.BtnStart.PerformClick()
            Assert.False(form.BtnStart.Enabled)
            WaitFor(Function() form.BtnSettings.Enabled)
            Assert.StartsWith(Language.LB8_sTextStoped & Language.LB9_sTextCopied, form.LblRight.Text)
            Assert.Empty(IO.Directory.GetFileSystemEntries(pair2(1)))
            Assert.True(form.BtnStart.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CloseDuringARun_WaitsForTheCurrentPairThenCloses()
        Dim pair1 As String() = MakePair()
        ' No Using block here: the test waits for the form to dispose itself once the running pair
        ' is done.
        Dim form As FrmMain = OpenForm(Sub(s)
                                            s.Items = 1
                                            SetPair(s, 1, pair1)
                                        End Sub)
        form.BtnStart.PerformClick()
        ' Close is held off while a pair is copying, so right after the call the window is still
        ' open and undisposed.
        form.Close()
        Assert.False(form.IsDisposed)
        Assert.True(form.Visible)
        WaitFor(Function() form.IsDisposed)
    End Sub
End Class
