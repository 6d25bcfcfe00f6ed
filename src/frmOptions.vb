''' <summary>
''' Loads quiz options from My.Settings into check boxes, up-down controls and colour labels, builds
''' a book, chapter and verse tree from a material revision, and refills the scoring grid from the
''' saved statistics string. Each handler writes its control straight back into My.Settings, and
''' btnClose_Click saves them all to disk. Checked tree nodes feed keyPool and the space-separated
''' selectedVerses setting. btnUse_Click can instead fill keyPool from selected grid rows. The
''' public updateStats records one answer in both the persistent scoring grid and the session grid,
''' then re-serialises the scoring grid. The isInit flag keeps handlers from writing settings or
''' cascading checks while the constructor fills the controls.
''' </summary>
Public Class frmOptions
    ''' <summary>
    ''' True only while the constructor runs; AfterCheck, the BackColorChanged handlers and the
    ''' threshold handlers test it, so loading values neither writes them back nor triggers
    ''' cascades.
    ''' </summary>
    Private isInit As Boolean = False
    Private lineSeparator() As String = {vbCrLf}
    ''' <summary>
    ''' Maps each verse key to its full text, filled while the tree is built; HybridDictionary.Add
    ''' throws on a repeated key, which the constructor's Catch would report.
    ''' </summary>
    Public verses As New Specialized.HybridDictionary
    ''' <summary>
    ''' Keys of the verses to quiz on. Any tree check change empties it, VisibleChanged rebuilds it
    ''' from the tree when empty, and btnUse_Click replaces it with keys from grid rows.
    ''' </summary>
    Public keyPool As New ArrayList

    Public Sub New()
        Try
            ' Set before InitializeComponent so any handler raised while the designer code or the
            ' settings below set control values sees the form as loading.
            isInit = True

            ' This call is required by the designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            Me.chkFirstWord.Checked = My.Settings.timerFirst
            Me.chkEntireVerse.Checked = My.Settings.timerEntire
            ' Assigning a NumericUpDown Value below Minimum throws, so a stored value that low is
            ' replaced by the default 7 rather than assigned.
            If Me.udFirstWord.Minimum > My.Settings.timerFirstSeconds Then
                Me.udFirstWord.Value = 7 'settings file is corrupted, set good value
            Else
                Me.udFirstWord.Value = CInt(Math.Max(Me.udFirstWord.Minimum, My.Settings.timerFirstSeconds))
            End If
            If Me.udEntireVerse.Minimum > My.Settings.timerEntireSeconds Then
                Me.udEntireVerse.Value = 45 'settings file is corrupted, set good value
            Else
                Me.udEntireVerse.Value = CInt(Math.Max(Me.udEntireVerse.Minimum, My.Settings.timerEntireSeconds))
            End If
            ' Attached by hand only after the initial values are in place, so loading does not run
            ' these handlers and rewrite the seconds settings.
            AddHandler Me.udFirstWord.ValueChanged, AddressOf udFirstWord_ValueChanged
            AddHandler Me.udEntireVerse.ValueChanged, AddressOf udEntireVerse_ValueChanged
            Me.chkBook.Checked = My.Settings.soundsBook
            Me.chkReference.Checked = My.Settings.soundsReference
            Me.chkGoodJob.Checked = My.Settings.soundsGoodJob
            Me.chkError.Checked = My.Settings.soundsError
            Me.chkWarning.Checked = My.Settings.soundsWarning
            Me.udBottomGreen.Value = My.Settings.bottomGreen
            Me.udBottomYellow.Value = My.Settings.bottomYellow
            ' Set here because udBottomYellow_ValueChanged skips the label update while isInit is
            ' True.
            Me.lblBottomYellow.Text = Me.udBottomYellow.Value.ToString
            Me.lblGreen.BackColor = My.Settings.greenColor
            Me.lblGreen.ForeColor = calcForeColor(Me.lblGreen.BackColor)
            Me.lblYellow.BackColor = My.Settings.yellowColor
            Me.lblYellow.ForeColor = calcForeColor(Me.lblYellow.BackColor)
            Me.lblRed.BackColor = My.Settings.redColor
            Me.lblRed.ForeColor = calcForeColor(Me.lblRed.BackColor)

            ' Reads the material for program "Sr" from files in the application directory that
            ' match the suffix pattern, using the revision stored under the last key in key order.
            Dim prg = Material.cPrograms.program("Sr")
            Dim workPath As String = System.AppDomain.CurrentDomain.BaseDirectory
            Dim revisions = Material.cMaterial.revisions("material" & prg.materialSuffix & ".*.xml", workPath)
            Dim content = New Material.cMaterial(prg, revisions(revisions.Keys(revisions.Keys.Count - 1)))
            ' Builds three levels, book, "Chapter n", verse; only verse nodes get a Tag, which
            ' holds the verse key used by keyPool and the settings.
            For Each book In content.books
                Dim bookNode = New TreeNode(book.name)
                Me.tvContent.Nodes.Add(bookNode)
                For Each chapter In book.chapters
                    Dim chapterNode = New TreeNode("Chapter " & chapter.name)
                    bookNode.Nodes.Add(chapterNode)
                    For Each verse In chapter.verses
                        Me.verses.Add(verse.key, verse.text)
                        Dim verseText As String = ""
                        ' Labels longer than 59 characters are cut: a 75-character text shows its
                        ' first 60 characters plus "...", and a text of exactly 60 also gets "..."
                        ' appended.
                        If verse.text.Length < 60 Then
                            verseText = verse.name & " " & verse.text
                        Else
                            verseText = verse.name & " " & verse.text.Substring(0, 60) & "..."
                        End If
                        Dim verseNode = New TreeNode(verseText)
                        verseNode.Tag = verse.key
                        chapterNode.Nodes.Add(verseNode)
                        ' selectedVerses is a list of keys, each followed by a space; searching
                        ' for key plus space keeps key "1" from matching inside "12 ". Setting
                        ' Checked here raises AfterCheck, but isInit stops the cascade to
                        ' children.
                        If My.Settings.selectedVerses.Contains(verse.key & " ") Then
                            verseNode.Checked = True
                            expandNodesUpward(verseNode.Parent)
                        End If
                    Next
                Next
            Next
            Me.tvContent.HotTracking = True
            ' Rebuilds keyPool from the checked verse nodes; addSelectedKeys also appends any
            ' missing key to selectedVerses.
            Me.keyPool.Clear()
            addSelectedKeys(Me.tvContent.Nodes)

            ' get the statistical values from settings and fill Scoring
            Dim statistics As String = My.Settings.statistics
            ' Format is records separated by "|", each "key_asked_correct"; the trailing "|"
            ' leaves an empty last element, which is skipped. For example "J3_4_3|" gives key J3,
            ' asked 4, correct 3, 75 percent.
            If Not String.IsNullOrEmpty(statistics) Then
                Dim values() As String = statistics.Split("|".ToCharArray)
                For Each value As String In values
                    If Not String.IsNullOrEmpty(value) Then
                        Dim parts() As String = value.Split("_".ToCharArray)
                        Dim row As New DataGridViewRow()
                        row.CreateCells(Me.dgvScoring)
                        ' Column layout used throughout: 0 key, 1 percent, 2 asked, 3 correct.
                        row.Cells(0).Value = parts(0)
                        row.Cells(2).Value = parts(1)
                        row.Cells(3).Value = parts(2)
                        ' The division is done in Double and rounded to nearest when stored in
                        ' Integer, so 2 correct of 3 asked gives 66.67 and then 67.
                        Dim percent As Integer = Val(parts(2)) / Val(parts(1)) * 100
                        row.Cells(1).Value = percent.ToString
                        Me.setCellPercentColor(row, row.Cells(1), percent)
                        Me.dgvScoring.Rows.Add(row)
                    End If
                Next
            End If
            ' Rows come only from code, so the grids refuse user-added and user-deleted rows.
            Me.dgvScoring.AllowUserToAddRows = False
            Me.dgvScoring.AllowUserToDeleteRows = False
            Me.dgvSession.AllowUserToAddRows = False
            Me.dgvSession.AllowUserToDeleteRows = False

            Me.tabs.SelectedTab = Me.tabVerses
            ' From here on, control changes are saved to settings and tree checks cascade.
            isInit = False
        Catch ex As Exception
            ' Any failure while loading shows its stack trace, and the form stays open with
            ' whatever was filled before it.
            MsgBox(ex.StackTrace, MsgBoxStyle.OkOnly, "Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the tree is built, scrolling the first checked node into view.
    ''' </summary>
    Private Sub frmOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Find first selected value and expand to show it
        findFirstSelectedVerse(Me.tvContent.Nodes)
    End Sub

    ''' <summary>
    ''' Derives the selection colour for a grid row: bright colours (average above 127) are scaled
    ''' to 75%, dark ones to 150% capped at 255. For example (192,255,192) averages 213 and becomes
    ''' (144,191,144).
    ''' </summary>
    Private Function highLight(c As Color) As Color
        Dim r As Integer = c.R
        Dim g As Integer = c.G
        Dim b As Integer = c.B
        Dim factor As Double = 0
        If (r + g + b) / 3 > 127 Then
            factor = 0.75
        Else
            factor = 1.5
        End If
        r *= factor
        g *= factor
        b *= factor
        If r > 255 Then r = 255
        If g > 255 Then g = 255
        If b > 255 Then b = 255
        Return Color.FromArgb(r, g, b)
    End Function

    ''' <summary>
    ''' Set the color of the row based on the percent value
    ''' </summary>
    Private Sub setCellPercentColor(row As DataGridViewRow, cell As DataGridViewCell, percent As Integer)
        ' Thresholds come from the up-down controls, not settings, and the whole row is styled.
        ' With 85 and 70: 85 is green, 80 or 70 yellow, 69 red.
        If percent >= Me.udBottomGreen.Value Then
            row.DefaultCellStyle.BackColor = Me.lblGreen.BackColor
            row.DefaultCellStyle.ForeColor = Me.lblGreen.ForeColor
            row.DefaultCellStyle.SelectionBackColor = highLight(Me.lblGreen.BackColor)
        ElseIf percent >= Me.udBottomYellow.Value Then
            row.DefaultCellStyle.BackColor = Me.lblYellow.BackColor
            row.DefaultCellStyle.ForeColor = Me.lblYellow.ForeColor
            row.DefaultCellStyle.SelectionBackColor = highLight(Me.lblYellow.BackColor)
        Else
            row.DefaultCellStyle.BackColor = Me.lblRed.BackColor
            row.DefaultCellStyle.ForeColor = Me.lblRed.ForeColor
            row.DefaultCellStyle.SelectionBackColor = highLight(Me.lblRed.BackColor)
        End If
    End Sub

    ''' <summary>
    ''' Records one answer for a key in the all-time scoring grid and the session grid, recomputing
    ''' both percentages and colours, then stores the scoring grid in the statistics setting.
    ''' </summary>
    Public Sub updateStats(key As String, answeredCorrectly As Boolean)
        Dim asked As Integer = 0
        Dim correct As Integer = 0
        Dim scoringRow As DataGridViewRow = Nothing
        Dim scoringAdd As Boolean = True
        Dim sessionAsked As Integer = 0
        Dim sessionCorrect As Integer = 0
        Dim sessionRow As DataGridViewRow = Nothing
        Dim sessionAdd As Boolean = True

        ' asked is pre-incremented to count this answer; correct is read unchanged and raised
        ' below only on a right answer.
        For Each r As DataGridViewRow In Me.dgvScoring.Rows
            If Not r.IsNewRow Then
                If r.Cells(0).Value.ToString = key Then
                    scoringRow = r : scoringAdd = False
                    asked = CInt(r.Cells(2).Value) + 1
                    correct = r.Cells(3).Value
                    Exit For
                End If
            End If
        Next
        ' First answer for this key: a fresh row with asked 1 and correct 0, added to the grid
        ' only after its cells are filled.
        If IsNothing(scoringRow) Then
            scoringRow = New DataGridViewRow()
            scoringRow.CreateCells(Me.dgvScoring)
            asked = 1
        End If

        ' The session grid is searched the same way; its counts are independent of the scoring
        ' grid, and it is never stored in settings.
        For Each r As DataGridViewRow In Me.dgvSession.Rows
            If Not r.IsNewRow Then
                If r.Cells(0).Value.ToString = key Then
                    sessionRow = r : sessionAdd = False
                    sessionAsked = CInt(r.Cells(2).Value) + 1
                    sessionCorrect = r.Cells(3).Value
                    Exit For
                End If
            End If
        Next
        If IsNothing(sessionRow) Then
            sessionRow = New DataGridViewRow()
            sessionRow.CreateCells(Me.dgvSession)
            sessionAsked = 1
        End If

        If answeredCorrectly Then
            correct += 1
            sessionCorrect += 1
        End If

        scoringRow.Cells(0).Value = key
        scoringRow.Cells(2).Value = asked.ToString
        scoringRow.Cells(3).Value = correct.ToString
        sessionRow.Cells(0).Value = key
        sessionRow.Cells(2).Value = sessionAsked.ToString
        sessionRow.Cells(3).Value = sessionCorrect.ToString

        ' For example 3 correct of 4 asked gives 75, which with the default thresholds colours the
        ' row yellow.
        Dim percent As Integer = correct / asked * 100
        scoringRow.Cells(1).Value = percent.ToString
        Me.setCellPercentColor(scoringRow, scoringRow.Cells(1), percent)
        percent = sessionCorrect / sessionAsked * 100
        sessionRow.Cells(1).Value = percent.ToString
        Me.setCellPercentColor(sessionRow, sessionRow.Cells(1), percent)

        If scoringAdd Then Me.dgvScoring.Rows.Add(scoringRow)
        If sessionAdd Then Me.dgvSession.Rows.Add(sessionRow)

        ' Re-serialises the whole scoring grid in the same "key_asked_correct|" format the
        ' constructor parses; btnClose_Click saves it to disk with the other settings.
        Dim sb As New Text.StringBuilder
        For Each r As DataGridViewRow In Me.dgvScoring.Rows
            If Not r.IsNewRow Then
                sb.Append(r.Cells(0).Value.ToString)
                sb.Append("_")
                sb.Append(r.Cells(2).Value.ToString)
                sb.Append("_")
                sb.Append(r.Cells(3).Value.ToString)
                sb.Append("|")
            End If
        Next
        My.Settings.statistics = sb.ToString
    End Sub

    ''' <summary>
    ''' Depth-first, parent before children; returns True as soon as a checked node is found so the
    ''' recursion unwinds without visiting further nodes.
    ''' </summary>
    Private Function findFirstSelectedVerse(nodes As TreeNodeCollection) As Boolean
        For Each n As TreeNode In nodes
            If n.Checked Then
                expandNodesUpward(n)
                n.EnsureVisible()
                Return True
            Else
                If findFirstSelectedVerse(n.Nodes) Then Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Expands the node and each ancestor up to the root; the node passed must not be Nothing.
    ''' </summary>
    Private Sub expandNodesUpward(node As TreeNode)
        node.Expand()
        If Not IsNothing(node.Parent) Then
            expandNodesUpward(node.Parent)
        End If
    End Sub

    ''' <summary>
    ''' Each check box and seconds handler copies its control into My.Settings immediately; nothing
    ''' reaches disk until btnClose_Click calls Save.
    ''' </summary>
    Private Sub chkFirstWord_CheckedChanged(sender As Object, e As EventArgs) Handles chkFirstWord.CheckedChanged
        My.Settings.timerFirst = Me.chkFirstWord.Checked
    End Sub

    Private Sub chkEntireVerse_CheckedChanged(sender As Object, e As EventArgs) Handles chkEntireVerse.CheckedChanged
        My.Settings.timerEntire = Me.chkEntireVerse.Checked
    End Sub

    Private Sub udFirstWord_ValueChanged(sender As Object, e As EventArgs)
        ' The value is stored as whole seconds and never below the control's Minimum.
        My.Settings.timerFirstSeconds = CInt(Math.Max(Me.udFirstWord.Value, Me.udFirstWord.Minimum))
    End Sub

    Private Sub udEntireVerse_ValueChanged(sender As Object, e As EventArgs)
        My.Settings.timerEntireSeconds = CInt(Math.Max(Me.udEntireVerse.Value, Me.udEntireVerse.Minimum))
    End Sub

    Private Sub chkBook_CheckedChanged(sender As Object, e As EventArgs) Handles chkBook.CheckedChanged
        My.Settings.soundsBook = Me.chkBook.Checked
    End Sub

    Private Sub chkReference_CheckedChanged(sender As Object, e As EventArgs) Handles chkReference.CheckedChanged
        My.Settings.soundsReference = Me.chkReference.Checked
    End Sub

    Private Sub chkGoodJob_CheckedChanged(sender As Object, e As EventArgs) Handles chkGoodJob.CheckedChanged
        My.Settings.soundsGoodJob = Me.chkGoodJob.Checked
    End Sub

    Private Sub chkError_CheckedChanged(sender As Object, e As EventArgs) Handles chkError.CheckedChanged
        My.Settings.soundsError = Me.chkError.Checked
    End Sub

    Private Sub chkWarning_CheckedChanged(sender As Object, e As EventArgs) Handles chkWarning.CheckedChanged
        My.Settings.soundsWarning = Me.chkWarning.Checked
    End Sub

    ''' <summary>
    ''' Copies the check state to the direct children; each child assignment raises this event
    ''' again, so the change reaches every descendant. Emptying keyPool makes VisibleChanged rebuild
    ''' the selection later. Parents are not updated when children change.
    ''' </summary>
    Private Sub tvContent_AfterCheck(sender As Object, e As TreeViewEventArgs) Handles tvContent.AfterCheck
        If Not isInit Then
            For Each n As TreeNode In e.Node.Nodes
                n.Checked = e.Node.Checked
            Next
            Me.keyPool.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Clicking a node's text toggles its check just like clicking its box.
    ''' </summary>
    Private Sub tvContent_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvContent.AfterSelect
        ' Toggle the check on the selected item
        e.Node.Checked = Not e.Node.Checked
        ' do same thing that afterCheck does
        tvContent_AfterCheck(sender, e)
        'prevent the blue surface on selected node.
        e.Node.TreeView.SelectedNode = Nothing
    End Sub

    ''' <summary>
    ''' Walks the whole tree; only checked nodes with a Tag, which are verse nodes, contribute a
    ''' key. Keys are only appended to selectedVerses, never removed, so callers blank the setting
    ''' first when a full rebuild is wanted.
    ''' </summary>
    Public Sub addSelectedKeys(nodes As TreeNodeCollection)
        For Each n As TreeNode In nodes
            If n.Checked AndAlso Not IsNothing(n.Tag) Then
                Me.keyPool.Add(n.Tag)
                If Not My.Settings.selectedVerses.Contains(n.Tag.ToString & " ") Then
                    My.Settings.selectedVerses &= n.Tag.ToString & " "
                End If
            End If
            addSelectedKeys(n.Nodes)
        Next
    End Sub

    ''' <summary>
    ''' Unchecks every node; each change raises AfterCheck, which empties keyPool.
    ''' </summary>
    Private Sub unselectAllNodes(nodes As TreeNodeCollection)
        For Each n As TreeNode In nodes
            n.Checked = False
            Me.unselectAllNodes(n.Nodes)
        Next
    End Sub

    ''' <summary>
    ''' Runs on both show and hide. An empty keyPool means the tree changed or nothing was chosen,
    ''' so selectedVerses is rebuilt from scratch and unchecked verses drop out. A pool filled by
    ''' btnUse_Click is left as it is, so the tree does not override it.
    ''' </summary>
    Private Sub frmOptions_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.keyPool.Count = 0 Then
            My.Settings.selectedVerses = ""
            Me.keyPool.Clear()
            Me.addSelectedKeys(Me.tvContent.Nodes)
        End If
    End Sub

    ''' <summary>
    ''' The only place in this form that writes My.Settings to disk.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets only the tab currently shown.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        If Me.tabs.SelectedTab Is Me.tabVerses Then
            unselectAllNodes(Me.tvContent.Nodes)
        ElseIf Me.tabs.SelectedTab Is Me.tabSettings Then
            ' Each assignment raises its handler, so the defaults are also written into settings.
            ' Setting green 85 while yellow is 90 first pushes yellow to 84; the next line then
            ' sets 70.
            Me.chkFirstWord.Checked = False
            Me.chkEntireVerse.Checked = False
            Me.udFirstWord.Value = 7
            Me.udEntireVerse.Value = 45
            Me.chkBook.Checked = False
            Me.chkReference.Checked = True
            Me.chkGoodJob.Checked = True
            Me.chkError.Checked = True
            Me.chkWarning.Checked = True
            Me.udBottomGreen.Value = 85
            Me.udBottomYellow.Value = 70
            Me.lblGreen.BackColor = Color.FromArgb(192, 255, 192)
            Me.lblGreen.ForeColor = calcForeColor(Me.lblGreen.BackColor)
            Me.lblYellow.BackColor = Color.FromArgb(255, 255, 192)
            Me.lblYellow.ForeColor = calcForeColor(Me.lblYellow.BackColor)
            Me.lblRed.BackColor = Color.FromArgb(255, 192, 192)
            Me.lblRed.ForeColor = calcForeColor(Me.lblRed.BackColor)
        ElseIf Me.tabs.SelectedTab Is Me.tabScoring Then
            ' Saved scoring is cleared only after OK, while the session grid is cleared without
            ' asking.
            If MsgBox("This will clear all the saved scoring info (but not the current session info).", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Are you sure?") = MsgBoxResult.Ok Then
                Me.dgvScoring.Rows.Clear()
                My.Settings.statistics = ""
            End If
        ElseIf Me.tabs.SelectedTab Is Me.tabSession Then
            Me.dgvSession.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Tab painting is used as the cue for tab switches: the Use button shows only on the scoring
    ''' and session tabs, enabled only while rows are selected.
    ''' </summary>
    Private Sub tabVerses_Paint(sender As Object, e As PaintEventArgs) Handles tabVerses.Paint
        Me.btnUse.Visible = False
    End Sub

    Private Sub tabSettings_Paint(sender As Object, e As PaintEventArgs) Handles tabSettings.Paint
        Me.btnUse.Visible = False
    End Sub

    Private Sub tabScoring_Paint(sender As Object, e As PaintEventArgs) Handles tabScoring.Paint
        Me.btnUse.Enabled = Me.dgvScoring.SelectedRows.Count <> 0
        Me.btnUse.Visible = True
    End Sub

    Private Sub tabSession_Paint(sender As Object, e As PaintEventArgs) Handles tabSession.Paint
        Me.btnUse.Enabled = Me.dgvSession.SelectedRows.Count <> 0
        Me.btnUse.Visible = True
    End Sub

    ''' <summary>
    ''' Recolours the row before every paint so threshold or colour changes show on existing rows.
    ''' The percent string in column 1 is converted to Integer by the call, and all four calls set
    ''' the same row-wide style.
    ''' </summary>
    Private Sub dgvScoring_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles dgvScoring.RowPrePaint
        setCellPercentColor(Me.dgvScoring.Rows(e.RowIndex), Me.dgvScoring.Rows(e.RowIndex).Cells(0), Me.dgvScoring.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvScoring.Rows(e.RowIndex), Me.dgvScoring.Rows(e.RowIndex).Cells(1), Me.dgvScoring.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvScoring.Rows(e.RowIndex), Me.dgvScoring.Rows(e.RowIndex).Cells(2), Me.dgvScoring.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvScoring.Rows(e.RowIndex), Me.dgvScoring.Rows(e.RowIndex).Cells(3), Me.dgvScoring.Rows(e.RowIndex).Cells(1).Value)
    End Sub

    Private Sub dgvSession_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles dgvSession.RowPrePaint
        setCellPercentColor(Me.dgvSession.Rows(e.RowIndex), Me.dgvSession.Rows(e.RowIndex).Cells(0), Me.dgvSession.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvSession.Rows(e.RowIndex), Me.dgvSession.Rows(e.RowIndex).Cells(1), Me.dgvSession.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvSession.Rows(e.RowIndex), Me.dgvSession.Rows(e.RowIndex).Cells(2), Me.dgvSession.Rows(e.RowIndex).Cells(1).Value)
        setCellPercentColor(Me.dgvSession.Rows(e.RowIndex), Me.dgvSession.Rows(e.RowIndex).Cells(3), Me.dgvSession.Rows(e.RowIndex).Cells(1).Value)
    End Sub

    ''' <summary>
    ''' Fires as rows are selected or deselected, keeping the Use button enabled only while a
    ''' selection exists.
    ''' </summary>
    Private Sub dgvScoring_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles dgvScoring.RowStateChanged
        Me.btnUse.Enabled = Me.dgvScoring.SelectedRows.Count <> 0
        Me.btnUse.Visible = True
    End Sub

    Private Sub dgvSession_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles dgvSession.RowStateChanged
        Me.btnUse.Enabled = Me.dgvSession.SelectedRows.Count <> 0
        Me.btnUse.Visible = True
    End Sub

    ''' <summary>
    ''' Replaces keyPool with the keys of the selected rows on the current grid. Close then raises
    ''' VisibleChanged, which sees a non-empty pool and keeps it.
    ''' </summary>
    Private Sub btnUse_Click(sender As Object, e As EventArgs) Handles btnUse.Click
        Me.keyPool.Clear()
        If Me.tabs.SelectedTab Is Me.tabScoring Then
            For Each r As DataGridViewRow In Me.dgvScoring.Rows
                If Not r.IsNewRow Then
                    If r.Selected Then
                        Me.keyPool.Add(r.Cells(0).Value.ToString)
                    End If
                End If
            Next
        ElseIf Me.tabs.SelectedTab Is Me.tabSession Then
            For Each r As DataGridViewRow In Me.dgvSession.Rows
                If Not r.IsNewRow Then
                    If r.Selected Then
                        Me.keyPool.Add(r.Cells(0).Value.ToString)
                    End If
                End If
            Next
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The dialog result is not checked; after Cancel, dialog.Color still holds the colour set
    ''' above, so the label keeps its colour. The BackColorChanged handler does the saving.
    ''' </summary>
    Private Sub lblGreen_Click(sender As Object, e As EventArgs) Handles lblGreen.Click
        Dim dialog As New ColorDialog()
        dialog.FullOpen = True
        dialog.Color = Me.lblGreen.BackColor
        dialog.ShowDialog()
        Me.lblGreen.BackColor = dialog.Color
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the new colour except during loading and keeps the text readable. Grid rows pick up
    ''' the colour on their next RowPrePaint.
    ''' </summary>
    Private Sub lblGreen_BackColorChanged(sender As Object, e As EventArgs) Handles lblGreen.BackColorChanged
        If Not isInit Then My.Settings.greenColor = Me.lblGreen.BackColor
        Me.lblGreen.ForeColor = calcForeColor(Me.lblGreen.BackColor)
    End Sub

    Private Sub lblYellow_Click(sender As Object, e As EventArgs) Handles lblYellow.Click
        Dim dialog As New ColorDialog()
        dialog.FullOpen = True
        dialog.Color = Me.lblYellow.BackColor
        dialog.ShowDialog()
        Me.lblYellow.BackColor = dialog.Color
        dialog.Dispose()
    End Sub

    Private Sub lblYellow_BackColorChanged(sender As Object, e As EventArgs) Handles lblYellow.BackColorChanged
        If Not isInit Then My.Settings.yellowColor = Me.lblYellow.BackColor
        Me.lblYellow.ForeColor = calcForeColor(Me.lblYellow.BackColor)
    End Sub

    Private Sub lblRed_Click(sender As Object, e As EventArgs) Handles lblRed.Click
        Dim dialog As New ColorDialog()
        dialog.FullOpen = True
        dialog.Color = Me.lblRed.BackColor
        dialog.ShowDialog()
        Me.lblRed.BackColor = dialog.Color
        dialog.Dispose()
    End Sub

    Private Sub lblRed_BackColorChanged(sender As Object, e As EventArgs) Handles lblRed.BackColorChanged
        If Not isInit Then My.Settings.redColor = Me.lblRed.BackColor
        Me.lblRed.ForeColor = calcForeColor(Me.lblRed.BackColor)
    End Sub

    ''' <summary>
    ''' Converting R to Integer first makes the sum Integer rather than Byte. For example
    ''' (255,255,192) averages 234 and gives black, and (0,0,128) averages about 43 and gives white;
    ''' an average of exactly 127 gives white.
    ''' </summary>
    Private Function calcForeColor(backColor As Color) As Color
        If (CInt(backColor.R) + backColor.G + backColor.B) / 3 > 127 Then
            Return Color.Black
        Else
            Return Color.White
        End If
    End Function

    ''' <summary>
    ''' Keeps green strictly above yellow: lowering green to 70 while yellow is 70 sets yellow to
    ''' 69. Yellow's handler then finds 69 below 70 and stops, so the chain ends.
    ''' </summary>
    Private Sub udBottomGreen_ValueChanged(sender As Object, e As EventArgs) Handles udBottomGreen.ValueChanged
        If Not isInit Then
            If Me.udBottomGreen.Value <= Me.udBottomYellow.Value Then
                Me.udBottomYellow.Value = Me.udBottomGreen.Value - 1
            End If
            My.Settings.bottomGreen = Me.udBottomGreen.Value
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the green rule: raising yellow to 90 while green is 85 sets green to 91, whose
    ''' handler sees 91 above 90 and only saves.
    ''' </summary>
    Private Sub udBottomYellow_ValueChanged(sender As Object, e As EventArgs) Handles udBottomYellow.ValueChanged
        If Not isInit Then
            If Me.udBottomYellow.Value >= Me.udBottomGreen.Value Then
                Me.udBottomGreen.Value = Me.udBottomYellow.Value + 1
            End If
            Me.lblBottomYellow.Text = Me.udBottomYellow.Value.ToString
            My.Settings.bottomYellow = Me.udBottomYellow.Value
        End If
    End Sub

End Class
