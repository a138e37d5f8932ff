' The menus that the data files beside the program fill: phrases, tools, keyboard words, prayers.
Public Class MenuTests

    Public Sub New()
        ForgetSettings()
    End Sub

    <Fact>
    Public Sub PhraseCategoryFillsNineButtonsAndGoSpeaksOrPlays()
        Dim file As String = DataFile("Phrase1.txt")
        Dim shipped As String = IO.File.ReadAllText(file)
        ' Keeps the first eight lines and makes the ninth a bare "Water" with no other field; the
        ' text read on the line above is written back in Finally.
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(file).Take(8).Concat({"Water"}))
        Dim form As Form1 = OpenForm()
        Try
            ' Right after load, which reads the rewritten file, the ninth path is expected to be
            ' "0".
            Assert.Equal("0", form.PhrasesPath9)
            form.SpeakButton.PerformClick()
            form.PhrasesOtherButton.PerformClick()
            Assert.Equal("Yes", form.Phrases1Button.Text)
            Assert.Equal("Thank you", form.Phrases9Button.Text)
            Assert.Equal("thankyou.wav", form.PhrasesPath9)
            ' The clip named in the data file must exist in the Sounds folder under the test's
            ' base directory.
            Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sounds", form.PhrasesPath9)))

            form.Phrases1Button.PerformClick()
            Assert.Contains("speech: Yes", SpeechDuring(Sub() form.PhrasesGoButton.PerformClick()))

            form.Phrases9Button.PerformClick()
            ' Go on a button with a clip is expected to speak nothing; afterwards the command path
            ' reads "0" while the command still names Phrases9.
            Assert.Equal("", SpeechDuring(Sub() form.PhrasesGoButton.PerformClick()))
            Assert.Equal("0", form.PhrasesCommandPath)
            Assert.Equal("Phrases9", form.PhrasesCommand)

            form.PhrasesBathroomButton.PerformClick()
            form.Phrases9Button.PerformClick()
            ' The bare "Water" line from the rewritten Phrase1.txt is what the Bathroom category
            ' puts on its ninth button.
            Assert.Contains("speech: Water", SpeechDuring(Sub() form.PhrasesGoButton.PerformClick()))
        Finally
            IO.File.WriteAllText(file, shipped)
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ToolsCategoryFillsSixButtonsAndGoSpeaksTheCommand()
        Dim file As String = DataFile("ControlNews.txt")
        Dim shipped As String = IO.File.ReadAllText(file)
        Dim form As Form1 = OpenForm()
        Try
            form.ToolsButton.PerformClick()
            form.ControlMusicButton.PerformClick()
            Assert.Equal("Country", form.Control1Button.Text)
            Assert.Equal("Next Song", form.Control6Button.Text)
            form.Control2Button.PerformClick()
            ' Go speaks the picked entry's command, not its label: Classical sends "Alexa, play
            ' classical music.".
            Assert.Contains("speech: Alexa, play classical music.", SpeechDuring(Sub() form.ControlGoButton.PerformClick()))

            ' Go plays the clip of the button picked, each time, and speaks the others.
            IO.File.WriteAllText(file, "One;Alexa, one.;thankyou.wav" & vbLf & "Two;Alexa, two.;0" & vbLf)
            ' The file was rewritten after load, so News must read it again on this click for
            ' "Two" to appear; lines take the form name;command;clip, with "0" for no clip.
            form.ControlNewsButton.PerformClick()
            form.Control2Button.PerformClick()
            Assert.Contains("speech: Alexa, two.", SpeechDuring(Sub() form.ControlGoButton.PerformClick()))
            ' Two passes show that the clip plays, and nothing is spoken, on every Go, not only
            ' the first.
            For Each attempt As Integer In {1, 2}
                form.Control1Button.PerformClick()
                Assert.Equal("", SpeechDuring(Sub() form.ControlGoButton.PerformClick()))
            Next
            form.Control1Button.PerformClick()
            ' Stop picked after Control1 replaces that choice, so Go speaks the stop command
            ' instead of playing the clip.
            form.ControlStopButton.PerformClick()
            Assert.Contains("speech: Alexa, stop.", SpeechDuring(Sub() form.ControlGoButton.PerformClick()))
            form.ControlOtherButton.PerformClick()
            ' In the Other category the first button carries "Alexa, help.".
            form.Control1Button.PerformClick()
            Assert.Contains("speech: Alexa, help.", SpeechDuring(Sub() form.ControlGoButton.PerformClick()))
        Finally
            IO.File.WriteAllText(file, shipped)
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LineWithoutItsFieldsStopsTheLoadKeepingTheLinesBefore()
        Dim file As String = DataFile("ControlFun.txt")
        Dim shipped As String = IO.File.ReadAllText(file)
        Dim form As Form1 = OpenForm()
        Try
            ' The second line lacks its clip field; the third line is well formed but comes after
            ' it.
            IO.File.WriteAllText(file, "Joke;Alexa, tell me a joke.;0" & vbLf & "Fact;Alexa, tell me a fun fact." & vbLf & "Trivia;Alexa, play trivia.;0" & vbLf)
            form.ToolsButton.PerformClick()
            ' Utilities is opened first so the buttons hold its labels before Fun loads over them.
            form.ControlUtilitiesButton.PerformClick()
            form.ControlFunButton.PerformClick()
            Assert.Equal("Joke", form.Control1Button.Text)
            Assert.Equal("Fact", form.Control2Button.Text)
            ' The short line still sets its label and command before the load stops.
            Assert.Equal("Alexa, tell me a fun fact.", form.ControlVal2)
            ' Button 3 keeps "Date", a label from before the Fun load, so the Trivia line after
            ' the short one was never read.
            Assert.Equal("Date", form.Control3Button.Text)
        Finally
            IO.File.WriteAllText(file, shipped)
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub KeyboardSuggestsWordsAndCommandsActOnGo()
        Dim form As Form1 = OpenForm()
        Try
            form.KeyboardButton.PerformClick()
            ' Types "go th", leaving "th" as the word being typed.
            For Each key As Button In {form.KeyboardGButton, form.KeyboardOButton, form.KeyboardSpaceButton, form.KeyboardTButton, form.KeyboardHButton}
                key.PerformClick()
            Next
            Dim words As Button() = {form.KeyboardWord1Button, form.KeyboardWord2Button, form.KeyboardWord3Button, form.KeyboardWord4Button, form.KeyboardWord5Button, form.KeyboardWord6Button}
            ' Six suggestions for "th", in this order, and each one shown.
            Assert.Equal({"the", "that", "they", "this", "there", "their"}, words.Select(Function(word) word.Text))
            Assert.All(words, Sub(word) Assert.True(word.Visible))

            form.KeyboardWord3Button.PerformClick()
            ' Picking "they" then Go replaces the partial "th" and adds a space: "go th" becomes
            ' "go they ".
            form.KeyboardGoButton.PerformClick()
            Assert.Equal("go they ", form.KeyboardTB.Text)

            form.KeyboardBackButton.PerformClick()
            ' Back then Go removes one character, here the trailing space.
            form.KeyboardGoButton.PerformClick()
            Assert.Equal("go they", form.KeyboardTB.Text)

            form.KeyboardSpeakButton.PerformClick()
            ' Speak then Go speaks the text and leaves it as it was.
            Assert.Contains("speech: go they", SpeechDuring(Sub() form.KeyboardGoButton.PerformClick()))

            form.KeyboardClearButton.PerformClick()
            form.KeyboardGoButton.PerformClick()
            Assert.Equal("", form.KeyboardTB.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrayerGoMovesTheSelection()
        Dim form As Form1 = OpenForm()
        Try
            form.PrayButton.PerformClick()
            Dim expected As New List(Of Integer)
            Dim seen As New List(Of Integer)
            ' Each pair is a button and the index expected after Go; with 25 prayers, Top gives 0
            ' and Bottom 24, Up steps 24→14→4 and then to 3, and Down steps 3→13→23 and stops at
            ' 24.
            For Each move In {Tuple.Create(form.PrayerTopButton, 0), Tuple.Create(form.PrayerBottomButton, 24),
                              Tuple.Create(form.ScrollUpButton, 14), Tuple.Create(form.ScrollUpButton, 4), Tuple.Create(form.ScrollUpButton, 3),
                              Tuple.Create(form.ScrollDownButton, 13), Tuple.Create(form.ScrollDownButton, 23), Tuple.Create(form.ScrollDownButton, 24)}
                move.Item1.PerformClick()
                form.PrayerGoButton.PerformClick()
                expected.Add(move.Item2)
                seen.Add(form.PrayerListBox.SelectedIndex)
            Next
            Assert.Equal(expected, seen)
        Finally
            form.Close()
        End Try
    End Sub

    ''' <summary>A data file beside the program, which a test may rewrite and then restores.</summary>
    Private Function DataFile(ByVal name As String) As String
        ' Data files sit next to Form1's assembly, the place the program loads them from.
        Return IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), name)
    End Function

End Class
