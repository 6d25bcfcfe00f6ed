Imports quiz

''' <summary>
''' The rules that frmQuiz.updateRtf grades a typed word by.
''' </summary>
Public Class GradingRulesTests
    ''' <summary>
    ''' "blessed" at length 3 shows cutting and at 7 padding with "0"; in "god’s" the apostrophe is
    ''' skipped, and "ashcraft" shows h not separating the two 2-coded letters.
    ''' </summary>
    <Theory>
    <InlineData("robert", 6, "r16300")>
    <InlineData("blessed", 7, "b423000")>
    <InlineData("blessed", 3, "b42")>
    <InlineData("abfpvcgjkqsxzdtlmnr", 7, "a123456")>
    <InlineData("tymczak", 7, "t522000")>
    <InlineData("ashcraft", 8, "a2613000")>
    <InlineData("pfister", 7, "p236000")>
    <InlineData("god’s", 5, "g3200")>
    Sub SoundexCodesTheLettersByGroup(word As String, length As Integer, code As String)
        Assert.Equal(code, cSoundex.translate(word, length))
    End Sub

    ''' <summary>
    ''' "ca" to "abc" is 3, not 2, because this alignment never edits a swapped pair again; the last
    ''' row caps kitten/sitting's 3 at max + 1 = 2.
    ''' </summary>
    <Theory>
    <InlineData("kitten", "sitting", 10, 3)>
    <InlineData("abcd", "acbd", 10, 1)>
    <InlineData("ca", "abc", 10, 3)>
    <InlineData("kitten", "sitting", 1, 2)>
    Sub DistanceCountsEachEditOnceUpToTheCap(a As String, b As String, max As Integer, distance As Integer)
        Assert.Equal(distance, cDamerauLevenshtein.distance(a, b, max))
    End Sub
End Class
