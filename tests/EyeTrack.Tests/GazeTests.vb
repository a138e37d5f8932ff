' Gaze through the eye-tracker stand-in: the pointer rests on a button as the eyes would.
Public Class GazeTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the Biivo registry
    ''' settings of earlier runs removed.
    ''' </summary>
    Public Sub New()
        ForgetSettings()
    End Sub

    <Fact>
    Public Sub DwellOnMenuOpensItsScreenAndLettersType()
        Dim form As Form1 = OpenForm()
        Try
            Dim said As String = SpeechDuring(
                Sub()
                    ' 700 ms is the dwell these tests use to select; resting on the menu button is
                    ' expected to switch to the keyboard tab.
                    Dwell(form.KeyboardButton, 700)
                    Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
                    Dwell(form.KeyboardHButton, 700)
                    Dwell(form.KeyboardIButton, 700)
                End Sub)
            Assert.Equal("hi", form.KeyboardTB.Text)
            Assert.Contains("speech: H button", said)
            ' Once the pointer has moved from H to I, H's text colour is expected back to black,
            ' while I, still looked at, keeps another colour.
            Assert.Equal(Color.Black, form.KeyboardHButton.ForeColor)
            Assert.NotEqual(Color.Black, form.KeyboardIButton.ForeColor)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PointerLeavingBeforeTheDwellTimeSelectsNothing()
        Dim form As Form1 = OpenForm()
        Try
            form.KeyboardButton.PerformClick()
            ' 150 ms is well under the 700 ms that selects elsewhere, so nothing is typed and no
            ' button stays current.
            Dwell(form.KeyboardHButton, 150)
            LookAway(form)
            Pump(600)
            Assert.Equal("", form.KeyboardTB.Text)
            Assert.Equal("", form.CurrentButtonName)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LeavingAButtonStopsItsAnnouncement()
        Dim form As Form1 = OpenForm()
        Try
            form.KeyboardButton.PerformClick()
            Dwell(form.KeyboardHButton, 700)
            LookAway(form)
            ' Speech is captured only after the pointer has left H, so a button announcement here
            ' would be one that kept running.
            Dim said As String = SpeechDuring(Sub() Pump(600))
            Assert.DoesNotContain("button", said)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ButtonsOfAScreenThatWasLeftNoLongerReact()
        Dim form As Form1 = OpenForm()
        Try
            Dwell(form.KeyboardButton, 700)
            Dwell(form.PrayButton, 700)
            Assert.Same(form.TabPage6, form.TabControl1.SelectedTab)
            ' The keyboard tab is shown by code, not by gaze, so its buttons are visible but
            ' belong to a screen that was left.
            form.TabControl1.SelectedTab = form.TabPage2
            Dwell(form.KeyboardAButton, 700)
            Assert.Equal("", form.KeyboardTB.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SoundButtonTurnsSpeechOffAndOn()
        Dim form As Form1 = OpenForm()
        Try
            Dim said As String = SpeechDuring(
                Sub()
                    Dwell(form.AudioButton, 700)
                    Pump(400)
                End Sub)
            Assert.False(form.AudioOn)
            Assert.EndsWith("speech: Audio Off" & Environment.NewLine, said)
            ' Looking away first makes the second dwell a fresh entry onto the button.
            LookAway(form)
            said = SpeechDuring(Sub() Dwell(form.AudioButton, 700))
            Assert.True(form.AudioOn)
            Assert.StartsWith("speech: Audio On", said)
        Finally
            form.Close()
        End Try
    End Sub

End Class
