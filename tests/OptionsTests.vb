Imports System.IO
Imports quiz

''' <summary>
''' The Options dialog's jobs, on the frmOptions that frmQuiz builds, or on a new one where the job
''' is what a dialog built later shows.
''' </summary>
Public Class OptionsTests
    ''' <summary>
    ''' One shared settings object; tests run one at a time, so each begins with ResetSettings to
    ''' undo what earlier tests stored.
    ''' </summary>
    Private Shared ReadOnly Settings As quiz.My.MySettings = quiz.My.MySettings.Default

    <Fact>
    Sub TimerSecondsAreKeptForTheNextDialogAndQuiz()
        ' Keys are stored each followed by one space, as the settings loader expects.
        ResetSettings("Matthew 5:3 Matthew 5:4 ")
        Settings.timerFirst = True
        Dim o As New frmOptions
        o.udFirstWord.Value = 12
        ' These values reach the next dialog only through the stored settings, since q builds its
        ' own frmOptions.
        o.udEntireVerse.Value = 30

        Dim q As New frmQuiz
        Assert.Equal(12D, OptionsOf(q).udFirstWord.Value)
        Assert.Equal(30D, OptionsOf(q).udEntireVerse.Value)
        Click(q.btnQuiz)
        ' The start bar's maximum is expected to be 15 per second of the first-word timer: 12
        ' seconds gives 180.
        Assert.Equal(12 * 15, q.pbStart.Maximum)
    End Sub

    <Fact>
    Sub TheVersesComeFromTheShippedMaterialAndTheStoredSelection()
        ResetSettings("Matthew 6:11 ")
        Dim o = OptionsOf(New frmQuiz)

        ' The shipped material holds one book with two chapters and eight verses in all.
        Dim book = o.tvContent.Nodes.Cast(Of TreeNode).Single
        Assert.Equal("Matthew", book.Text)
        Assert.Equal({"Chapter 5", "Chapter 6"}, book.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Dim verse3 = book.Nodes(0).Nodes(0)
        ' A long verse is shown as its name, a space and a cut text ending in "...", while verses
        ' holds the full text; the shorter verse 4 is shown whole.
        Assert.Equal("3 Blessed are the poor in spirit, for theirs is the Kingdom of...", verse3.Text)
        Assert.Equal("4 Blessed are those who mourn, for they shall be comforted.", book.Nodes(0).Nodes(1).Text)
        Assert.Equal("Matthew 5:3", verse3.Tag)
        Assert.Equal("Blessed are the poor in spirit, for theirs is the Kingdom of Heaven.", o.verses("Matthew 5:3"))
        Assert.Equal(8, o.verses.Count)

        Dim verse11 = book.Nodes(1).Nodes(0)
        Assert.Equal("Matthew 6:11", verse11.Tag)
        ' The stored key checks its node, and only its chapter and the book are expanded; chapter
        ' 5, with nothing checked, stays closed.
        Assert.True(verse11.Checked)
        Assert.True(verse11.Parent.IsExpanded And book.IsExpanded)
        Assert.False(book.Nodes(0).IsExpanded)
        ' The pool starts as exactly the stored selection.
        Assert.Equal({"Matthew 6:11"}, o.keyPool.Cast(Of String))
    End Sub

    <Fact>
    Sub TheNewestRevisionIsChosenByNumber()
        ResetSettings()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        ' Revisions 2 and 10: ordering by number picks 10, where ordering by text would pick 2.
        Dim files = {Path.Combine(folder, "materialSr.2.xml"), Path.Combine(folder, "materialSr.10.xml")}
        Try
            File.WriteAllText(files(0), "<material><book name=""Mark""><chapter name=""1""><verse name=""1"">Two</verse></chapter></book></material>")
            File.WriteAllText(files(1), "<material><book name=""Luke""><chapter name=""1""><verse name=""1"">Ten</verse></chapter></book></material>")
            Dim o As New frmOptions
            Assert.Equal("Luke", o.tvContent.Nodes.Cast(Of TreeNode).Single.Text)
            Assert.Equal("Ten", o.verses("Luke 1:1"))
        Finally
            For Each f In files
                File.Delete(f)
            Next
        End Try
    End Sub

    <Fact>
    Sub CheckingABookChecksItsVersesAndShowingRebuildsThePool()
        ResetSettings("Matthew 5:3 ")
        Dim o = OptionsOf(New frmQuiz)
        Dim book = o.tvContent.Nodes(0)

        ' Checking the book cascades through its chapters to every verse.
        book.Checked = True

        Assert.True(book.Nodes.Cast(Of TreeNode).SelectMany(Function(c) c.Nodes.Cast(Of TreeNode)).All(Function(v) v.Checked))
        ' The check alone leaves the pool empty; raising VisibleChanged, as showing or hiding the
        ' dialog does, rebuilds it from the checked verses and rewrites selectedVerses.
        Assert.Empty(o.keyPool)
        Raise(o, "VisibleChanged", EventArgs.Empty)
        Assert.Equal(8, o.keyPool.Count)
        Assert.Contains("Matthew 6:33 ", Settings.selectedVerses)

        book.Nodes(1).Checked = False
        Raise(o, "VisibleChanged", EventArgs.Empty)
        ' Unchecking chapter 6 drops its two verses: 8 becomes 6.
        Assert.Equal(6, o.keyPool.Count)
        Assert.DoesNotContain("Matthew 6:33 ", Settings.selectedVerses)
    End Sub

    ''' <summary>
    ''' Single throws unless exactly one row has the key in its first column.
    ''' </summary>
    Private Shared Function RowColour(grid As DataGridView, key As String) As Color
        Return grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value.ToString = key).DefaultCellStyle.BackColor
    End Function

    ''' <summary>With the floors at 90 and 80, both inclusive.</summary>
    <Fact>
    Sub ScoreRowsAreColouredByTheFloorsAndTheFloorsStayApart()
        ResetSettings()
        ' Entries are "key_attempts_correct|": 9/10 is 90%, 8/10 is 80% and 79/100 is 79%, so the
        ' expected colours put each floor's own value in its colour and 79% in red.
        Settings.statistics = "Matthew 5:3_10_9|Matthew 5:4_10_8|Matthew 5:5_100_79|"
        Dim o = OptionsOf(New frmQuiz)
        Assert.Equal(o.lblGreen.BackColor, RowColour(o.dgvScoring, "Matthew 5:3"))
        Assert.Equal(o.lblYellow.BackColor, RowColour(o.dgvScoring, "Matthew 5:4"))
        Assert.Equal(o.lblRed.BackColor, RowColour(o.dgvScoring, "Matthew 5:5"))

        ' A new key is scored 1/1 (100%, green) in both grids; 5:4 becomes 8 of 11, about 73%, and
        ' turns red.
        o.updateStats("Matthew 5:6", True)
        o.updateStats("Matthew 5:4", False)
        Assert.Equal(o.lblGreen.BackColor, RowColour(o.dgvScoring, "Matthew 5:6"))
        Assert.Equal(o.lblGreen.BackColor, RowColour(o.dgvSession, "Matthew 5:6"))
        Assert.Equal(o.lblRed.BackColor, RowColour(o.dgvScoring, "Matthew 5:4"))
        Assert.Equal(o.lblRed.BackColor, RowColour(o.dgvSession, "Matthew 5:4"))
        ' An existing entry is updated in place and a new one is appended at the end.
        Assert.Equal("Matthew 5:3_10_9|Matthew 5:4_11_8|Matthew 5:5_100_79|Matthew 5:6_1_1|", Settings.statistics)

        ' The floors are kept at least one apart: lowering green to 80 pushes yellow to 79, and
        ' raising yellow to 85 pushes green to 86, both stored.
        o.udBottomGreen.Value = 80
        Assert.Equal(79D, o.udBottomYellow.Value)
        Assert.Equal("79", o.lblBottomYellow.Text)
        o.udBottomYellow.Value = 85
        Assert.Equal(86D, o.udBottomGreen.Value)
        Assert.Equal({86, 85}, {Settings.bottomGreen, Settings.bottomYellow})
    End Sub

    <Fact>
    Sub OverAllRowsArePaintedInTheColourOfTheFloorsNowSet()
        ResetSettings()
        ' 2 of 3 is about 67%, red under the starting floors but green once the green floor is 40.
        Settings.statistics = "Matthew 5:3_3_2|"
        Dim o = OptionsOf(New frmQuiz)
        Assert.Equal(o.lblRed.BackColor, RowColour(o.dgvScoring, "Matthew 5:3"))
        ' The floor is changed with the dialog shown and the Scoring tab then displayed and
        ' refreshed, as a user would see it.
        WhileShown(o, Sub()
                          o.tabs.SelectedTab = o.tabSettings
                          o.udBottomGreen.Value = 40
                          o.tabs.SelectedTab = o.tabScoring
                          o.dgvScoring.Refresh()
                      End Sub)
        Assert.Equal(o.lblGreen.BackColor, RowColour(o.dgvScoring, "Matthew 5:3"))
    End Sub

    <Fact>
    Sub TheSelectedScoreRowsBecomeThePool()
        ResetSettings("Matthew 5:3 ")
        ' Scored keys need not be among the checked verses; only 5:3 is selected here.
        Settings.statistics = "Matthew 6:11_1_0|Matthew 6:33_1_0|Matthew 5:5_1_1|"
        Dim q As New frmQuiz
        Dim o = OptionsOf(q)
        o.updateStats("Matthew 5:7", False)
        o.updateStats("Matthew 5:8", False)
        For Each page In {(o.tabScoring, o.dgvScoring), (o.tabSession, o.dgvSession)}
            ' The keys are read before the dialog is shown, from the first two rows of each grid.
            Dim keys = {page.Item2.Rows(0).Cells(0).Value, page.Item2.Rows(1).Cells(0).Value}
            WhileShown(o, Sub()
                              o.tabs.SelectedTab = page.Item1
                              page.Item2.ClearSelection()
                              page.Item2.Rows(0).Selected = True
                              page.Item2.Rows(1).Selected = True
                              Click(o.btnUse)
                          End Sub)

            ' Use replaces the pool with the selected rows in row order.
            Assert.Equal(keys, o.keyPool.ToArray)
            ' Showing and closing again without Use keeps that pool instead of rebuilding it from
            ' the checked verses.
            WhileShown(o, AddressOf o.Close)
            Assert.Equal(keys, o.keyPool.ToArray)
            Click(q.btnQuiz)
            ' Quiz me! then draws its verse from that pool.
            Assert.Contains(keys, Function(k) q.rtb.Text.StartsWith(k & " "))
        Next
    End Sub

    <Fact>
    Sub ResetClearsTheShownTab()
        ResetSettings("Matthew 5:3 ")
        Dim o = OptionsOf(New frmQuiz)
        o.updateStats("Matthew 5:3", True)

        ' Reset acts only on the tab shown: on Verses it unchecks the verses.
        o.tabs.SelectedTab = o.tabVerses
        Click(o.btnReset)
        Assert.False(o.tvContent.Nodes(0).Nodes(0).Nodes(0).Checked)

        o.chkEntireVerse.Checked = True
        o.chkBook.Checked = True
        o.chkReference.Checked = False
        o.chkWarning.Checked = False
        o.udFirstWord.Value = 20
        o.udEntireVerse.Value = 20
        o.udBottomYellow.Value = 95
        ' A changed colour shows that Reset restores the colours too.
        o.lblGreen.BackColor = Color.Navy
        o.tabs.SelectedTab = o.tabSettings
        ' On Settings, Reset restores the check boxes, the timers at 7 and 45 seconds, the floors
        ' at 85 and 70 and the green colour, and stores the numbers.
        Click(o.btnReset)
        Assert.Equal({False, False, True, True, True, True}, {o.chkEntireVerse, o.chkBook, o.chkReference, o.chkGoodJob, o.chkError, o.chkWarning}.Select(Function(c) c.Checked))
        Assert.Equal({7D, 45D, 85D, 70D}, {o.udFirstWord, o.udEntireVerse, o.udBottomGreen, o.udBottomYellow}.Select(Function(u) u.Value))
        Assert.Equal(Color.FromArgb(192, 255, 192), o.lblGreen.BackColor)
        Assert.Equal({7, 45, 85, 70}, {Settings.timerFirstSeconds, Settings.timerEntireSeconds, Settings.bottomGreen, Settings.bottomYellow})

        o.tabs.SelectedTab = o.tabSession
        ' On Session it empties only the session grid; the over-all grid keeps its row.
        Click(o.btnReset)
        Assert.Equal(0, o.dgvSession.Rows.Count)
        Assert.Equal(1, o.dgvScoring.Rows.Count)
    End Sub

    <Fact>
    Sub TheColoursAndCheckedVersesAreReadBackFromTheSavedFile()
        ResetSettings()
        Dim o = OptionsOf(New frmQuiz)
        Dim colours = {o.lblGreen.BackColor, o.lblYellow.BackColor, o.lblRed.BackColor}
        ' The first verse of the first chapter and the last verse of the last chapter.
        Dim verses = {o.tvContent.Nodes(0).FirstNode.FirstNode, o.tvContent.Nodes(0).LastNode.LastNode}
        For Each verse In verses
            verse.Checked = True
        Next
        WhileShown(o, Sub() Click(o.btnClose))

        ' Reload drops the values in memory, so the new dialog reads what Close saved.
        Settings.Reload()
        o = New frmOptions
        Assert.Equal(colours, {o.lblGreen.BackColor, o.lblYellow.BackColor, o.lblRed.BackColor})
        Assert.Equal(verses.Select(Function(v) CStr(v.Tag)), o.keyPool.Cast(Of String))
    End Sub

    <Fact>
    Sub AGradingColourIsStoredAndItsTextStaysReadable()
        ResetSettings()
        Dim o = OptionsOf(New frmQuiz)
        ' Each label's BackColor is stored under the setting named beside it.
        For Each label In {(o.lblGreen, "greenColor"), (o.lblYellow, "yellowColor"), (o.lblRed, "redColor")}
            label.Item1.BackColor = Color.Navy
            Assert.Equal(Color.Navy, Settings(label.Item2))
            ' The text colour follows the background: white on navy, black on light yellow.
            Assert.Equal(Color.White, label.Item1.ForeColor)
            label.Item1.BackColor = Color.LightYellow
            Assert.Equal(Color.LightYellow, Settings(label.Item2))
            Assert.Equal(Color.Black, label.Item1.ForeColor)
        Next
    End Sub
End Class
