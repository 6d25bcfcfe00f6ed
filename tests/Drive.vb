Imports System.Reflection

''' <summary>
''' Reaches the forms the way the program does: events are raised through the controls' own
''' protected On... methods, so the forms' handlers run as they do for a user.
''' </summary>
Module Drive
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Sub Raise(target As Object, eventName As String, e As EventArgs)
        target.GetType().GetMethod("On" & eventName, Members, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Sub Click(target As Object)
        Raise(target, "Click", EventArgs.Empty)
    End Sub

    Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Members).GetValue(target)
    End Function

    Function OptionsOf(quiz As quiz.frmQuiz) As quiz.frmOptions
        Return Field(quiz, "options")
    End Function

    ''' <summary>
    ''' Shows the dialog as frmQuiz does, modal, does what a user does in it, and closes it. A failure
    ''' is thrown after the dialog has closed, not into its message loop.
    ''' </summary>
    Sub WhileShown(dialog As Form, action As Action)
        Dim failure As Exception = Nothing
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick, Sub()
                                    ticker.Stop()
                                    Try
                                        action()
                                    Catch ex As Exception
                                        failure = ex
                                    Finally
                                        dialog.Close()
                                    End Try
                                End Sub
        ticker.Start()
        dialog.ShowDialog()
        ticker.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>
    ''' Settings at their defaults, with these verse keys stored as selected.
    ''' </summary>
    Sub ResetSettings(Optional selectedVerses As String = "")
        quiz.My.MySettings.Default.Reset()
        quiz.My.MySettings.Default.selectedVerses = selectedVerses
    End Sub
End Module
