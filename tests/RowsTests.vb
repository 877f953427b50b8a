''' <summary>
''' Checks the main window's rows of folder pairs against My.Settings: how many rows show, where
''' Panel1 sits, and how paths, masks and options are shown, cleared and saved, and how marks
''' toggle. Each test opens the form through OpenForm with fresh settings, sometimes preset, then
''' drives it through PerformClick, Click or control properties. Saved.Reload rereads the stored
''' settings, so a check sees what was written rather than what the form holds in memory.
''' </summary>
Public Class RowsTests

    <Fact>
    Public Sub Start_OpensTheWindowWithNineRowsPanelAndMenuImages()
        Using form As FrmMain = OpenForm()
            ' Under reset default settings, all nine rows are shown.
            For k As Integer = 1 To 9
                Assert.True(form.Controls("lblName" & k).Visible)
            Next
            Assert.True(form.Panel1.Visible)
            ' Panel1 lies below the last path box and reaches the window's bottom edge.
            Assert.True(form.Panel1.Top >= form.TextBoxPath18.Bottom)
            Assert.Equal(form.Panel1.Bottom, form.ClientSize.Height)
            Assert.Equal(New Size(16, 16), form.tsmAbout.Image.Size)
            Assert.NotNull(form.tsmWebsite.Image)
            Assert.NotNull(form.tsmHelpFile.Image)
            Assert.Equal("Help", form.tsmHelp.Text)
        End Using
        ' A count typed in the Settings grid beyond the spinner's range.
        Using form As FrmMain = OpenForm(Sub(s)
                                              ' Items = 10 is out of the spinner's range and is
                                              ' shown as 9; Panel1 then starts one TxtHeight below
                                              ' the top of TextBoxPath18.
                                              s.Items = 10
                                              s.Path1 = "/tmp/p"
                                          End Sub)
            Assert.Equal(9D, form.NumericUpDown1.Value)
            Assert.Equal("/tmp/p", form.TextBoxPath1.Text)
            Assert.Equal(form.TextBoxPath18.Top + Saved.TxtHeight, form.Panel1.Top)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_TypedInTheGridAreSavedAndShown()
        Dim folder As String = "/tmp/typed"
        Using form As FrmMain = OpenForm()
            Dim typed As Boolean
            ' The Settings window blocks PerformClick until it is closed. A timer polling every 50
            ' ms finds that window, sets Path1, BK1 and Items through its grid's property
            ' descriptors as typing would, and closes it.
            Dim timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        ' Skips the main window and any form with no controls; the first control
                        ' of the other form is taken to be the grid.
                        If open Is form OrElse open.Controls.Count = 0 Then Continue For
                        timer.Stop()
                        Dim grid As PropertyGrid = DirectCast(open.Controls(0), PropertyGrid)
                        Dim properties As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(grid.SelectedObject)
                        properties("Path1").SetValue(grid.SelectedObject, folder)
                        properties("BK1").SetValue(grid.SelectedObject, 1)
                        properties("Items").SetValue(grid.SelectedObject, 3)
                        typed = True
                        open.Close()
                        Exit For
                    Next
                End Sub
            timer.Start()
            form.BtnSettings.PerformClick()
            Assert.True(typed)
            ' Reload shows that the values reached the stored settings. The form shows them too,
            ' and Items = 3 hides row 4.
            Saved.Reload()
            Assert.Equal(folder, Saved.Path1)
            Assert.Equal(1, Saved.BK1)
            Assert.Equal(3, Saved.Items)
            Assert.Equal(folder, form.TextBoxPath1.Text)
            Assert.Equal(3D, form.NumericUpDown1.Value)
            Assert.False(form.lblName4.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Refresh_ShowsPathsSavedOutsideTheWindow()
        Using form As FrmMain = OpenForm()
            ' A separate settings object saves Path3 without the form taking part. Refresh makes
            ' the form show it, with the filled box white and the empty one WhiteSmoke.
            Dim otherWindow As New Global.CopyFolders.My.MySettings()
            otherWindow.Path3 = "/tmp/a"
            otherWindow.Save()
            form.ButtonRefresh.PerformClick()
            Assert.Equal("/tmp/a", form.TextBoxPath3.Text)
            Assert.Equal(Color.White, form.TextBoxPath3.BackColor)
            Assert.Equal(Color.WhiteSmoke, form.TextBoxPath4.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub LongPaths_ShowTheirEndAndTheWholePathAsTooltip()
        ' Forty "folder" segments make the path too long for the box. The box shows an ellipsis
        ' and the path's end while the tooltip keeps the whole path, and a short path is shown
        ' unchanged.
        Dim longPath As String = "/" & String.Join("/", Enumerable.Repeat("folder", 40)) & "/last"
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Path1 = longPath
                                              s.Path2 = "/short"
                                          End Sub)
            Dim shown As String = form.TextBoxPath1.Text
            Assert.StartsWith(AppText.Ellipsis, shown)
            Assert.EndsWith("/folder/last", shown)
            Assert.True(shown.Length < longPath.Length)
            Assert.Equal(longPath, form.ToolTipApp.GetToolTip(form.TextBoxPath1))
            Assert.Equal("/short", form.TextBoxPath2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesPathsAndResetsMasksOrOptions()
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Path12 = "/a"
                                              s.Path13 = "/b"
                                              s.M13 = "*.txt"
                                          End Sub)
            form.TextBoxMask7.Text = "*.txt"
            form.TextBoxOption12.Text = "other"
            ' Button2 empties Path13, resets mask 7 and M13 to "*.*", and leaves Path12. Button1
            ' then empties Path12 and resets option 12 to the default text, and both changes are
            ' saved at once.
            form.Button2.PerformClick()
            Assert.Equal("", form.TextBoxPath13.Text)
            Assert.Equal(Color.WhiteSmoke, form.TextBoxPath13.BackColor)
            Assert.Equal("*.*", form.TextBoxMask7.Text)
            Saved.Reload()
            Assert.Equal("", Saved.Path13)
            Assert.Equal("*.*", Saved.M13)
            Assert.Equal("/a", Saved.Path12)
            form.Button1.PerformClick()
            Assert.Equal("", form.TextBoxPath12.Text)
            Assert.Equal(AppText.DefaultOption, form.TextBoxOption12.Text)
            Saved.Reload()
            Assert.Equal("", Saved.Path12)
        End Using
    End Sub

    <Fact>
    Public Sub Count_StoresTheNewValueShowsThatManyRowsAndMovesPanel1()
        Using form As FrmMain = OpenForm(Sub(s)
                                              s.Items = 5
                                              s.TxtHeight = 30
                                          End Sub)
            ' Load set the spinner while ignoreCountChange was on: nothing was stored.
            Assert.Equal(5D, form.NumericUpDown1.Value)
            Assert.Equal(30, Saved.TxtHeight)
            ' Setting 4 stores Items 4 and TxtHeight 26 and shows rows up to TextBoxPath8. Panel1
            ' moves up to where TextBoxPath9 starts and still reaches the bottom.
            form.NumericUpDown1.Value = 4
            Assert.Equal(4, Saved.Items)
            Assert.Equal(26, Saved.TxtHeight)
            Assert.True(form.TextBoxPath8.Visible)
            Assert.False(form.TextBoxPath9.Visible)
            Assert.False(form.pctIgore9.Visible)
            Assert.Equal(form.TextBoxPath9.Top, form.Panel1.Top)
            Assert.Equal(form.Panel1.Bottom, form.ClientSize.Height)
        End Using
    End Sub

    <Fact>
    Public Sub Marks_ToggleAndLabel1TellsWhetherAnyPairIsMarked()
        Using form As FrmMain = OpenForm()
            ' A marked pair's picture turns Tomato. Label1 keeps the on text until the last mark
            ' is removed, which here is pair 5, after pair 2.
            Click(form.pctIgore2)
            Click(form.pctIgore5)
            Assert.Equal(Color.Tomato, form.pctIgore2.BackColor)
            Assert.Equal(AppText.IgnoreOnText, form.Label1.Text)
            Click(form.pctIgore2)
            Assert.Equal(form.BackColor, form.pctIgore2.BackColor)
            Assert.Equal(AppText.IgnoreOnText, form.Label1.Text)
            Click(form.pctIgore5)
            Assert.Equal(AppText.IgnoreOffText, form.Label1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Entering a mask box selects all its text, 5 characters for "*.doc". Leaving the box turns an
    ''' empty mask into "*.*" and each empty part beside a comma into "*", so ",a" becomes "*,a".
    ''' </summary>
    <Theory>
    <InlineData("", "*.*")>
    <InlineData(",a", "*,a")>
    <InlineData("a,", "a,*")>
    <InlineData(",", "*,*")>
    Public Sub Masks_SelectAllOnEntryAndAreCompletedOnLeaving(typed As String, expected As String)
        Using form As FrmMain = OpenForm()
            ' Activate, and Pump after each Focus, let the focus changes raise their events before
            ' the checks.
            form.Activate()
            form.TextBoxMask3.Text = "*.doc"
            form.TextBoxMask3.Focus()
            Pump()
            Assert.Equal(5, form.TextBoxMask3.SelectionLength)
            form.TextBoxMask3.Text = typed
            form.TextBoxMask4.Focus()
            Pump()
            Assert.Equal(expected, form.TextBoxMask3.Text)
        End Using
    End Sub
End Class
