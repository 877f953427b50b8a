' Keeps the main window's rows of path boxes in step with the saved user settings. Load, which the
' Settings dialog also calls, brings the row count into the spinner's range, sets the spinner
' while its handler is silenced, lays out the rows and fills the eighteen path boxes from Path1 to
' Path18. The spinner handler later saves the count and the row and panel heights, then lays the
' rows out again. Each path box's TextChanged handler cuts a too-wide path down to an ellipsis
' plus its tail, measured in TextBoxFake, and shows the full saved path as a tooltip. Clear
' buttons, ignore-label toggles and mask box handlers each edit a single row; the clear buttons
' save at once.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While True, NumericUpDown1_ValueChanged returns at once. The value can then be set from code
    ''' without saving settings or rearranging rows. It starts True, so the designer's setting of the
    ''' value stores nothing; Load turns it off.
    ''' </summary>
    Private ignoreCountChange As Boolean = True

#Region "Main Method - FrmMain"

#Region "Menu Buttons"

#End Region

#Region "Load and Settings"
    ''' <summary>
    ''' Runs at startup and again from BtnSettings_Click, so every step must hold when settings have
    ''' already changed. It brings the count into range, shows it in the spinner, lays out the rows
    ''' for it, and then fills the path boxes.
    ''' </summary>
    Private Sub FrmMain_Load(a As Object, e As EventArgs) Handles MyBase.Load
        ' A count typed in the Settings grid outside the spinner's range is brought into it, so
        ' setting the spinner's value does not throw and stop Load before the rows and paths show.
        My.Settings.Items = CInt(Math.Max(Me.NumericUpDown1.Minimum, Math.Min(Me.NumericUpDown1.Maximum, My.Settings.Items)))
        ' When BtnSettings_Click calls Load, the flag is already False. Setting it here stops the
        ' spinner's handler from saving heights and rearranging rows while the value is set from
        ' code.
        ignoreCountChange = True
        Me.NumericUpDown1.Value = My.Settings.Items
        ignoreCountChange = False
        ' Layout comes before the texts. ArrangePathRows reads Items, TxtHeight and PanelHeight;
        ' Load stores none of the heights, so they are the ones saved by the last spinner change.
        ArrangePathRows()
        ' Filling the boxes raises each box's TextChanged handler, which shortens long paths and
        ' sets their tooltips.
        RefreshPaths()
    End Sub

    ''' <summary>
    ''' Opens the saved settings in a PropertyGrid, where the paths, the BK values and the count are
    ''' typed; then saves them and shows them as at Load.
    ''' </summary>
    Private Sub BtnSettings_Click(a As Object, e As EventArgs) Handles BtnSettings.Click
        ' The dialog is a plain Form built here; Using disposes it, along with the grid it holds,
        ' once ShowDialog returns.
        Using dialog As New Form With {.Text = Me.BtnSettings.Text, .Size = New Size(480, 600)}
            ' The PropertyGrid writes edits straight into frmset's properties, so there is no
            ' cancel step: whatever was changed stays changed, however the window is closed.
            dialog.Controls.Add(New PropertyGrid With {.Dock = DockStyle.Fill, .SelectedObject = frmset})
            dialog.ShowDialog(Me)
        End Using
        ' Save runs however the dialog was closed, including by the window's close box.
        frmset.Save()
        ' Calling Load again applies the new count and paths. It brings the count into the
        ' spinner's range first, because the grid checks no range on what is typed.
        FrmMain_Load(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Each TextBoxPathN shows My.Settings.PathN; its TextChanged handler then shortens it. An empty
    ''' box is WhiteSmoke, as the clear buttons leave it.
    ''' </summary>
    Private Sub RefreshPaths()
        ' The form's own Controls collection is searched by Name, so each TextBoxPathN must sit
        ' directly on the form. n covers the eighteen settings Path1 to Path18.
        For n As Integer = 1 To 18
            Dim box As Control = Me.Controls("TextBoxPath" & n)
            ' Setting Text raises that box's TextChanged handler before the next line runs, so a
            ' long path is already shortened when its colour is chosen.
            box.Text = CStr(My.Settings("Path" & n))
            box.BackColor = If(box.Text = String.Empty, Color.WhiteSmoke, Color.White)
        Next
    End Sub

    ''' <summary>
    ''' Shows rows 1 to My.Settings.Items and hides the others (a row's controls share one Top), moves
    ''' Panel1 under the last shown row and sizes the window to it.
    ''' </summary>
    Private Sub ArrangePathRows()
        ' Rows are counted down from TextBoxPath1's Top, the first row. Controls above it are
        ' never hidden or shown here.
        Dim firstTop As Integer = Me.TextBoxPath1.Top
        For Each ctrl As Control In Me.Controls
            ' Panel1 is skipped because it sits below the rows and is moved, not hidden, by the
            ' lines after the loop.
            If ctrl IsNot Me.Panel1 AndAlso ctrl.Top >= firstTop Then
                ' Integer division maps a control's Top to a row index counted from zero. Example:
                ' firstTop 100, TxtHeight 25, Items 3. Top 150 gives 50 \ 25 = 2, which is below
                ' 3, so the control is visible; Top 175 gives 3, so it is hidden. A TxtHeight of 0
                ' makes the \ operator throw DivideByZeroException.
                ctrl.Visible = (ctrl.Top - firstTop) \ My.Settings.TxtHeight < My.Settings.Items
            End If
        Next
        ' With the example numbers, the panel's Top becomes 100 + 3 * 25 = 175, just under the
        ' third row.
        Me.Panel1.Top = firstTop + My.Settings.Items * My.Settings.TxtHeight
        ' Only the height changes. The client height is the panel's Top plus the saved
        ' PanelHeight, so the panel's bottom meets the window's lower edge; the width is kept.
        Me.ClientSize = New Size(Me.ClientSize.Width, Me.Panel1.Top + My.Settings.PanelHeight)
    End Sub
#End Region

#Region "Paths Textboxes"
    ''' <summary>
    ''' Buttons 1 to 7 clear rows 12 to 18 in order. Each one empties the path box and its setting,
    ''' greys the box as RefreshPaths does for empty paths, resets the row's other box and saves at
    ''' once. This one resets row 12's option box to the default option.
    ''' </summary>
    Private Sub Button1_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Emptying the text raises the box's TextChanged handler. Its width test then fails, so
        ' nothing is shortened.
        Me.TextBoxPath12.Text = String.Empty
        Me.TextBoxPath12.BackColor = Color.WhiteSmoke
        My.Settings.Path12 = String.Empty
        Me.TextBoxOption12.Text = AppText.DefaultOption
        ' For this row only the path is written to settings; the option box's new text is not
        ' stored here.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Rows 13, 15 and 17 have a mask box instead of an option box, and both the box's text and the
    ''' matching M setting get the default mask. Row 13 pairs with TextBoxMask7 and M13.
    ''' </summary>
    Private Sub Button2_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.TextBoxPath13.Text = String.Empty
        Me.TextBoxPath13.BackColor = Color.WhiteSmoke
        My.Settings.Path13 = String.Empty
        Me.TextBoxMask7.Text = AppText.DefaultMask
        My.Settings.M13 = AppText.DefaultMask
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Row 14 follows the same steps as Button1, with TextBoxOption14.
    ''' </summary>
    Private Sub Button3_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button3.Click
        Me.TextBoxPath14.Text = String.Empty
        Me.TextBoxPath14.BackColor = Color.WhiteSmoke
        My.Settings.Path14 = String.Empty
        Me.TextBoxOption14.Text = AppText.DefaultOption
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Row 15 pairs with TextBoxMask8 and M15.
    ''' </summary>
    Private Sub Button4_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button4.Click
        Me.TextBoxPath15.Text = String.Empty
        Me.TextBoxPath15.BackColor = Color.WhiteSmoke
        My.Settings.Path15 = String.Empty
        Me.TextBoxMask8.Text = AppText.DefaultMask
        My.Settings.M15 = AppText.DefaultMask
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Row 16 follows the same steps as Button1, with TextBoxOption16.
    ''' </summary>
    Private Sub Button5_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button5.Click
        Me.TextBoxPath16.Text = String.Empty
        Me.TextBoxPath16.BackColor = Color.WhiteSmoke
        My.Settings.Path16 = String.Empty
        Me.TextBoxOption16.Text = AppText.DefaultOption
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Row 17 pairs with TextBoxMask9 and M17.
    ''' </summary>
    Private Sub Button6_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button6.Click
        Me.TextBoxPath17.Text = String.Empty
        Me.TextBoxPath17.BackColor = Color.WhiteSmoke
        My.Settings.Path17 = String.Empty
        Me.TextBoxMask9.Text = AppText.DefaultMask
        My.Settings.M17 = AppText.DefaultMask
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Row 18, the last row, resets TextBoxOption18.
    ''' </summary>
    Private Sub Button7_Click(ByVal a As Object, ByVal e As EventArgs) Handles Button7.Click
        Me.TextBoxPath18.Text = String.Empty
        Me.TextBoxPath18.BackColor = Color.WhiteSmoke
        My.Settings.Path18 = String.Empty
        Me.TextBoxOption18.Text = AppText.DefaultOption
        My.Settings.Save()
    End Sub
#End Region

#Region "Numeric Up & Down"
    ''' <summary>
    ''' Raised both by the user's spinner changes and by code that sets Value. The flag screens out
    ''' the code-set changes made during Load.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal a As Object, ByVal e As EventArgs) Handles NumericUpDown1.ValueChanged
        If ignoreCountChange Then Exit Sub
        ' Stores the control's Value as the number of visible rows.
        My.Settings.Items = CInt(Me.NumericUpDown1.Value)
        ' The current heights of Panel1 and TextBoxRow are stored before layout. ArrangePathRows,
        ' and every later Load, size the rows and the window from these saved values rather than
        ' from the controls themselves.
        My.Settings.PanelHeight = Me.Panel1.Height
        My.Settings.TxtHeight = Me.TextBoxRow.Height
        ' All three values are saved before the layout runs, so the next start shows the same row
        ' count and spacing.
        My.Settings.Save()
        ArrangePathRows()
        ' After each change, focus moves to TextBoxStart.
        Me.TextBoxStart.Select()
    End Sub
#End Region

#Region "Ignore Path Labels"
    ''' <summary>
    ''' Each pctIgore label toggles between the form's BackColor and Tomato. A colour that is
    ''' neither becomes the form's BackColor on the first click. Tomato is the marker that
    ''' UpdateIgnoreLabel looks for.
    ''' </summary>
    Private Sub pctIgore1_Click(a As Object, e As EventArgs) Handles pctIgore1.Click
        If Me.pctIgore1.BackColor = Me.BackColor Then
            Me.pctIgore1.BackColor = Color.Tomato
        Else
            Me.pctIgore1.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    ''' <summary>
    ''' The same toggle for pctIgore2; handlers 3 to 9 below differ only in the label named.
    ''' </summary>
    Private Sub pctIgore2_Click(a As Object, e As EventArgs) Handles pctIgore2.Click
        If Me.pctIgore2.BackColor = Me.BackColor Then
            Me.pctIgore2.BackColor = Color.Tomato
        Else
            Me.pctIgore2.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore3_Click(a As Object, e As EventArgs) Handles pctIgore3.Click
        If Me.pctIgore3.BackColor = Me.BackColor Then
            Me.pctIgore3.BackColor = Color.Tomato
        Else
            Me.pctIgore3.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore4_Click(a As Object, e As EventArgs) Handles pctIgore4.Click
        If Me.pctIgore4.BackColor = Me.BackColor Then
            Me.pctIgore4.BackColor = Color.Tomato
        Else
            Me.pctIgore4.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore5_Click(a As Object, e As EventArgs) Handles pctIgore5.Click
        If Me.pctIgore5.BackColor = Me.BackColor Then
            Me.pctIgore5.BackColor = Color.Tomato
        Else
            Me.pctIgore5.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore6_Click(a As Object, e As EventArgs) Handles pctIgore6.Click
        If Me.pctIgore6.BackColor = Me.BackColor Then
            Me.pctIgore6.BackColor = Color.Tomato
        Else
            Me.pctIgore6.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore7_Click(a As Object, e As EventArgs) Handles pctIgore7.Click
        If Me.pctIgore7.BackColor = Me.BackColor Then
            Me.pctIgore7.BackColor = Color.Tomato
        Else
            Me.pctIgore7.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore8_Click(a As Object, e As EventArgs) Handles pctIgore8.Click
        If Me.pctIgore8.BackColor = Me.BackColor Then
            Me.pctIgore8.BackColor = Color.Tomato
        Else
            Me.pctIgore8.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    Private Sub pctIgore9_Click(a As Object, e As EventArgs) Handles pctIgore9.Click
        If Me.pctIgore9.BackColor = Me.BackColor Then
            Me.pctIgore9.BackColor = Color.Tomato
        Else
            Me.pctIgore9.BackColor = Me.BackColor
        End If
        UpdateIgnoreLabel()
    End Sub

    ''' <summary>
    ''' Sets Label1 from the markers: the on text if any pctIgore label is Tomato, otherwise the off
    ''' text. Only Labels placed directly on the form with that name prefix are checked, so a marker
    ''' inside a container, or of another control type, is not counted.
    ''' </summary>
    Private Sub UpdateIgnoreLabel()
        Dim isAnyMarked As Boolean = False
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label AndAlso ctrl.Name.StartsWith("pctIgore", StringComparison.Ordinal) Then
                If ctrl.BackColor = Color.Tomato Then
                    isAnyMarked = True
                    ' One marked label settles the answer, so the scan stops there.
                    Exit For
                End If
            End If
        Next
        If isAnyMarked Then
            Me.Label1.Text = AppText.IgnoreOnText
        Else
            Me.Label1.Text = AppText.IgnoreOffText
        End If
    End Sub
#End Region

#Region "SelectedAllText - Text Boxes"
    ''' <summary>
    ''' Selecting all on Enter lets a new mask be typed over the old one. The matching Leave handler
    ''' further down then tidies whatever was typed.
    ''' </summary>
    Private Sub TextBoxMask1_Focus(a As Object, e As EventArgs) Handles TextBoxMask1.Enter
        Me.TextBoxMask1.SelectAll()
    End Sub

    Private Sub TextBoxMask2_Focus(a As Object, e As EventArgs) Handles TextBoxMask2.Enter
        Me.TextBoxMask2.SelectAll()
    End Sub

    Private Sub TextBoxMask3_Focus(a As Object, e As EventArgs) Handles TextBoxMask3.Enter
        Me.TextBoxMask3.SelectAll()
    End Sub

    Private Sub TextBoxMask4_Focus(a As Object, e As EventArgs) Handles TextBoxMask4.Enter
        Me.TextBoxMask4.SelectAll()
    End Sub

    Private Sub TextBoxMask5_Focus(a As Object, e As EventArgs) Handles TextBoxMask5.Enter
        Me.TextBoxMask5.SelectAll()
    End Sub

    Private Sub TextBoxMask6_Focus(a As Object, e As EventArgs) Handles TextBoxMask6.Enter
        Me.TextBoxMask6.SelectAll()
    End Sub

    Private Sub TextBoxMask7_Focus(a As Object, e As EventArgs) Handles TextBoxMask7.Enter
        Me.TextBoxMask7.SelectAll()
    End Sub

    Private Sub TextBoxMask8_Focus(a As Object, e As EventArgs) Handles TextBoxMask8.Enter
        Me.TextBoxMask8.SelectAll()
    End Sub

    Private Sub TextBoxMask9_Focus(a As Object, e As EventArgs) Handles TextBoxMask9.Enter
        Me.TextBoxMask9.SelectAll()
    End Sub
#End Region


#End Region


#Region "Minor Methods - FrmMain"
#Region "Insert Commas Textbox"
    ''' <summary>
    ''' Tidies a mask when focus leaves the box. An empty box gets the default mask, and a leading
    ''' or trailing comma gets a wildcard added on that side. Example: ",a," becomes Wildcard &amp;
    ''' ",a," &amp; Wildcard, and a lone "," gets a wildcard on both sides.
    ''' </summary>
    Private Sub TextBoxMask1_Leave(a As Object, e As EventArgs) Handles TextBoxMask1.Leave
        If (Me.TextBoxMask1.Text = String.Empty) Then
            Me.TextBoxMask1.Text = AppText.DefaultMask
        End If
        ' The comma tests run after the empty test and on the current text, so a default mask just
        ' put in is checked by them too.
        If (Me.TextBoxMask1.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask1.Text = AppText.Wildcard & Me.TextBoxMask1.Text
        End If
        If (Me.TextBoxMask1.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask1.Text = Me.TextBoxMask1.Text & AppText.Wildcard
        End If
    End Sub

    ''' <summary>
    ''' The same tidy-up for TextBoxMask2; the handlers for boxes 3 to 9 below differ only in the
    ''' box named.
    ''' </summary>
    Private Sub TextBoxMask2_Leave(a As Object, e As EventArgs) Handles TextBoxMask2.Leave
        If (Me.TextBoxMask2.Text = String.Empty) Then
            Me.TextBoxMask2.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask2.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask2.Text = AppText.Wildcard & Me.TextBoxMask2.Text
        End If
        If (Me.TextBoxMask2.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask2.Text = Me.TextBoxMask2.Text & AppText.Wildcard
        End If
    End Sub

    Private Sub TextBoxMask3_Leave(a As Object, e As EventArgs) Handles TextBoxMask3.Leave
        If (Me.TextBoxMask3.Text = String.Empty) Then
            Me.TextBoxMask3.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask3.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask3.Text = AppText.Wildcard & Me.TextBoxMask3.Text
        End If
        If (Me.TextBoxMask3.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask3.Text = Me.TextBoxMask3.Text & AppText.Wildcard
        End If
    End Sub

    Private Sub TextBoxMask4_Leave(a As Object, e As EventArgs) Handles TextBoxMask4.Leave
        If (Me.TextBoxMask4.Text = String.Empty) Then
            Me.TextBoxMask4.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask4.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask4.Text = AppText.Wildcard & Me.TextBoxMask4.Text
        End If
        If (Me.TextBoxMask4.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask4.Text = Me.TextBoxMask4.Text & AppText.Wildcard
        End If
    End Sub

    Private Sub TextBoxMask5_Leave(a As Object, e As EventArgs) Handles TextBoxMask5.Leave
        If (Me.TextBoxMask5.Text = String.Empty) Then
            Me.TextBoxMask5.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask5.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask5.Text = AppText.Wildcard & Me.TextBoxMask5.Text
        End If
        If (Me.TextBoxMask5.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask5.Text = Me.TextBoxMask5.Text & AppText.Wildcard
        End If
    End Sub

    Private Sub TextBoxMask6_Leave(a As Object, e As EventArgs) Handles TextBoxMask6.Leave
        If (Me.TextBoxMask6.Text = String.Empty) Then
            Me.TextBoxMask6.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask6.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask6.Text = AppText.Wildcard & Me.TextBoxMask6.Text
        End If
        If (Me.TextBoxMask6.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask6.Text = Me.TextBoxMask6.Text & AppText.Wildcard
        End If
    End Sub

    ''' <summary>
    ''' Button2 also resets TextBoxMask7 to the default mask. It sets Text directly, and that does
    ''' not raise this Leave handler.
    ''' </summary>
    Private Sub TextBoxMask7_Leave(a As Object, e As EventArgs) Handles TextBoxMask7.Leave
        If (Me.TextBoxMask7.Text = String.Empty) Then
            Me.TextBoxMask7.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask7.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask7.Text = AppText.Wildcard & Me.TextBoxMask7.Text
        End If
        If (Me.TextBoxMask7.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask7.Text = Me.TextBoxMask7.Text & AppText.Wildcard
        End If
    End Sub

    Private Sub TextBoxMask8_Leave(a As Object, e As EventArgs) Handles TextBoxMask8.Leave
        If (Me.TextBoxMask8.Text = String.Empty) Then
            Me.TextBoxMask8.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask8.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask8.Text = AppText.Wildcard & Me.TextBoxMask8.Text
        End If
        If (Me.TextBoxMask8.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask8.Text = Me.TextBoxMask8.Text & AppText.Wildcard
        End If
    End Sub

    ''' <summary>
    ''' The same tidy-up for TextBoxMask9, which Button6 resets for row 17.
    ''' </summary>
    Private Sub TextBoxMask9_Leave(a As Object, e As EventArgs) Handles TextBoxMask9.Leave
        If (Me.TextBoxMask9.Text = String.Empty) Then
            Me.TextBoxMask9.Text = AppText.DefaultMask
        End If
        If (Me.TextBoxMask9.Text.StartsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask9.Text = AppText.Wildcard & Me.TextBoxMask9.Text
        End If
        If (Me.TextBoxMask9.Text.EndsWith(",", StringComparison.Ordinal)) Then
            Me.TextBoxMask9.Text = Me.TextBoxMask9.Text & AppText.Wildcard
        End If
    End Sub
#End Region

#Region "ToolTipMethod"
    ''' <summary>
    ''' Runs on every text change of TextBoxPath1, including changes made by RefreshPaths, by the
    ''' clear buttons' rows and by this handler itself.
    ''' </summary>
    Private Sub TextBoxPath1_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath1.TextChanged
        ' Text is cut only when its measured pixel width reaches the box's width less one. Shorter
        ' text, an empty box included, is left alone and gets no tooltip here.
        If (TextRenderer.MeasureText(Me.TextBoxPath1.Text, Me.TextBoxPath1.Font).Width >= Me.TextBoxPath1.Width - 1) Then
            ' keepLength drops by one before its first use, so the first trial keeps Length - 4
            ' characters. For a 40-character path, the first trial is the ellipsis plus the last
            ' 36 characters.
            Dim keepLength As Integer = Me.TextBoxPath1.Text.Length - AppText.Ellipsis.Length
            ' Trials are built and measured in TextBoxFake, so the fit is judged by that box's
            ' font and width, not by those of the path box.
            Me.TextBoxFake.Text = Me.TextBoxPath1.Text
            ' Each pass takes the rightmost keepLength characters of the previous trial. Because
            ' keepLength shrinks by one each time, this drops the old ellipsis and one more
            ' character, so every trial is the ellipsis plus the last keepLength characters of the
            ' path.
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            ' Setting the shortened text raises this handler again, and it measures the new text
            ' against TextBoxPath1 once more.
            Me.TextBoxPath1.Text = Me.TextBoxFake.Text
            ' The tooltip shows the full saved path from My.Settings.Path1, because the box now
            ' holds only the path's tail.
            ToolTipApp.SetToolTip(Me.TextBoxPath1, My.Settings.Path1)
        End If
    End Sub

    ''' <summary>
    ''' The same shortening for row 2, with its tooltip from My.Settings.Path2. Each of the eighteen
    ''' handlers differs only in the box and setting it names.
    ''' </summary>
    Private Sub TextBoxPath2_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath2.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath2.Text, Me.TextBoxPath2.Font).Width >= Me.TextBoxPath2.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath2.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath2.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath2.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath2, My.Settings.Path2)
        End If
    End Sub

    Private Sub TextBoxPath3_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath3.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath3.Text, Me.TextBoxPath3.Font).Width >= Me.TextBoxPath3.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath3.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath3.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath3.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath3, My.Settings.Path3)
        End If
    End Sub

    Private Sub TextBoxPath4_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath4.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath4.Text, Me.TextBoxPath4.Font).Width >= Me.TextBoxPath4.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath4.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath4.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath4.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath4, My.Settings.Path4)
        End If
    End Sub

    Private Sub TextBoxPath5_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath5.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath5.Text, Me.TextBoxPath5.Font).Width >= Me.TextBoxPath5.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath5.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath5.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath5.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath5, My.Settings.Path5)
        End If
    End Sub

    Private Sub TextBoxPath6_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath6.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath6.Text, Me.TextBoxPath6.Font).Width >= Me.TextBoxPath6.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath6.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath6.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath6.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath6, My.Settings.Path6)
        End If
    End Sub

    Private Sub TextBoxPath7_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath7.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath7.Text, Me.TextBoxPath7.Font).Width >= Me.TextBoxPath7.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath7.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath7.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath7.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath7, My.Settings.Path7)
        End If
    End Sub

    Private Sub TextBoxPath8_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath8.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath8.Text, Me.TextBoxPath8.Font).Width >= Me.TextBoxPath8.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath8.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath8.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath8.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath8, My.Settings.Path8)
        End If
    End Sub

    Private Sub TextBoxPath9_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath9.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath9.Text, Me.TextBoxPath9.Font).Width >= Me.TextBoxPath9.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath9.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath9.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath9.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath9, My.Settings.Path9)
        End If
    End Sub

    Private Sub TextBoxPath10_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath10.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath10.Text, Me.TextBoxPath10.Font).Width >= Me.TextBoxPath10.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath10.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath10.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath10.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath10, My.Settings.Path10)
        End If
    End Sub

    Private Sub TextBoxPath11_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath11.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath11.Text, Me.TextBoxPath11.Font).Width >= Me.TextBoxPath11.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath11.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath11.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath11.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath11, My.Settings.Path11)
        End If
    End Sub

    ''' <summary>
    ''' Row 12 is the first row the clear buttons can empty; an emptied box fails the width test and
    ''' is left as it is.
    ''' </summary>
    Private Sub TextBoxPath12_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath12.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath12.Text, Me.TextBoxPath12.Font).Width >= Me.TextBoxPath12.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath12.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath12.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath12.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath12, My.Settings.Path12)
        End If
    End Sub

    Private Sub TextBoxPath13_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath13.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath13.Text, Me.TextBoxPath13.Font).Width >= Me.TextBoxPath13.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath13.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath13.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath13.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath13, My.Settings.Path13)
        End If
    End Sub

    Private Sub TextBoxPath14_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath14.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath14.Text, Me.TextBoxPath14.Font).Width >= Me.TextBoxPath14.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath14.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath14.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath14.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath14, My.Settings.Path14)
        End If
    End Sub

    Private Sub TextBoxPath15_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath15.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath15.Text, Me.TextBoxPath15.Font).Width >= Me.TextBoxPath15.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath15.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath15.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath15.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath15, My.Settings.Path15)
        End If
    End Sub

    Private Sub TextBoxPath16_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath16.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath16.Text, Me.TextBoxPath16.Font).Width >= Me.TextBoxPath16.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath16.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath16.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath16.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath16, My.Settings.Path16)
        End If
    End Sub

    Private Sub TextBoxPath17_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath17.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath17.Text, Me.TextBoxPath17.Font).Width >= Me.TextBoxPath17.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath17.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath17.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath17.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath17, My.Settings.Path17)
        End If
    End Sub

    ''' <summary>
    ''' Row 18, which Button7 clears, uses the same steps with My.Settings.Path18 for its tooltip.
    ''' </summary>
    Private Sub TextBoxPath18_pathlength_ToolTip(a As Object, e As EventArgs) Handles TextBoxPath18.TextChanged
        If (TextRenderer.MeasureText(Me.TextBoxPath18.Text, Me.TextBoxPath18.Font).Width >= Me.TextBoxPath18.Width - 1) Then
            Dim keepLength As Integer = Me.TextBoxPath18.Text.Length - AppText.Ellipsis.Length
            Me.TextBoxFake.Text = Me.TextBoxPath18.Text
            Do
                keepLength -= 1
                Me.TextBoxFake.Text = AppText.Ellipsis & Microsoft.VisualBasic.Right(Me.TextBoxFake.Text, keepLength)
            Loop While TextRenderer.MeasureText(Me.TextBoxFake.Text, Me.TextBoxFake.Font).Width >= Me.TextBoxFake.Width - 1
            Me.TextBoxPath18.Text = Me.TextBoxFake.Text
            ToolTipApp.SetToolTip(Me.TextBoxPath18, My.Settings.Path18)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Reload rereads the stored settings, dropping any values changed in memory but not saved. The
    ''' path boxes are then refilled and focus returns to TextBoxStart. The row count and layout are
    ''' not redone here.
    ''' </summary>
    Private Sub ButtonRefresh_Click(a As Object, e As EventArgs) Handles ButtonRefresh.Click
        My.Settings.Reload()
        RefreshPaths()
        Me.TextBoxStart.Select()
    End Sub

#End Region
End Class
