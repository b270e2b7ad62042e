Imports Xunit

Public Class form1Tests
    ''' <summary>
    ''' Builds and shows a form so its controls are visible and the click can fire, enters the noun
    ''' "toad", the given adjective and the verb "kick", then clicks the insult button; callers
    ''' dispose the form through Using.
    ''' </summary>
    Private Shared Function DoIt(adjective As String) As form1
        Dim form As New form1()
        form.Show()
        form.txtN.Text = "toad"
        form.txtA.Text = adjective
        form.txtV.Text = "kick"
        form.cmdInsult.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Expects "an" before an adjective starting with a vowel in either case ("ugly", "Angry") and
    ''' "a" otherwise ("big").
    ''' </summary>
    <Theory>
    <InlineData("ugly", "How would you like to kick an ugly toad?")>
    <InlineData("big", "How would you like to kick a big toad?")>
    <InlineData("Angry", "How would you like to kick an Angry toad?")>
    Public Sub DoItPicksTheArticleByTheAdjectivesFirstLetter(adjective As String, insult As String)
        Using form As form1 = DoIt(adjective)
            Assert.Equal(insult, form.txtOut.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnteringNounAdjectiveOrVerbClearsTheInsult()
        Using form As form1 = DoIt("ugly")
            For Each box As TextBox In {form.txtN, form.txtA, form.txtV}
                ' Each pass refills the output by clicking, checks it is nonempty, then moves
                ' focus into one box and expects the output to be cleared.
                form.cmdInsult.Focus()
                form.cmdInsult.PerformClick()
                Assert.NotEqual("", form.txtOut.Text)
                box.Focus()
                Assert.Equal("", form.txtOut.Text)
            Next
        End Using
    End Sub
End Class
