''' <summary>
''' Tests the quiz window Form2 as it is opened from the main window's buttons. Each test registers
''' a driver with Ui.WhenQuizShows before clicking, because the button opens the quiz modally and
''' the driver can only run from Ui's timer inside that modal loop. The driver picks the question
''' count with Ui.Begin and reads the current question through Ui.Asked. It answers by typing into
''' TextBox1 and pressing Enter or Button1. Expected answers come from main.pays_infos, so the tests
''' follow the data rather than fixed capitals, and Ui.Messages gathers the text of each message box
''' Ui answered.
''' </summary>
Public Class QuizTests

    ''' <summary>
    ''' The Keys codes are turned into characters because OnKeyPress carries a Char, so Enter and
    ''' Escape arrive as characters 13 and 27.
    ''' </summary>
    Private Const Enter As Char = ChrW(Keys.Enter)
    Private Const Escape As Char = ChrW(Keys.Escape)

    ''' <summary>
    ''' This looks up a country by its capital, at index 0 of its entry. First throws if no entry
    ''' has that capital, and it picks the earliest entry if two share one.
    ''' </summary>
    Private Shared Function CountryOf(main As PaysDuMonde.Form1, capital As String) As String
        Return main.pays_infos.First(Function(entry) entry.Value(0) = capital).Key
    End Function

    <Fact>
    Public Sub CapitalsQuizScoresAndEndsWithAMessage()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' shown keeps the quiz after the driver returns, so that the test can check,
                   ' once the button's click returns, that the window was disposed.
                   Dim shown As PaysDuMonde.Form2 = Nothing
                   Ui.WhenQuizShows(Sub(quiz)
                                        shown = quiz
                                        Ui.Begin(quiz, 2)
                                        Assert.StartsWith("Quel est la capitale de ", quiz.Label1.Text)
                                        ' The answer is upper-cased to show that matching ignores
                                        ' case. Asked strips the question wording and " ?" to
                                        ' leave the country.
                                        quiz.TextBox1.Text = main.pays_infos(Ui.Asked(quiz))(0).ToUpper()
                                        Ui.PressKey(quiz.TextBox1, Enter)
                                        Assert.Equal("Bravo, bonne réponse.", quiz.ToolStripStatusLabel1.Text)
                                        Assert.Equal("Score : 1/1", quiz.ToolStripStatusLabel2.Text)

                                        ' The capital is read before answering, because an answer
                                        ' moves Label1 on to the next question.
                                        Dim capital = main.pays_infos(Ui.Asked(quiz))(0)
                                        quiz.TextBox1.Text = "Lyon"
                                        ' Button1 submits here, where Enter did before, so both
                                        ' ways of answering are covered. A wrong answer raises
                                        ' only the total: 1/1 becomes 1/2.
                                        quiz.Button1.PerformClick()
                                        Assert.Equal("Le bonne réponse était " & capital, quiz.ToolStripStatusLabel1.Text)
                                        Assert.Equal("Score : 1/2", quiz.ToolStripStatusLabel2.Text)
                                        ' That was the last question: a message gives the score and the window closes.
                                        Assert.Equal({"Vous avez fini l'entrainement." & vbCrLf & "Vous avez eu 1/2."}, Ui.Messages)
                                        ' If the window were still open, Ui would close it after
                                        ' the driver, so checking Visible here is what shows that
                                        ' the quiz closed itself.
                                        Assert.False(quiz.Visible)
                                    End Sub)
                   ' The click returns only after the modal quiz has closed, so the checks below
                   ' see the window after the driver has run.
                   main.Button1.PerformClick()
                   ' The main window is usable again, and the closed quiz window is disposed.
                   Assert.True(main.Enabled)
                   Assert.True(shown.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountriesQuizScoresARightAndAWrongAnswer()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.WhenQuizShows(Sub(quiz)
                                        Ui.Begin(quiz, 3)
                                        ' This button opens the reverse quiz, which names a
                                        ' capital and expects its country, found with CountryOf.
                                        Assert.StartsWith("Quel est le pays de ", quiz.Label1.Text)
                                        quiz.TextBox1.Text = CountryOf(main, Ui.Asked(quiz))
                                        quiz.Button1.PerformClick()
                                        Assert.Equal("Bravo, bonne réponse.", quiz.ToolStripStatusLabel1.Text)
                                        Assert.Equal("Score : 1/1", quiz.ToolStripStatusLabel2.Text)

                                        ' The second answer is wrong and is sent with Enter, the
                                        ' reverse of the capitals test.
                                        Dim country = CountryOf(main, Ui.Asked(quiz))
                                        quiz.TextBox1.Text = "Lyon"
                                        Ui.PressKey(quiz.TextBox1, Enter)
                                        Assert.Equal("Le bonne réponse était " & country, quiz.ToolStripStatusLabel1.Text)
                                        Assert.Equal("Score : 1/2", quiz.ToolStripStatusLabel2.Text)
                                    End Sub)
                   main.Button2.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub FlagsQuizShowsEachAskedCountrysFlagOnce()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.WhenQuizShows(Sub(quiz)
                                        ' The flag quiz can ask about every country, 197 of them,
                                        ' the same count the main list holds.
                                        Assert.Equal(197, quiz.NumericUpDown1.Maximum)
                                        Ui.Begin(quiz, 197)
                                        Dim asked As New List(Of String)
                                        For i = 1 To 197
                                            ' A flag question names no country, so the asked
                                            ' country is read by reflection from Form2's private
                                            ' field pays before each answer.
                                            Dim country = CStr(GetType(PaysDuMonde.Form2).GetField("pays", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(quiz))
                                            asked.Add(country)
                                            Assert.Equal("De quel pays est ce drapeau ?", quiz.Label1.Text)
                                            Assert.True(quiz.PictureBox1.Image IsNot Nothing, "No flag for " & country)
                                            ' The shown picture must have the size of that
                                            ' country's image in the main window's ImageList2,
                                            ' which is keyed by country name.
                                            Assert.Equal(main.ImageList2.Images(country).Size, quiz.PictureBox1.Image.Size)
                                            ' Only the first answer is right, and "?" fails every
                                            ' later one. So the score ends at 1/197, and the
                                            ' second question reports its own country as the right
                                            ' answer.
                                            quiz.TextBox1.Text = If(i = 1, country, "?")
                                            Ui.PressKey(quiz.TextBox1, Enter)
                                            If i = 1 Then Assert.Equal("Score : 1/1", quiz.ToolStripStatusLabel2.Text)
                                            If i = 2 Then Assert.Equal("Le bonne réponse était " & country, quiz.ToolStripStatusLabel1.Text)
                                        Next
                                        Assert.Equal("Score : 1/197", quiz.ToolStripStatusLabel2.Text)
                                        ' Having 197 distinct countries over 197 questions means
                                        ' none was asked twice.
                                        Assert.Equal(197, asked.Distinct().Count())
                                    End Sub)
                   main.Button3.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ContinentQuizAsksOnlyThatContinentAndCapsTheCount()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.WhenQuizShows(Sub(quiz)
                                        ' Océanie has 16 countries, fewer than the 30 offered at first.
                                        Assert.Equal(16, quiz.NumericUpDown1.Maximum)
                                        Assert.Equal(16, quiz.NumericUpDown1.Value)
                                        ' 16 questions, the maximum, asks every Océanie country
                                        ' once.
                                        Ui.Begin(quiz, 16)
                                        Dim asked As New List(Of String)
                                        For i = 1 To 16
                                            asked.Add(Ui.Asked(quiz))
                                            quiz.TextBox1.Text = "?"
                                            Ui.PressKey(quiz.TextBox1, Enter)
                                        Next
                                        ' Index 3 of each pays_infos entry is the continent, and
                                        ' each asked country must have Océanie there.
                                        Assert.All(asked, Sub(country) Assert.Equal("Océanie", main.pays_infos(country)(3)))
                                        Assert.Equal(16, asked.Distinct().Count())
                                        ' After the 16th answer the quiz closed itself, with no
                                        ' help from Ui.
                                        Assert.False(quiz.Visible)
                                    End Sub)
                   main.Button9.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub AnswersMatchWithoutCaseAccentsOrPunctuationAndBySynonym()
        ' The form is built directly from two strings and never shown, only so that its public
        ' Compare can be called. Using disposes it.
        Using quiz As New PaysDuMonde.Form2({"capitales", "tous"})
            ' Compare takes the typed answer and then the expected one. Hyphens match spaces, and
            ' case and accents are ignored, but a different word still fails. An empty answer
            ' against a Nothing expectation returns False rather than throwing.
            Assert.True(quiz.Compare("port au prince", "Port-au-Prince"))
            Assert.True(quiz.Compare("guinee bissau", "Guinée-Bissau"))
            Assert.True(quiz.Compare("ETATS UNIS", "États-Unis"))
            Assert.False(quiz.Compare("Port Louis", "Port-au-Prince"))
            Assert.False(quiz.Compare("", Nothing))
        End Using

        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.WhenQuizShows(Sub(countries)
                                        ' Setting the count to its maximum asks about every
                                        ' country in this quiz, 35 of them, as the final message
                                        ' confirms.
                                        Ui.Begin(countries, CInt(countries.NumericUpDown1.Maximum))
                                        Dim synonyms = 0
                                        For i = 1 To CInt(countries.NumericUpDown1.Maximum)
                                            Dim country = CountryOf(main, Ui.Asked(countries))
                                            ' main.synonymes maps a country to another accepted
                                            ' spelling. Typing that spelling instead of the name
                                            ' must still score, so the result stays 35/35.
                                            If main.synonymes.ContainsKey(country) Then
                                                countries.TextBox1.Text = main.synonymes(country)
                                                synonyms += 1
                                            Else
                                                countries.TextBox1.Text = country
                                            End If
                                            Ui.PressKey(countries.TextBox1, Enter)
                                        Next
                                        ' "Etats-Unis" and "République Dominicaine" were accepted too.
                                        Assert.Equal(2, synonyms)
                                        ' Single also checks that exactly one message box
                                        ' appeared, the end-of-quiz message.
                                        Assert.Contains("Vous avez eu 35/35.", Ui.Messages.Single())
                                    End Sub)
                   main.Button7.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub EscapeAsksAndOuiClosesTheQuiz()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.WhenQuizShows(Sub(quiz)
                                        Ui.Begin(quiz, 3)
                                        ' Ui's box timer gives each message box the result held in
                                        ' Answer. No leaves the quiz running and Yes stops it.
                                        Ui.Answer = DialogResult.No
                                        Ui.PressKey(quiz.TextBox1, Escape)
                                        ' Only one box, the confirmation, has appeared before the
                                        ' Yes.
                                        Assert.Equal({"Voulez-vous vraiment arrêter l'entrainement ?"}, Ui.Messages)
                                        Assert.True(quiz.Visible)
                                        Ui.Answer = DialogResult.Yes
                                        Ui.PressKey(quiz.TextBox1, Escape)
                                        Assert.False(quiz.Visible)
                                    End Sub)
                   main.Button13.PerformClick()
               End Sub)
    End Sub

End Class
