Public Class GazeTests

    <Fact>
    Public Sub DwellOnMenuOpensItsScreenAndLettersType()
        Dim form As Form1 = OpenForm()
        Try
            Dim said As String = SpeechDuring(
                Sub()
                    Dwell(form.KeyboardButton, 700)
                    Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
                    Dwell(form.KeyboardHButton, 700)
                    Dwell(form.KeyboardIButton, 700)
                End Sub)
            Console.WriteLine(said)
            Assert.Equal("hi", form.KeyboardTB.Text)
            Assert.Contains("speech: H button", said)
        Finally
            form.Close()
        End Try
    End Sub

End Class
