''' <summary>
''' Opens the main window on cleared settings and checks the labels and values that loading puts on
''' the phrase, browser and tools buttons and the prayer list.
''' </summary>
Public Class StartTests

    Public Sub New()
        ForgetSettings()
    End Sub

    <Fact>
    Public Sub LoadFillsTheMenusFromTheDataFiles()
        Dim form As Form1 = OpenForm()
        Try
            Assert.Equal("I need to use the bathroom", form.Phrases1Button.Text)
            Assert.Equal("Please close the door", form.Phrases9Button.Text)
            Assert.Equal("News", form.Browser1Button.Text)
            Assert.Equal("http://www.npr.org", form.BrowserControlValue12)
            Assert.Equal("Weather", form.Control1Button.Text)
            Assert.Equal("Calendar", form.Control6Button.Text)
            ' 25 prayers give indices 0 to 24, the range the prayer moves step through.
            Assert.Equal(25, form.PrayerListBox.Items.Count)
        Finally
            form.Close()
        End Try
    End Sub

End Class
