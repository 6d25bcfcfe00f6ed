' Runs a typed recall quiz on verses chosen at random from options.keyPool: pickVerse splits the
' verse into words, txtWord_KeyPress sends each typed word to updateRtf, and updateRtf grades it
' and redraws the coloured verse in rtb. All of these share the current* fields, which reset and
' pickVerse must set before any word is graded. When the verse ends by Enter, by its last word, or
' by a timer running out, addMissingText fills in the unanswered words and records the result
' through options. A verse with no errors leaves the pool; one with errors stays in it and can be
' drawn again.
Imports System.Threading

Public Class frmQuiz

    ''' <summary>
    ''' The verse reference, used both as the key into options.verses and as text shown and spoken;
    ''' soundReference expects it to read like "Book chapter:verse".
    ''' </summary>
    Private currentKey As String = ""
    Private currentVerse As String = ""
    ''' <summary>
    ''' The part of currentVerse already drawn in rtb; its length marks where the next gap of spaces
    ''' and punctuation starts.
    ''' </summary>
    Private currentEntry As String = ""
    Private currentWordIndex As Integer = 0
    ''' <summary>
    ''' currentWords and currentWordPositions run in parallel: slot n holds word n and the index in
    ''' currentVerse where it begins, with -1 meaning the slot is unused.
    ''' </summary>
    Private currentWords(200) As String
    Private currentWordCount As Integer = 0
    Private currentWordPositions(200) As Integer
    ''' <summary>
    ''' The RTF body built up so far for this verse, without the header and footer that updateRtf
    ''' adds on each redraw.
    ''' </summary>
    Private currentRtf As String = ""
    ''' <summary>
    ''' Any value above zero means the verse counts as failed in addMissingText; warnings never
    ''' affect that result.
    ''' </summary>
    Private verseErrorCount As Integer = 0
    Private verseWarningCount As Integer = 0

    ''' <summary>
    ''' Limits the error sound to one play until it is cleared, which happens before each submitted
    ''' word and around addMissingText's fill loop.
    ''' </summary>
    Private soundedError As Boolean = False

    Private WithEvents snd As New Media.SoundPlayer
    ''' <summary>
    ''' One options form is kept for the form's lifetime; it holds the verse pool, the verse texts,
    ''' the settings checkboxes and the stats.
    ''' </summary>
    Private options As New frmOptions

    Private Sub frmQuiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ends the whole application at once when the clock is past a fixed cutoff.
        If Now > #06/01/2026# Then
            MsgBox("Your license for ixrovio-Quizzer has expired.  Please go to TorneNor.example for the most up to date version.", vbExclamation, "Expired")
            End
        End If
        txtWord.Visible = False
        btnQuiz.Visible = True

        rtb.Rtf = My.Resources.openingRtf
        setTitle()

        Dim sb As New System.Text.StringBuilder
        sb.Append("ixrovio-Quizzer - ESV 2011 (")
        sb.Append(System.Reflection.Assembly.GetExecutingAssembly.GetName.Version)
        sb.Append(")")
        Me.Text = sb.ToString()

        ' Holds the UI thread for 4000 ms while the form is loading, so the window appears only
        ' after this pause.
        Thread.Sleep(4000)
    End Sub
    Private Sub frmQuiz_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        btnQuiz.Focus()
    End Sub

    ''' <summary>
    ''' Clears the state for one verse; updateRtf("") runs while currentWordIndex is 0, so it starts
    ''' the new display with just the reference.
    ''' </summary>
    Private Sub reset()

        currentRtf = ""
        currentEntry = ""
        txtWord.Text = ""
        currentWordIndex = 0
        updateRtf("", False)
        verseErrorCount = 0
        verseWarningCount = 0
    End Sub

    ''' <summary>
    ''' Draws a random key from the pool and splits its text into words and start positions for
    ''' updateRtf to grade against. An empty pool gives Int(Rnd() * 0) = 0, which fails the check
    ''' because 0 &gt; -1, so currentKey becomes "all done" and nothing else changes.
    ''' </summary>
    Private Sub pickVerse()
        Randomize()
        ' Int cuts Rnd() * Count down to a whole number, so each index from 0 to Count - 1
        ' is equally likely.
        Dim index As Integer = Int(Rnd() * options.keyPool.Count)
        If index < 0 Or index > options.keyPool.Count - 1 Then
            currentKey = "all done"
            Return
        End If
        currentKey = options.keyPool(index).ToString()
        Me.reset()
        ' The trailing space makes sure a non-word character follows the last word, so that word
        ' is closed and counted.
        currentVerse = options.verses.Item(currentKey).ToString() & " "
        Array.Clear(currentWords, 0, currentWords.Length)
        For i As Integer = 0 To currentWordPositions.Length - 1
            currentWordPositions(i) = -1
        Next
        currentWordCount = 0
        Dim charArray() As Char = currentVerse.ToCharArray()
        For i As Integer = 0 To charArray.Length - 1
            Dim curChar As Char = charArray(i)
            Dim prevChar As Char
            If i > 0 Then
                prevChar = charArray(i - 1)
            End If
            Dim nextChar As Char
            If i < charArray.Length - 1 Then
                nextChar = charArray(i + 1)
            End If
            ' An apostrophe counts as part of a word only with letters on both sides, so "don't"
            ' stays one word while quote marks are dropped.
            Dim quotedLetter As Boolean = False
            If curChar = "’" Or curChar = "'" Then
                If i > 0 AndAlso i < charArray.Length - 1 Then
                    If (Char.ToLower(prevChar) >= "a" And Char.ToLower(prevChar) <= "z") And (Char.ToLower(nextChar) >= "a" And Char.ToLower(nextChar) <= "z") Then
                        quotedLetter = True
                    End If
                End If
            End If
            Dim curNumber As Boolean = (curChar >= "0" And curChar <= "9")
            ' Any character between two digits joins the word, so "3,000" is kept as one word; the
            ' comma key is also allowed in txtWord for this reason.
            Dim numberWord As Boolean = False
            If prevChar >= "0" And prevChar <= "9" And nextChar >= "0" And nextChar <= "9" Then
                numberWord = True
            End If
            ' The first word character fills in the start position; later ones append to the same
            ' slot.
            If (Char.ToLower(curChar) >= "a" And Char.ToLower(curChar) <= "z") Or quotedLetter Or curNumber Or numberWord Then
                currentWords(currentWordCount) &= curChar
                If currentWordPositions(currentWordCount) = -1 Then
                    currentWordPositions(currentWordCount) = i
                End If
            Else
                ' A non-word character closes a started word. For "Jesus wept. " the words are
                ' "Jesus" at 0 and "wept" at 6, the "." closes word 2, and currentWordCount ends
                ' at 2.
                If currentWordPositions(currentWordCount) > -1 Then
                    currentWordCount += 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grades newWord against currentWords(currentWordIndex), adds the gap text, the graded word
    ''' and any text after the last word to currentRtf, then redraws rtb with the whole document.
    ''' isLast tells it whether the verse was ended properly, so a missing Enter can be marked.
    ''' </summary>
    Private Sub updateRtf(newWord As String, isLast As Boolean)
        ' Colour table: \cf1 is 255/0/0, \cf2 is 255/153/0, \cf3 is 51/153/51, and \cf0 is the
        ' default text colour.
        Const startText As String = "{\rtf1\fbidis\ansi\ansicpg1252\deff0\deflang1033{\fonttbl{\f0\fnil\fcharset0 Arial;}}{\colortbl ;\red255\green0\blue0;\red255\green153\blue0;\red51\green153\blue51;}\viewkind4\uc1\pard\ltrpar\f0\fs28"
        Const endText As String = "\f1\fs28\par}"

        Dim newCurrentRtf As String = ""
        ' Only reset calls this with an empty word at index 0; it writes the reference header and
        ' grades nothing.
        If newWord = "" And currentWordIndex = 0 Then
            newCurrentRtf &= "\cf0 " & Me.currentKey & "  "
        Else
            Dim correct As Boolean = False
            Dim closeEnough As Boolean = False
            Dim wrong As Boolean = False
            ' Curly and straight apostrophes are made the same on both sides before the exact
            ' match, because KeyPress turns typed ones curly.
            If newWord.Replace("’", "'") = currentWords(currentWordIndex).ToLower().Replace("’", "'") Then
                correct = True
            Else
                Dim workFrom As String = currentWords(currentWordIndex).ToLower
                Dim workTo As String = newWord.ToLower
                Dim sndFrom As String = cSoundex.translate(workFrom, workFrom.Length)
                Dim sndTo As String = cSoundex.translate(workTo, workTo.Length)
                Dim editDistance As Integer = cDamerauLevenshtein.distance(sndFrom, sndTo, 10)
                ' A near miss needs the first characters of both translations to match and an edit
                ' distance of at most 0.3 per letter of the expected word: a 10-letter word allows
                ' 3 edits, while a 4-letter word allows 1 (1/4 = 0.25; 2/4 = 0.5).
                If sndFrom(0) = sndTo(0) And (editDistance / workFrom.Length <= 0.3) Then
                    closeEnough = True
                Else
                    wrong = True
                End If
            End If
            ' Copies the verse text between the last drawn word and this one, such as spaces and
            ' punctuation, in the default colour, and moves currentEntry forward by the same
            ' amount.
            If currentEntry.Length < currentWordPositions(currentWordIndex) Then
                Dim missingText As String = currentVerse.Substring(currentEntry.Length, currentWordPositions(currentWordIndex) - currentEntry.Length)
                newCurrentRtf &= "\cf0 " & missingText
                currentEntry &= missingText
            End If
            If correct Then
                newCurrentRtf &= "\cf3 " & currentWords(currentWordIndex)
            ElseIf closeEnough Then
                ' A near miss shows the typed word struck through in the \cf2 colour, then the
                ' right word, and adds a warning, not an error.
                newCurrentRtf &= "\cf2 \strike " & newWord & "\strike0\cf0  " & currentWords(currentWordIndex) & "\cf0 "
                Me.soundWarning()
            Else
                ' The "-" placeholder from addMissingText shows only the right word, with no
                ' struck-through guess, but still counts as an error.
                If newWord <> "-" Then
                    newCurrentRtf &= "\cf1 \strike " & newWord & "\strike0\cf0  " & currentWords(currentWordIndex) & "\cf0 "
                Else
                    newCurrentRtf &= "\cf0 " & currentWords(currentWordIndex) & "\cf0 "
                End If
                Me.soundError()
            End If
            currentEntry &= currentWords(currentWordIndex)
            currentWordIndex += 1
            ' After the last word, any text left in the verse is drawn; if the verse was not ended
            ' as isLast, a red "<enter>" marker and an error are added.
            If currentWordIndex = currentWordCount Then
                If currentEntry.Length < currentVerse.Length Then
                    Dim missingText As String = currentVerse.Substring(currentEntry.Length, currentVerse.Length - currentEntry.Length)
                    If isLast Then
                        newCurrentRtf &= "\cf0 " & missingText
                    Else
                        newCurrentRtf &= "\cf0 " & missingText & "\cf1 <enter>"
                        Me.soundError()
                    End If
                    currentEntry &= missingText
                End If
            End If
        End If
        ' The full document is rebuilt from startText, currentRtf and endText each time, because
        ' rtb.Rtf is replaced, not appended to.
        currentRtf &= newCurrentRtf
        rtb.Rtf = startText & currentRtf & endText
    End Sub

    ''' <summary>
    ''' Letters, digits, apostrophe, comma and Backspace are typed into the box as usual; any other
    ''' key, such as space, Enter or punctuation, submits the box's text as one word.
    ''' </summary>
    Private Sub txtWord_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtWord.KeyPress
        Dim keyChar As Char = Char.ToLower(e.KeyChar)
        If keyChar >= "a" And keyChar <= "z" Then
            Return
        End If
        If keyChar >= "0" And keyChar <= "9" Then
            Return
        End If
        If keyChar = "'" Then
            Return
        End If
        If keyChar = "," Then
            Return
        End If
        If Asc(keyChar) = Keys.Back Then
            Return
        End If
        ' Typed apostrophes are made curly; updateRtf makes both sides straight again before
        ' comparing.
        Dim newWord As String = txtWord.Text.Trim.ToLower.Replace("'", "’")
        If Not String.IsNullOrEmpty(newWord) Then
            soundedError = False
            updateRtf(newWord, Asc(keyChar) = Keys.Enter)
            ' The first-word timer stops as soon as any word is submitted.
            tmrStart.Stop()
            txtWord.Text = ""
        End If
        ' The verse ends on Enter or once every word has been graded, even if no word was
        ' submitted by this key.
        If Asc(keyChar) = Keys.Enter Or currentWordIndex = currentWordCount Then
            tmrFinish.Stop()
            ' When addMissingText returns True it has already started a new round, so the entry
            ' box must stay visible.
            If Not addMissingText() Then
                txtWord.Visible = False
                btnQuiz.Visible = True
                btnQuiz.Focus()
            End If
        End If
        ' The submitting key is swallowed so it never reaches the text box.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Grades each remaining word as "-", which counts as an error, then records the verse as
    ''' passed or failed. It returns True only when the pool ran out and the user chose to start a
    ''' new round, which has then already begun.
    ''' </summary>
    Private Function addMissingText() As Boolean
        soundedError = False
        ' soundedError is cleared before the loop, so all the filled words together play a
        ' single error sound.
        For i As Integer = currentWordIndex To currentWordCount - 1
            updateRtf("-", i = currentWordCount - 1)
        Next
        soundedError = False
        ' Only an error-free verse is counted as correct and removed from the pool; warnings alone
        ' don't stop that.
        If verseErrorCount = 0 Then
            options.updateStats(Me.currentKey, True)
            soundGoodJob()
            options.keyPool.Remove(Me.currentKey)
            setTitle()
            If options.keyPool.Count = 0 Then
                ' Yes refills the pool from the selected tree nodes and goes straight into the
                ' next verse.
                If MsgBox("You've completed all of the selected verses!  Would you like to quiz on the selected verses?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Round completed") = vbYes Then
                    options.addSelectedKeys(options.tvContent.Nodes)
                    Me.btnQuiz_doClick()
                    Return True
                End If
            End If
        Else
            setTitle()
            options.updateStats(Me.currentKey, False)
        End If
        Return False
    End Function


    Private Sub btnQuiz_Click(sender As Object, e As EventArgs) Handles btnQuiz.Click
        btnQuiz_doClick()
    End Sub

    ''' <summary>
    ''' Starts a verse: if the pool is empty it opens the options on the verse tab, otherwise it
    ''' picks a verse, shows the entry box, speaks the book and reference, and starts whichever
    ''' countdowns are enabled.
    ''' </summary>
    Private Sub btnQuiz_doClick()
        setTitle()
        btnQuiz.Visible = False
        ' Clears the status icon left over from the last verse.
        Me.ss.Items("statusIcon").Visible = False
        If options.keyPool.Count = 0 Then
            txtWord.Visible = False
            btnQuiz.Visible = True
            MsgBox("You must first select some verses on which to quiz.", MsgBoxStyle.Information, "Select verses")
            options.tabs.SelectedTab = options.tabVerses
            options.tvContent.Nodes.Item(0).Expand()
            options.tvContent.Nodes.Item(0).Nodes.Item(0).Expand()
            options.tvContent.Nodes.Item(0).Nodes.Item(0).Nodes.Item(0).EnsureVisible()
            options.ShowDialog()
            setTitle()
            Return
        End If
        pickVerse()
        txtWord.Visible = True
        txtWord.Focus()
        ' Lets the box show and take focus before the blocking PlaySync calls that follow.
        Application.DoEvents()
        soundBookName()
        soundReference()
        pbStart.Value = 0
        If options.chkFirstWord.Checked Then
            ' The bar's maximum is the option value times 15 timer ticks; a setting of 4 gives 60
            ' ticks before tmrStart_Tick gives up.
            pbStart.Maximum = options.udFirstWord.Value * 15
            pbStart.Visible = True
            tmrStart.Start()
        Else
            pbStart.Visible = False
        End If
        pbFinish.Value = 0
        If options.chkEntireVerse.Checked Then
            pbFinish.Maximum = options.udEntireVerse.Value * 15
            pbFinish.Visible = True
            tmrFinish.Start()
        Else
            pbFinish.Visible = False
        End If
    End Sub

    Private Sub soundError()
        If options.chkError.Checked Then
            ' The sound plays once until soundedError is cleared, but every call still adds
            ' to verseErrorCount.
            If Not soundedError Then
                snd.Stream = My.Resources._error1
                snd.Play()
                Me.soundedError = True
            End If
        End If
        ' Every call counts an error even when the sound is off, and the error icon replaces any
        ' icon already shown.
        verseErrorCount += 1
        Me.ss.Items("statusIcon").Image = My.Resources._error
        Me.ss.Items("statusIcon").Visible = True
    End Sub

    ''' <summary>
    ''' Plays on every near miss; it isn't limited by soundedError.
    ''' </summary>
    Private Sub soundWarning()
        If options.chkWarning.Checked Then
            snd.Stream = My.Resources.warning1
            snd.Play()
        End If
        verseWarningCount += 1
        ' The warning icon is set only when no icon is showing, so an error icon already on screen
        ' stays.
        If Not Me.ss.Items("statusIcon").Visible Then
            Me.ss.Items("statusIcon").Image = My.Resources.warning
            Me.ss.Items("statusIcon").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' PlaySync blocks until the sound ends; DoEvents first lets the final redraw appear.
    ''' </summary>
    Private Sub soundGoodJob()
        Application.DoEvents()
        If options.chkGoodJob.Checked Then
            snd.Stream = My.Resources.goodJob
            snd.PlaySync()
        End If
        If Not Me.ss.Items("statusIcon").Visible Then
            Me.ss.Items("statusIcon").Image = My.Resources.correct
            Me.ss.Items("statusIcon").Visible = True
        End If
    End Sub

    Private Sub soundBookName()
        If options.chkBook.Checked Then
            ' Only keys that start with "Matthew" get a spoken book name.
            If currentKey.StartsWith("Matthew") Then
                snd.Stream = My.Resources.matthew
                snd.PlaySync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the sound for 1 to 80 into snd without playing it; other numbers match no case and
    ''' leave snd.Stream unchanged.
    ''' </summary>
    Private Sub soundNumber(number As Integer)
        Select Case number
            Case 1
                snd.Stream = My.Resources._001
            Case 2
                snd.Stream = My.Resources._002
            Case 3
                snd.Stream = My.Resources._003
            Case 4
                snd.Stream = My.Resources._004
            Case 5
                snd.Stream = My.Resources._005
            Case 6
                snd.Stream = My.Resources._006
            Case 7
                snd.Stream = My.Resources._007
            Case 8
                snd.Stream = My.Resources._008
            Case 9
                snd.Stream = My.Resources._009
            Case 10
                snd.Stream = My.Resources._010
            Case 11
                snd.Stream = My.Resources._011
            Case 12
                snd.Stream = My.Resources._012
            Case 13
                snd.Stream = My.Resources._013
            Case 14
                snd.Stream = My.Resources._014
            Case 15
                snd.Stream = My.Resources._015
            Case 16
                snd.Stream = My.Resources._016
            Case 17
                snd.Stream = My.Resources._017
            Case 18
                snd.Stream = My.Resources._018
            Case 19
                snd.Stream = My.Resources._019
            Case 20
                snd.Stream = My.Resources._020
            Case 21
                snd.Stream = My.Resources._021
            Case 22
                snd.Stream = My.Resources._022
            Case 23
                snd.Stream = My.Resources._023
            Case 24
                snd.Stream = My.Resources._024
            Case 25
                snd.Stream = My.Resources._025
            Case 26
                snd.Stream = My.Resources._026
            Case 27
                snd.Stream = My.Resources._027
            Case 28
                snd.Stream = My.Resources._028
            Case 29
                snd.Stream = My.Resources._029
            Case 30
                snd.Stream = My.Resources._030
            Case 31
                snd.Stream = My.Resources._031
            Case 32
                snd.Stream = My.Resources._032
            Case 33
                snd.Stream = My.Resources._033
            Case 34
                snd.Stream = My.Resources._034
            Case 35
                snd.Stream = My.Resources._035
            Case 36
                snd.Stream = My.Resources._036
            Case 37
                snd.Stream = My.Resources._037
            Case 38
                snd.Stream = My.Resources._038
            Case 39
                snd.Stream = My.Resources._039
            Case 40
                snd.Stream = My.Resources._040
            Case 41
                snd.Stream = My.Resources._041
            Case 42
                snd.Stream = My.Resources._042
            Case 43
                snd.Stream = My.Resources._043
            Case 44
                snd.Stream = My.Resources._044
            Case 45
                snd.Stream = My.Resources._045
            Case 46
                snd.Stream = My.Resources._046
            Case 47
                snd.Stream = My.Resources._047
            Case 48
                snd.Stream = My.Resources._048
            Case 49
                snd.Stream = My.Resources._049
            Case 50
                snd.Stream = My.Resources._050
            Case 51
                snd.Stream = My.Resources._051
            Case 52
                snd.Stream = My.Resources._052
            Case 53
                snd.Stream = My.Resources._053
            Case 54
                snd.Stream = My.Resources._054
            Case 55
                snd.Stream = My.Resources._055
            Case 56
                snd.Stream = My.Resources._056
            Case 57
                snd.Stream = My.Resources._057
            Case 58
                snd.Stream = My.Resources._058
            Case 59
                snd.Stream = My.Resources._059
            Case 60
                snd.Stream = My.Resources._060
            Case 61
                snd.Stream = My.Resources._061
            Case 62
                snd.Stream = My.Resources._062
            Case 63
                snd.Stream = My.Resources._063
            Case 64
                snd.Stream = My.Resources._064
            Case 65
                snd.Stream = My.Resources._065
            Case 66
                snd.Stream = My.Resources._066
            Case 67
                snd.Stream = My.Resources._067
            Case 68
                snd.Stream = My.Resources._068
            Case 69
                snd.Stream = My.Resources._069
            Case 70
                snd.Stream = My.Resources._070
            Case 71
                snd.Stream = My.Resources._071
            Case 72
                snd.Stream = My.Resources._072
            Case 73
                snd.Stream = My.Resources._073
            Case 74
                snd.Stream = My.Resources._074
            Case 75
                snd.Stream = My.Resources._075
            Case 76
                snd.Stream = My.Resources._076
            Case 77
                snd.Stream = My.Resources._077
            Case 78
                snd.Stream = My.Resources._078
            Case 79
                snd.Stream = My.Resources._079
            Case 80
                snd.Stream = My.Resources._080
        End Select
    End Sub

    Private Sub soundReference()
        If options.chkReference.Checked Then
            ' For "Matthew 5:3" the tokens are "Matthew 5" and "3": the chapter is the text after
            ' the last space, "5", and the verse is "3". Both strings are converted to Integer
            ' when passed to soundNumber.
            Dim tokens As String() = Me.currentKey.Split(":".ToCharArray)
            Dim verseNumber As String = tokens(1)
            Dim chapterNumber As String = tokens(0).Substring(tokens(0).LastIndexOf(" ") + 1)
            soundNumber(chapterNumber)
            snd.PlaySync()
            soundNumber(verseNumber)
            snd.PlaySync()
        End If
    End Sub

    ''' <summary>
    ''' Sends focus back to whichever input is active, so the display never holds keyboard focus.
    ''' </summary>
    Private Sub rtb_GotFocus(sender As Object, e As EventArgs) Handles rtb.GotFocus
        If txtWord.Visible Then
            txtWord.Focus()
        Else
            btnQuiz.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Running out of time for the first word adds one error, so the verse fails even if the filled
    ''' words would not, and then ends the verse as addMissingText does.
    ''' </summary>
    Private Sub tmrStart_Tick(sender As Object, e As EventArgs) Handles tmrStart.Tick
        If pbStart.Value = pbStart.Maximum Then
            Me.tmrStart.Stop()
            Me.tmrFinish.Stop()
            verseErrorCount += 1
            addMissingText()
            txtWord.Visible = False
            btnQuiz.Visible = True
            btnQuiz.Focus()
            Return
        End If
        pbStart.Value += 1
    End Sub

    ''' <summary>
    ''' Same as tmrStart_Tick, but for the whole-verse time limit.
    ''' </summary>
    Private Sub tmrFinish_Tick(sender As Object, e As EventArgs) Handles tmrFinish.Tick
        If pbFinish.Value = pbFinish.Maximum Then
            Me.tmrStart.Stop()
            Me.tmrFinish.Stop()
            verseErrorCount += 1
            addMissingText()
            txtWord.Visible = False
            btnQuiz.Visible = True
            btnQuiz.Focus()
            Return
        End If
        pbFinish.Value += 1
    End Sub

    Private Sub btnOptions_Click(sender As Object, e As EventArgs) Handles btnOptions.Click
        Me.tmrStart.Stop()
        Me.tmrFinish.Stop()
        ' Opening the options mid-verse fails the verse by counting an error, but addMissingText
        ' isn't called, so no stats are recorded.
        verseErrorCount += 1
        txtWord.Visible = False
        btnQuiz.Visible = True
        options.ShowDialog()
        setTitle()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the pool size in the verseCount item and hides it when the pool is empty.
    ''' </summary>
    Private Sub setTitle()
        If options.keyPool.Count = 0 Then
            Me.ss.Items("verseCount").Visible = False
        ElseIf options.keyPool.Count = 1 Then
            Me.ss.Items("verseCount").Text = "Quizzing from a pool of 1 verse"
            Me.ss.Items("verseCount").Visible = True
        Else
            Me.ss.Items("verseCount").Text = "Quizzing from a pool of " & options.keyPool.Count & " verses"
            Me.ss.Items("verseCount").Visible = True
        End If
    End Sub
End Class
