' Copies up to nine source-to-target folder pairs from the saved settings on one of two background
' workers, and keeps a progress bar, an error list and totals on the main window. A run has two
' passes. The counting pass sets the shared pair fields and calls GetProgressAll for each chosen
' pair, which collects its folders and adds to a unit count; that count then becomes the bar's
' maximum. The copy pass sets the same fields plus intBK and calls WorkFunction with each stored
' folder list. The pair fields, counters and lisErrors are form fields shared by the worker and
' the UI thread, so each pair's fields are set just before its call and worker-side UI changes go
' through Me.Invoke. A stop from the start button or from closing the window is seen only between
' pairs, and RunWorkerCompleted then hands over to CallTheFinal, which reports the results or
' closes the window.
Imports System.ComponentModel

Partial Public Class FrmMain
    Inherits Form

#Region "++++ Private Variables ++++"

    ''' <summary>
    ''' BtnStart_Click clears this flag when a run starts, and a later click or FrmMain_FormClosing
    ''' sets it during a run. The workers test it only between pairs, so the pair in progress runs
    ''' to its end first. CallTheFinal also reads it to choose the stopped wording for LblRight.
    ''' </summary>
    Private boo_StopRequested As Boolean
    ''' <summary>
    ''' Set with boo_StopRequested when the window is closed during a run. CallTheFinal then closes it.
    ''' </summary>
    Private boo_StopCopyFolders As Boolean
    ''' <summary>
    ''' The saved settings the workers read: the paths, the BK values and Items.
    ''' </summary>
    Private frmset As My.MySettings = My.Settings
    Private booStopWork As Boolean
    ''' <summary>
    ''' Filled on the worker thread: one entry per failed folder or file in WorkFunction, plus one
    ''' for any exception that ends DoWork. CallTheFinal prints it and clears it, so the next run
    ''' starts with an empty list.
    ''' </summary>
    Private lisErrors As New List(Of String)
    ''' <summary>
    ''' Counts work units: one per folder plus one per file. The counting pass sums it into the
    ''' bar's maximum. The copy pass resets it to 0 and adds the same units while walking, so the
    ''' bar ends full when nothing changed between the passes.
    ''' </summary>
    Private intProgress As Integer
    ''' <summary>
    ''' These three per-run counters are set back to 0 before each copy pass and raised by
    ''' WorkFunction. They sit next to the totals below, which are the ones CallTheFinal displays.
    ''' </summary>
    Private intProgressCountFoldersCreated As Integer
    Private intProgressCountFoldersFailed As Integer
    Private intProgressCountFilesCopied As Integer
    ''' <summary>
    ''' Raised by WorkFunction together with the per-run counters above; CallTheFinal writes these
    ''' three into LblRight.
    ''' </summary>
    Private intFilesCopied As Integer
    Private intFoldersCreated As Integer
    Private intFilesFailed As Integer
    ''' <summary>
    ''' The current pair, which DoWork sets right before each GetProgressAll or WorkFunction call
    ''' and those methods read. WorkFunction maps every listed folder onto the target by cutting
    ''' strFromPath's length off its front. That works because each listed folder begins with
    ''' strFromPath.
    ''' </summary>
    Private strFromPath As String
    Private strToPath As String
    Private strPairName As String
    ''' <summary>
    ''' Every assignment in these workers sets res.sModeMirror, so WorkFunction's delete step in
    ''' practice depends only on intBK.
    ''' </summary>
    Private strMode As String
    ''' <summary>
    ''' Set from the pair's BK setting, and only in the copy pass. A value of 0 lets WorkFunction
    ''' delete target files the source folder lacks; any other value keeps them.
    ''' </summary>
    Private intBK As Integer

#End Region

#Region "++++ Background Worker ++++"

    '=================================================================================================
    '|                                        Background Worker                                       |
    '=================================================================================================
    Private Sub BackWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackWorker1.DoWork
        Try

            booStopWork = False
            ' Resets the unit count and shows an empty bar before counting. BtnStart_Click has
            ' already put the bar in marquee style until the maximum is known.
            intProgress = 0
            ChangeProgress(0)

            ' One folder list per pair. Each is filled in the counting pass and reused in the copy
            ' pass, so both passes walk the same folders. A pair skipped in the first pass keeps
            ' its empty list, so if its folders appear before the second pass, WorkFunction has
            ' nothing to walk.
            Dim ListOfFolder1 As New List(Of String)
            Dim ListOfFolder2 As New List(Of String)
            Dim ListOfFolder3 As New List(Of String)
            Dim ListOfFolder4 As New List(Of String)
            Dim ListOfFolder5 As New List(Of String)
            Dim ListOfFolder6 As New List(Of String)
            Dim ListOfFolder7 As New List(Of String)
            Dim ListOfFolder8 As New List(Of String)
            Dim ListOfFolder9 As New List(Of String)

            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            '                                        Execute it 1-st time
            '/////////////////////////////////////////////////////////////////////////////////////////////////////

            If boo_StopRequested = True Then Exit Sub

            ' A pair runs only when its pctIgoreN label has a colour other than the form's. Pairs are
            ' tested one by one, so gaps are allowed and pair 3 can run without pair 2.
            If Not pctIgore1.BackColor = Me.BackColor Then
                ' Both folders must exist, or the pair is skipped with no error entry. Pair N uses
                ' Path(2N-1) as its source and Path(2N) as its target, here Path1 to Path2.
                If My.Computer.FileSystem.DirectoryExists(frmset.Path1) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path2) Then
                    booStopWork = True
                    strFromPath = frmset.Path1
                    strToPath = frmset.Path2
                    strPairName = lblName1.Text
                    strMode = res.sModeMirror
                    ' GetProgressAll reads strFromPath, so the assignments above have to come
                    ' first. It adds this pair's units to intProgress and returns the root plus
                    ' all its subfolders. An unreadable subfolder makes it throw; that lands in
                    ' the Catch at the end and stops every remaining pair.
                    ListOfFolder1 = New List(Of String)(GetProgressAll())
                End If
            End If
            ' Exit Sub inside the Try returns normally, so RunWorkerCompleted still fires and
            ' CallTheFinal reports the stop.
            If boo_StopRequested = True Then Exit Sub


            If Not pctIgore2.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path3) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path4) Then
                    booStopWork = True
                    strFromPath = frmset.Path3
                    strToPath = frmset.Path4
                    strPairName = lblName2.Text
                    strMode = res.sModeMirror
                    ListOfFolder2 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            ' Pair 3 maps Path5 to Path6. Each later block shifts by two paths in the same way, up
            ' to Path17 to Path18 for pair 9.
            If Not pctIgore3.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path5) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path6) Then
                    booStopWork = True
                    strFromPath = frmset.Path5
                    strToPath = frmset.Path6
                    strPairName = lblName3.Text
                    strMode = res.sModeMirror
                    ListOfFolder3 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            If Not pctIgore4.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path7) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path8) Then
                    booStopWork = True
                    strFromPath = frmset.Path7
                    strToPath = frmset.Path8
                    strPairName = lblName4.Text
                    strMode = res.sModeMirror
                    ListOfFolder4 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            If Not pctIgore5.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path9) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path10) Then
                    booStopWork = True
                    strFromPath = frmset.Path9
                    strToPath = frmset.Path10
                    strPairName = lblName5.Text
                    strMode = res.sModeMirror
                    ListOfFolder5 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            If Not pctIgore6.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path11) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path12) Then
                    booStopWork = True
                    strFromPath = frmset.Path11
                    strToPath = frmset.Path12
                    strPairName = lblName6.Text
                    strMode = res.sModeMirror
                    ListOfFolder6 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            If Not pctIgore7.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path13) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path14) Then
                    booStopWork = True
                    strFromPath = frmset.Path13
                    strToPath = frmset.Path14
                    strPairName = lblName7.Text
                    strMode = res.sModeMirror
                    ListOfFolder7 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            If Not pctIgore8.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path15) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path16) Then
                    booStopWork = True
                    strFromPath = frmset.Path15
                    strToPath = frmset.Path16
                    strPairName = lblName8.Text
                    strMode = res.sModeMirror
                    ListOfFolder8 = New List(Of String)(GetProgressAll())
                End If
            End If
            If boo_StopRequested = True Then Exit Sub

            ' No stop check follows the last pair. A stop requested while it is counted is caught
            ' by the If that wraps the copy pass.
            If Not pctIgore9.BackColor = Me.BackColor Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path17) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path18) Then
                    booStopWork = True
                    strFromPath = frmset.Path17
                    strToPath = frmset.Path18
                    strPairName = lblName9.Text
                    strMode = res.sModeMirror
                    ListOfFolder9 = New List(Of String)(GetProgressAll())
                End If
            End If

            '' Get Ready
            Call SetProgressMaximum(intProgress)
            ' The line above set the maximum from the summed units; leaving marquee style lets the
            ' bar's value show the share done. If no pair qualified, the maximum is 0 and the copy
            ' pass does nothing.
            Call SetMarqueeStyle(False)

            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            '                                 Execute it 2-nd time (to Finish)
            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            intProgress = 0
            ' Only these per-run counters restart here; this method does not touch intFilesCopied,
            ' intFoldersCreated or intFilesFailed.
            intProgressCountFoldersCreated = 0
            intProgressCountFoldersFailed = 0
            intProgressCountFilesCopied = 0

            ' A stop that arrives after the last check of the counting pass skips the whole copy
            ' pass.
            If boo_StopRequested = False Then
                If Not pctIgore1.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path1) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path2) Then
                        booStopWork = True
                        strFromPath = frmset.Path1
                        strToPath = frmset.Path2
                        strPairName = lblName1.Text
                        strMode = res.sModeMirror
                        ' intBK is set only in this pass because only WorkFunction reads it.
                        intBK = frmset.BK1
                        ' WorkFunction reads the fields set above and walks the folder list stored
                        ' by the counting pass, adding to intProgress from 0 again.
                        WorkFunction(ListOfFolder1)
                    End If
                End If
                ' WorkFunction itself never looks at boo_StopRequested, so a stop always waits for
                ' the current pair's copy to finish.
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore2.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path3) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path4) Then
                        booStopWork = True
                        strFromPath = frmset.Path3
                        strToPath = frmset.Path4
                        strPairName = lblName2.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK2
                        WorkFunction(ListOfFolder2)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore3.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path5) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path6) Then
                        booStopWork = True
                        strFromPath = frmset.Path5
                        strToPath = frmset.Path6
                        strPairName = lblName3.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK3
                        WorkFunction(ListOfFolder3)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore4.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path7) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path8) Then
                        booStopWork = True
                        strFromPath = frmset.Path7
                        strToPath = frmset.Path8
                        strPairName = lblName4.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK4
                        WorkFunction(ListOfFolder4)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore5.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path9) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path10) Then
                        booStopWork = True
                        strFromPath = frmset.Path9
                        strToPath = frmset.Path10
                        strPairName = lblName5.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK5
                        WorkFunction(ListOfFolder5)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore6.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path11) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path12) Then
                        booStopWork = True
                        strFromPath = frmset.Path11
                        strToPath = frmset.Path12
                        strPairName = lblName6.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK6
                        WorkFunction(ListOfFolder6)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore7.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path13) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path14) Then
                        booStopWork = True
                        strFromPath = frmset.Path13
                        strToPath = frmset.Path14
                        strPairName = lblName7.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK7
                        WorkFunction(ListOfFolder7)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                If Not pctIgore8.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path15) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path16) Then
                        booStopWork = True
                        strFromPath = frmset.Path15
                        strToPath = frmset.Path16
                        strPairName = lblName8.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK8
                        WorkFunction(ListOfFolder8)
                    End If
                End If
                If boo_StopRequested = True Then Exit Sub

                ' Pair 9 maps Path17 to Path18 with BK9.
                If Not pctIgore9.BackColor = Me.BackColor Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path17) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path18) Then
                        booStopWork = True
                        strFromPath = frmset.Path17
                        strToPath = frmset.Path18
                        strPairName = lblName9.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK9
                        WorkFunction(ListOfFolder9)
                    End If
                End If

            End If

        Catch ex As Exception
            ' Any exception that escapes GetProgressAll or WorkFunction ends the run here, and the
            ' remaining pairs are not done. It is logged instead of reaching RunWorkerCompleted as
            ' e.Error. For example, if GetFiles fails on a source folder in WorkFunction, the
            ' exception is not caught there and arrives here.
            lisErrors.Add(res.sExceptions & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that called RunWorkerAsync, the UI thread here,
    ''' so CallTheFinal can touch controls directly.
    ''' </summary>
    Private Sub BackWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackWorker1.RunWorkerCompleted
        CallTheFinal()
    End Sub

    ' Complete the processes of "dowork". Finalize the progress
    Private Sub CallTheFinal()
        ' When the window was closed during the run, Close now goes through. IsBusy is already
        ' False when RunWorkerCompleted is raised, so FrmMain_FormClosing no longer cancels. No
        ' results or errors are shown in that case.
        If boo_StopCopyFolders = True Then Me.Close() : Exit Sub

        '' CHANGE LABEL TEXT
        LblBottom.Text = Language.LB7_sTextJobIsDone
        ' Highlights the done message; tmrCompBoxDisplay_Elapsed later sets the background back to
        ' the form's colour.
        LblBottom.BackColor = Color.FromArgb(201, 211, 205)
        tmrCompBoxDisplay.Start()
        ''
        BtnStart.Enabled = True : BtnStart.BackColor = Color.Gainsboro
        ' Together with the line above, this undoes what BtnStart_Click and a stop click changed:
        ' the button is enabled again and back to Gainsboro, and Settings can be opened again.
        BtnSettings.Enabled = True
        ''/////////////////////////////////////////////
        ''/// DISPLAY ALL LISTED ERRORS ON textbox ////
        ''/////////////////////////////////////////////
        If lisErrors.Count > 0 Then
            ' The errors are printed once under a heading and the list is then emptied. TxtErrors
            ' keeps the text of earlier runs because only AppendText is used on it.
            TxtErrors.AppendText(Language.LB6_sTextErrors & vbNewLine)
            For i = 0 To lisErrors.Count - 1
                TxtErrors.AppendText(lisErrors.Item(i) & vbNewLine)
            Next
            lisErrors.Clear()
        End If
        ''/////////////////////////////////////////////
        ''/// DISPLAY ANY KILLED and BROKEN PROCESS ///
        ''/////////////////////////////////////////////
        If boo_StopRequested = True Then
            ''
            LblRight.Text = Language.LB8_sTextStoped &
                            Language.LB9_sTextCopied & intFilesCopied.ToString &
                            Language.LB10_sTextSplitter & intFoldersCreated.ToString &
                            Language.LB11_sTextFailed & intFilesFailed.ToString
            ' A stopped run uses the stopped prefix and LB9 wording. The counts show what was done
            ' before the stop.
            Exit Sub
        End If
        ' A finished run uses LB15 wording with the same three totals and separators.
        LblRight.Text = Language.LB15_sTextCopied & intFilesCopied.ToString &
                        Language.LB10_sTextSplitter & intFoldersCreated.ToString &
                        Language.LB11_sTextFailed & intFilesFailed.ToString
    End Sub

#End Region

#Region "++++ Start, Stop and Close ++++"

    ''' <summary>
    ''' When idle, starts a run: BackWorker1 copies the marked pairs, BackWorker2 the first Items
    ''' pairs. During a run, a click stops it after the current pair.
    ''' </summary>
    Private Sub BtnStart_Click(a As Object, e As EventArgs) Handles BtnStart.Click
        ' A click during a run becomes a stop request. The button stays disabled until
        ' CallTheFinal, so it cannot be clicked again meanwhile.
        If BackWorker1.IsBusy OrElse BackWorker2.IsBusy Then
            boo_StopRequested = True
            BtnStart.Enabled = False
            Exit Sub
        End If
        ' Cleared before starting, so a stop left over from the last run does not end this one at
        ' its first check.
        boo_StopRequested = False
        BtnSettings.Enabled = False
        BtnStart.BackColor = Color.Tomato
        ' Marquee style covers the counting pass, while the total is still unknown. The worker
        ' later sets the maximum and switches to continuous.
        SetMarqueeStyle(True)
        ' Label1's text chooses how pairs are picked. With AppText.IgnoreOnText, the pctIgore
        ' colours pick them through BackWorker1; otherwise frmset.Items picks them through
        ' BackWorker2.
        If Label1.Text = AppText.IgnoreOnText Then
            BackWorker1.RunWorkerAsync()
        Else
            BackWorker2.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' During a run the window stays open until the current pair is done; CallTheFinal closes it.
    ''' </summary>
    Private Sub FrmMain_FormClosing(a As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps the form alive while the worker still calls Me.Invoke on it.
        ' boo_StopCopyFolders then makes CallTheFinal close the window once the current pair is
        ' done.
        If BackWorker1.IsBusy OrElse BackWorker2.IsBusy Then
            boo_StopCopyFolders = True
            boo_StopRequested = True
            BtnStart.Enabled = False
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Ends the highlight that CallTheFinal puts on LblBottom when a job finishes.
    ''' </summary>
    Private Sub tmrCompBoxDisplay_Elapsed(a As Object, e As System.Timers.ElapsedEventArgs) Handles tmrCompBoxDisplay.Elapsed
        LblBottom.BackColor = Me.BackColor
    End Sub

#End Region

#Region "++++ Copy Work ++++"

    ''' <summary>
    ''' The counting pass of the current pair: adds its folders (strFromPath and every subfolder)
    ''' and their files to intProgress, and returns the folders.
    ''' </summary>
    Private Function GetProgressAll() As List(Of String)
        ' The root itself counts as a folder. AllDirectories then adds every nested subfolder as a
        ' path that starts with strFromPath, which WorkFunction relies on.
        Dim folders As New List(Of String) From {strFromPath}
        folders.AddRange(IO.Directory.GetDirectories(strFromPath, AppText.Wildcard, IO.SearchOption.AllDirectories))
        For Each folder As String In folders
            ' Each folder is one unit plus one per file directly inside it, matching the
            ' increments in WorkFunction. Example: a root with 3 files and one subfolder with 2
            ' files gives (1+3)+(1+2) = 7.
            intProgress += 1 + IO.Directory.GetFiles(folder).Length
        Next
        Return folders
    End Function

    ''' <summary>
    ''' The copy pass of the current pair: each folder gets its twin under strToPath, and each file
    ''' that the target lacks or that differs in size or time is copied. In mirror mode a target
    ''' file that the source folder lacks is deleted, unless the pair's intBK keeps it as a backup.
    ''' </summary>
    Private Sub WorkFunction(folders As List(Of String))
        For Each folder As String In folders
            ' Cutting off strFromPath's length leaves the relative part. For example, C:\Src\a\b
            ' with strFromPath C:\Src gives \a\b. The separators are trimmed because Path.Combine
            ' would treat \a\b as rooted and drop strToPath. For the root itself the part is
            ' empty, so target is strToPath.
            Dim target As String = IO.Path.Combine(strToPath, folder.Substring(strFromPath.Length).TrimStart(IO.Path.DirectorySeparatorChar, IO.Path.AltDirectorySeparatorChar))
            ' One unit for the folder, as counted in GetProgressAll.
            intProgress += 1
            Try
                ' CreateDirectory also creates any missing parent folders, so the order of the
                ' folder list does not matter.
                If Not IO.Directory.Exists(target) Then
                    IO.Directory.CreateDirectory(target)
                    intFoldersCreated += 1
                    intProgressCountFoldersCreated += 1
                End If
                ' Deletion runs only in mirror mode with intBK 0, and only for files directly in
                ' this target folder; extra subfolders in the target are left alone. It runs
                ' before copying, so nothing just copied is removed.
                If strMode = res.sModeMirror AndAlso intBK = 0 Then
                    For Each extra As String In IO.Directory.GetFiles(target)
                        ' A target file is kept when a file of the same name exists in the source
                        ' folder. Only the name is matched, not the contents.
                        If Not IO.File.Exists(IO.Path.Combine(folder, IO.Path.GetFileName(extra))) Then IO.File.Delete(extra)
                    Next
                End If
            Catch ex As Exception
                ' A failure creating or cleaning the folder is logged with the pair name and
                ' target path, and the loop still goes on to this folder's files. If the target
                ' was not created, each of those files then fails and adds to intFilesFailed.
                intProgressCountFoldersFailed += 1
                lisErrors.Add(strPairName & ": " & target & ": " & ex.Message)
            End Try
            ' Progress is pushed after each folder and each file. ChangeProgress blocks on
            ' Me.Invoke until the UI thread has set the bar.
            ChangeProgress(intProgress)
            ' GetFiles on the source folder is outside both Try blocks. If it throws, the
            ' exception goes to the DoWork Catch and ends the run.
            For Each file As String In IO.Directory.GetFiles(folder)
                Dim source As New IO.FileInfo(file)
                ' A FileInfo for the target is built whether or not the file exists.
                Dim copy As New IO.FileInfo(IO.Path.Combine(target, source.Name))
                intProgress += 1
                Try
                    ' OrElse stops at Not copy.Exists, so Length, which throws for a missing file,
                    ' is never read in that case. Equal size and equal UTC write time count as
                    ' unchanged; contents are not compared.
                    If Not copy.Exists OrElse copy.Length <> source.Length OrElse copy.LastWriteTimeUtc <> source.LastWriteTimeUtc Then
                        ' Overwrite is True so that a changed target file is replaced.
                        source.CopyTo(copy.FullName, True)
                        intFilesCopied += 1
                        intProgressCountFilesCopied += 1
                    End If
                Catch ex As Exception
                    ' A failed file is logged with the pair name and target path, and the loop
                    ' moves on to the next file.
                    intFilesFailed += 1
                    lisErrors.Add(strPairName & ": " & copy.FullName & ": " & ex.Message)
                End Try
                ChangeProgress(intProgress)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The progress bar's setters. The workers call them from their own thread, so each goes
    ''' through Me.Invoke.
    ''' </summary>
    Private Sub ChangeProgress(value As Integer)
        ' The value is capped at Maximum because files added to the source after the counting pass
        ' push intProgress past the total, and a value above Maximum would throw. With fewer files
        ' than counted, the bar ends short of full.
        Me.Invoke(New MethodInvoker(Sub() pgbarFileCopy.Value = Math.Min(value, pgbarFileCopy.Maximum)))
    End Sub

    Private Sub SetProgressMaximum(max As Integer)
        ' Called once per run, after the counting pass, with the summed units.
        Me.Invoke(New MethodInvoker(Sub() pgbarFileCopy.Maximum = max))
    End Sub

    Private Sub SetMarqueeStyle(isOn As Boolean)
        ' Marquee while counting, continuous once the maximum is set.
        Me.Invoke(New MethodInvoker(Sub() pgbarFileCopy.Style = If(isOn, ProgressBarStyle.Marquee, ProgressBarStyle.Continuous)))
    End Sub

#End Region

#Region "++++ Background Worker 2 ++++"

    '=================================================================================================
    '|                                       Background Worker 2                                      |
    '=================================================================================================
    Private Sub BackWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackWorker2.DoWork
        ' This does the same two passes as BackWorker1_DoWork. Here the pairs come from
        ' frmset.Items instead of the pctIgoreN colours, so only the first Items pairs are used, with
        ' no gaps.
        Try

            booStopWork = False

            Dim ListOfFolder1 As New List(Of String)
            Dim ListOfFolder2 As New List(Of String)
            Dim ListOfFolder3 As New List(Of String)
            Dim ListOfFolder4 As New List(Of String)
            Dim ListOfFolder5 As New List(Of String)
            Dim ListOfFolder6 As New List(Of String)
            Dim ListOfFolder7 As New List(Of String)
            Dim ListOfFolder8 As New List(Of String)
            Dim ListOfFolder9 As New List(Of String)

            ' Resets the count and empties the bar before counting, as BackWorker1 does.
            intProgress = 0
            ChangeProgress(0)

            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            '                                        Execute it 1-st time
            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            If boo_StopRequested = True Then Exit Sub

            ' Pair 1 is not gated by frmset.Items, so it is tried even when Items is below 1.
            If My.Computer.FileSystem.DirectoryExists(frmset.Path1) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path2) Then
                booStopWork = True
                strFromPath = frmset.Path1
                strToPath = frmset.Path2
                strPairName = lblName1.Text
                strMode = res.sModeMirror
                ListOfFolder1 = New List(Of String)(GetProgressAll())
            End If
            If boo_StopRequested = True Then Exit Sub

            ' Each deeper If needs a larger Items value, so Items = 3 tries pairs 1 to 3 and
            ' ignores the pctIgore colours. A pair whose folders are missing is skipped, but later
            ' pairs within Items are still tried.
            If frmset.Items >= 2 Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path3) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path4) Then
                    booStopWork = True
                    strFromPath = frmset.Path3
                    strToPath = frmset.Path4
                    strPairName = lblName2.Text
                    strMode = res.sModeMirror
                    ListOfFolder2 = New List(Of String)(GetProgressAll())
                End If
                If boo_StopRequested = True Then Exit Sub

                If frmset.Items >= 3 Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path5) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path6) Then
                        booStopWork = True
                        strFromPath = frmset.Path5
                        strToPath = frmset.Path6
                        strPairName = lblName3.Text
                        strMode = res.sModeMirror
                        ListOfFolder3 = New List(Of String)(GetProgressAll())
                    End If
                    If boo_StopRequested = True Then Exit Sub

                    If frmset.Items >= 4 Then
                        If My.Computer.FileSystem.DirectoryExists(frmset.Path7) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path8) Then
                            booStopWork = True
                            strFromPath = frmset.Path7
                            strToPath = frmset.Path8
                            strPairName = lblName4.Text
                            strMode = res.sModeMirror
                            ListOfFolder4 = New List(Of String)(GetProgressAll())
                        End If
                        If boo_StopRequested = True Then Exit Sub

                        If frmset.Items >= 5 Then
                            If My.Computer.FileSystem.DirectoryExists(frmset.Path9) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path10) Then
                                booStopWork = True
                                strFromPath = frmset.Path9
                                strToPath = frmset.Path10
                                strPairName = lblName5.Text
                                strMode = res.sModeMirror
                                ListOfFolder5 = New List(Of String)(GetProgressAll())
                            End If
                            If boo_StopRequested = True Then Exit Sub

                            If frmset.Items >= 6 Then
                                If My.Computer.FileSystem.DirectoryExists(frmset.Path11) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path12) Then
                                    booStopWork = True
                                    strFromPath = frmset.Path11
                                    strToPath = frmset.Path12
                                    strPairName = lblName6.Text
                                    strMode = res.sModeMirror
                                    ListOfFolder6 = New List(Of String)(GetProgressAll())
                                End If
                                If boo_StopRequested = True Then Exit Sub

                                If frmset.Items >= 7 Then
                                    If My.Computer.FileSystem.DirectoryExists(frmset.Path13) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path14) Then
                                        booStopWork = True
                                        strFromPath = frmset.Path13
                                        strToPath = frmset.Path14
                                        strPairName = lblName7.Text
                                        strMode = res.sModeMirror
                                        ListOfFolder7 = New List(Of String)(GetProgressAll())
                                    End If
                                    If boo_StopRequested = True Then Exit Sub

                                    If frmset.Items >= 8 Then
                                        If My.Computer.FileSystem.DirectoryExists(frmset.Path15) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path16) Then
                                            booStopWork = True
                                            strFromPath = frmset.Path15
                                            strToPath = frmset.Path16
                                            strPairName = lblName8.Text
                                            strMode = res.sModeMirror
                                            ListOfFolder8 = New List(Of String)(GetProgressAll())
                                        End If
                                        If boo_StopRequested = True Then Exit Sub

                                        If frmset.Items >= 9 Then
                                            If My.Computer.FileSystem.DirectoryExists(frmset.Path17) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path18) Then
                                                booStopWork = True
                                                strFromPath = frmset.Path17
                                                strToPath = frmset.Path18
                                                strPairName = lblName9.Text
                                                strMode = res.sModeMirror
                                                ListOfFolder9 = New List(Of String)(GetProgressAll())
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            '' Get Ready
            Call SetProgressMaximum(intProgress)
            ' Same switch as in BackWorker1: the bar leaves marquee style once its maximum holds
            ' the summed units.
            Call SetMarqueeStyle(False)

            '/////////////////////////////////////////////////////////////////////////////////////////////////////
            '                                 Execute it 2-nd time (to Finish)
            '/////////////////////////////////////////////////////////////////////////////////////////////////////

            intProgress = 0
            ' Per-run counters restart for the copy pass; the totals shown by CallTheFinal are not
            ' touched here.
            intProgressCountFoldersCreated = 0
            intProgressCountFoldersFailed = 0
            intProgressCountFilesCopied = 0

            ' BackWorker1 wraps its copy pass in an If; this one returns at once on a stop. Either
            ' way CallTheFinal runs next.
            If boo_StopRequested = True Then Exit Sub

            If My.Computer.FileSystem.DirectoryExists(frmset.Path1) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path2) Then
                booStopWork = True
                strFromPath = frmset.Path1
                strToPath = frmset.Path2
                strPairName = lblName1.Text
                strMode = res.sModeMirror
                intBK = frmset.BK1
                ' Same pair order as the counting pass, with intBK taken from BK1.
                WorkFunction(ListOfFolder1)
            End If
            If boo_StopRequested = True Then Exit Sub

            ' The same Items nesting as the counting pass, so the copy pass covers exactly the
            ' pairs that were counted, provided the folder checks give the same answer both times.
            If frmset.Items >= 2 Then
                If My.Computer.FileSystem.DirectoryExists(frmset.Path3) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path4) Then
                    booStopWork = True
                    strFromPath = frmset.Path3
                    strToPath = frmset.Path4
                    strPairName = lblName2.Text
                    strMode = res.sModeMirror
                    intBK = frmset.BK2
                    WorkFunction(ListOfFolder2)
                End If
                If boo_StopRequested = True Then Exit Sub

                If frmset.Items >= 3 Then
                    If My.Computer.FileSystem.DirectoryExists(frmset.Path5) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path6) Then
                        booStopWork = True
                        strFromPath = frmset.Path5
                        strToPath = frmset.Path6
                        strPairName = lblName3.Text
                        strMode = res.sModeMirror
                        intBK = frmset.BK3
                        WorkFunction(ListOfFolder3)
                    End If
                    If boo_StopRequested = True Then Exit Sub

                    If frmset.Items >= 4 Then
                        If My.Computer.FileSystem.DirectoryExists(frmset.Path7) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path8) Then
                            booStopWork = True
                            strFromPath = frmset.Path7
                            strToPath = frmset.Path8
                            strPairName = lblName4.Text
                            strMode = res.sModeMirror
                            intBK = frmset.BK4
                            WorkFunction(ListOfFolder4)
                        End If
                        If boo_StopRequested = True Then Exit Sub

                        If frmset.Items >= 5 Then
                            If My.Computer.FileSystem.DirectoryExists(frmset.Path9) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path10) Then
                                booStopWork = True
                                strFromPath = frmset.Path9
                                strToPath = frmset.Path10
                                strPairName = lblName5.Text
                                strMode = res.sModeMirror
                                intBK = frmset.BK5
                                WorkFunction(ListOfFolder5)
                            End If
                            If boo_StopRequested = True Then Exit Sub

                            If frmset.Items >= 6 Then
                                If My.Computer.FileSystem.DirectoryExists(frmset.Path11) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path12) Then
                                    booStopWork = True
                                    strFromPath = frmset.Path11
                                    strToPath = frmset.Path12
                                    strPairName = lblName6.Text
                                    strMode = res.sModeMirror
                                    intBK = frmset.BK6
                                    WorkFunction(ListOfFolder6)
                                End If
                                If boo_StopRequested = True Then Exit Sub

                                If frmset.Items >= 7 Then
                                    If My.Computer.FileSystem.DirectoryExists(frmset.Path13) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path14) Then
                                        booStopWork = True
                                        strFromPath = frmset.Path13
                                        strToPath = frmset.Path14
                                        strPairName = lblName7.Text
                                        strMode = res.sModeMirror
                                        intBK = frmset.BK7
                                        WorkFunction(ListOfFolder7)
                                    End If
                                    If boo_StopRequested = True Then Exit Sub

                                    If frmset.Items >= 8 Then
                                        If My.Computer.FileSystem.DirectoryExists(frmset.Path15) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path16) Then
                                            booStopWork = True
                                            strFromPath = frmset.Path15
                                            strToPath = frmset.Path16
                                            strPairName = lblName8.Text
                                            strMode = res.sModeMirror
                                            intBK = frmset.BK8
                                            WorkFunction(ListOfFolder8)
                                        End If
                                        If boo_StopRequested = True Then Exit Sub

                                        If frmset.Items >= 9 Then
                                            If My.Computer.FileSystem.DirectoryExists(frmset.Path17) AndAlso My.Computer.FileSystem.DirectoryExists(frmset.Path18) Then
                                                booStopWork = True
                                                strFromPath = frmset.Path17
                                                strToPath = frmset.Path18
                                                strPairName = lblName9.Text
                                                strMode = res.sModeMirror
                                                intBK = frmset.BK9
                                                WorkFunction(ListOfFolder9)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' Handled as in BackWorker1: logged with res.sExceptions, the remaining pairs are
            ' skipped, and CallTheFinal prints the message.
            lisErrors.Add(res.sExceptions & ex.Message)
        End Try

    End Sub

    Private Sub BackWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackWorker2.RunWorkerCompleted
        ' Both workers end in CallTheFinal, so results appear the same way whichever worker ran.
        CallTheFinal()
    End Sub

#End Region

End Class
