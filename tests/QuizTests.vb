Imports System.Text.RegularExpressions
Imports quiz

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window's jobs, driven as a user drives it: Quiz me!, then words typed into txtWord.
''' </summary>
Public Class QuizTests
    ''' <summary>
    ''' The word is put in the box first, then the key is raised as if pressed after it; space ends
    ''' a word and Enter ends the verse.
    ''' </summary>
    Private Shared Sub Type(q As frmQuiz, word As String, key As Char)
        q.txtWord.Text = word
        Raise(q.txtWord, "KeyPress", New KeyPressEventArgs(key))
    End Sub

    ''' <summary>Presses Quiz me! and returns the reference it showed, one of the pool's keys.</summary>
    Private Shared Function QuizMe(q As frmQuiz) As String
        Click(q.btnQuiz)
        ' Single throws unless the shown text starts with exactly one pool key followed by a
        ' space.
        Return OptionsOf(q).keyPool.Cast(Of String).Single(Function(k) q.rtb.Text.StartsWith(k & " "))
    End Function

    Private Shared Function WordsOf(q As frmQuiz, key As String) As String()
        ' Words are runs of letters and straight or curly apostrophes, so "spirit," is typed as
        ' "spirit".
        Return Regex.Matches(OptionsOf(q).verses(key).ToString, "[A-Za-z’']+").Cast(Of Match).Select(Function(m) m.Value).ToArray
    End Function

    ''' <summary>Types the words from the given one on, the last followed by Enter.</summary>
    Private Shared Sub TypeRest(q As frmQuiz, words As String(), first As Integer)
        For i As Integer = first To words.Length - 1
            ' Only the last word is followed by Enter; every other word is followed by a space.
            Type(q, words(i), If(i = words.Length - 1, ChrW(Keys.Enter), " "c))
        Next
    End Sub

    Private Shared Function RowOf(grid As DataGridView, key As String) As String
        Dim row = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value.ToString = key)
        ' Columns 2 and 3 read as attempts/correct, so "1/1" is one attempt that was right.
        Return row.Cells(2).Value & "/" & row.Cells(3).Value
    End Function

    <Fact>
    Sub ACorrectVerseIsShownScoredAndLeavesThePool()
        ResetSettings("Matthew 5:3 Matthew 5:4 ")
        Dim q As New frmQuiz
        Dim o = OptionsOf(q)
        Dim key = QuizMe(q)
        ' The count is worded in the plural for 2 and in the singular for 1.
        Assert.Equal("Quizzing from a pool of 2 verses", q.ss.Items("verseCount").Text)

        TypeRest(q, WordsOf(q, key), 0)

        Assert.Contains(o.verses(key).ToString, q.rtb.Text)
        Assert.DoesNotContain(key, o.keyPool.Cast(Of String))
        Assert.Equal("Quizzing from a pool of 1 verse", q.ss.Items("verseCount").Text)
        Assert.Equal("1/1", RowOf(o.dgvSession, key))
        Assert.Equal("1/1", RowOf(o.dgvScoring, key))
        ' The verse's single result is stored in the statistics setting as one
        ' "key_attempts_correct|" entry.
        Assert.Equal(key & "_1_1|", quiz.My.MySettings.Default.statistics)
    End Sub

    <Fact>
    Sub EnterAfterTheFirstWordGivesUpWithAnError()
        ResetSettings("Matthew 5:3 Matthew 5:4 ")
        Dim q As New frmQuiz
        Dim o = OptionsOf(q)
        Dim key = QuizMe(q)

        Type(q, WordsOf(q, key)(0), " "c)
        ' Enter with an empty box after one word ends the verse: the text is shown, the verse
        ' stays in the pool and the attempt counts as wrong.
        Type(q, "", ChrW(Keys.Enter))

        Assert.Contains(o.verses(key).ToString, q.rtb.Text)
        Assert.Contains(key, o.keyPool.Cast(Of String))
        Assert.Equal("1/0", RowOf(o.dgvSession, key))
        Assert.Equal("1/0", RowOf(o.dgvScoring, key))
    End Sub

    <Fact>
    Sub ATimerAtItsMaximumEndsTheVerseWithAnError()
        ' Each timer is tried alone: first word, then entire verse.
        For Each firstWord As Boolean In {True, False}
            ResetSettings("Matthew 5:3 Matthew 5:4 ")
            quiz.My.MySettings.Default.timerFirst = firstWord
            quiz.My.MySettings.Default.timerEntire = Not firstWord
            Dim q As New frmQuiz
            Dim o = OptionsOf(q)
            Dim key = QuizMe(q)
            Dim bar = If(firstWord, q.pbStart, q.pbFinish)
            Dim ticker = If(firstWord, q.tmrStart, q.tmrFinish)
            Assert.True(ticker.Enabled)
            ' With its bar at the maximum, one tick is enough to stop the timer and end the verse
            ' as an error.
            bar.Value = bar.Maximum

            Raise(ticker, "Tick", EventArgs.Empty)

            Assert.False(ticker.Enabled)

            Assert.Contains(o.verses(key).ToString, q.rtb.Text)
            Assert.Contains(key, o.keyPool.Cast(Of String))
            Assert.Equal("1/0", RowOf(o.dgvSession, key))
        Next
    End Sub

    ''' <summary>
    ''' The first word typed three ways, the rest typed right: an error keeps the verse in the pool,
    ''' a warning does not.
    ''' </summary>
    <Fact>
    Sub AWordIsGradedCorrectCloseOrWrong()
        ResetSettings("Matthew 5:3 Matthew 5:4 Matthew 5:5 ")
        Dim q As New frmQuiz
        Dim o = OptionsOf(q)
        ' Three verses are selected because the two correctly typed attempts each remove a verse
        ' from the pool.
        For Each typed As String In {"cursed", "blesed", "blessed"}
            Dim key = QuizMe(q)
            Dim words = WordsOf(q, key)
            ' "cursed" shares neither sound nor spelling with "Blessed"; "blesed" is one deletion
            ' away with the same Soundex code; "blessed" matches.
            Type(q, typed, " "c)
            Dim rtf As String = Field(q, "currentRtf")
            Select Case typed
                Case "cursed"
                    Assert.Contains("\cf1 \strike cursed\strike0\cf0  Blessed", rtf)
                    Assert.Equal(1, Field(q, "verseErrorCount"))
                Case "blesed"
                    Assert.Contains("\cf2 \strike blesed\strike0\cf0  Blessed", rtf)
                    Assert.Equal(1, Field(q, "verseWarningCount"))
                    Assert.Equal(0, Field(q, "verseErrorCount"))
                Case Else
                    Assert.Contains("\cf3 Blessed", rtf)
            End Select
            TypeRest(q, words, 1)
            ' Only the error keeps the verse in the pool.
            Assert.Equal(typed = "cursed", o.keyPool.Contains(key))
        Next
    End Sub
End Class
