Public Class RulesTests

    ''' <summary>The vowels that stand only as the capital first letter of one of the words, for example the A of "Apple".</summary>
    Private Shared Function VowelsOnlyInCapitals(words As IEnumerable(Of String)) As String
        Return String.Concat(words.Where(Function(w) "AEIOU".Contains(w(0)) AndAlso Not w.Substring(1).Contains(Char.ToLowerInvariant(w(0)))).
                             Select(Function(w) w(0)).Distinct().OrderBy(Function(c) c))
    End Function

    <Fact>
    Sub SingleplayerCluesCountAVowelOnlyInTheCapitalFirstLetter()
        Ui.Run(Sub()
                   Forms.Form1 = Nothing
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.singleButton.PerformClick()
                   Dim game = Forms.Form1
                   Dim seen As New HashSet(Of String)
                   For i = 1 To 2000
                       game.resetButton.PerformClick()
                       game.revealButton.PerformClick()
                       Assert.Equal(CluesOf(game.mainWordLabel.Text), CluesOn(game))
                       seen.Add(game.mainWordLabel.Text)
                   Next
                   Assert.Equal("AEIOU", VowelsOnlyInCapitals(seen))
                   game.mainMenu.PerformClick()
               End Sub)
    End Sub

    ''' <summary>
    ''' Challenge shows no word, so a player finds it from the clues: a word whose clues are wrong is
    ''' never found.
    ''' </summary>
    <Fact>
    Sub ChallengePicksFromTheFirstWordAndItsCluesCountAVowelOnlyInTheCapital()
        Ui.Run(Sub()
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.Button2.PerformClick()
                   Dim game = Forms.ChallengeForm
                   Dim seen As New HashSet(Of String)
                   For i = 1 To 2000
                       game.restartButton.PerformClick()
                       seen.UnionWith(Candidates(game))
                   Next
                   Assert.Contains(CStr(Forms.WordListForm.wordListBox.Items(0)), seen)
                   Assert.Equal("AEIOU", VowelsOnlyInCapitals(seen))
                   Forms.ChallengeForm = Nothing
               End Sub)
    End Sub
End Class
