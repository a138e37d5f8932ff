' Drives an on-screen keyboard and an embedded web browser through clicks alone, using a two-step
' pattern: most command buttons only store a word in KeyboardCommand or BrowserCommand, and the
' matching Go button then carries it out and clears it. Letter and punctuation buttons write
' straight into KeyboardTB, and only the letter buttons then call WordGetter. Keyboard Go can
' clear or speak the text, send it character by character over SerialPort1, open it as a web
' address in WebBrowser1 on TabPage13, delete its last character, or swap its last word for the
' caption of one of six word buttons. Browser buttons navigate to stored addresses, click fixed
' points in the page, scroll through WebScrollNum, or step focus with Tab keystrokes, either by
' hand or from Timer3. Every handler that has a Try discards any exception it catches.
Imports System.IO.Ports
Imports System.Diagnostics.Process
Imports System.Speech.Synthesis
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each letter handler from here down to z appends one lowercase letter and then calls
    ''' WordGetter, so WordGetter always runs after KeyboardTB already holds the new letter.
    ''' </summary>
    Private Sub KeyboardtButton_Click(sender As Object, e As EventArgs) Handles KeyboardTButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "t"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboarduButton_Click(sender As Object, e As EventArgs) Handles KeyboardUButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "u"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardvButton_Click(sender As Object, e As EventArgs) Handles KeyboardVButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "v"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardwButton_Click(sender As Object, e As EventArgs) Handles KeyboardWButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "w"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardxButton_Click(sender As Object, e As EventArgs) Handles KeyboardXButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "x"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardyButton_Click(sender As Object, e As EventArgs) Handles KeyboardYButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "y"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardzButton_Click(sender As Object, e As EventArgs) Handles KeyboardZButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "z"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Speaking waits for Go. Since KeyboardCommand holds a single value, clicking another command
    ''' button before Go replaces this one.
    ''' </summary>
    Private Sub KeyboardSpeakButton_Click(sender As Object, e As EventArgs) Handles KeyboardSpeakButton.Click
        Try
            KeyboardCommand = "Speak"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Space and the punctuation buttons below append directly and, unlike the letters, do not call
    ''' WordGetter.
    ''' </summary>
    Private Sub KeyboardSpaceButton_Click(sender As Object, e As EventArgs) Handles KeyboardSpaceButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + " "
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardPeriodButton_Click(sender As Object, e As EventArgs) Handles KeyboardPeriodButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardCommaButton_Click(sender As Object, e As EventArgs) Handles KeyboardCommaButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + ","
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardQuestionButton_Click(sender As Object, e As EventArgs) Handles KeyboardQuestionButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "?"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Back, like Clear, Web and Phone, only takes effect when Go is clicked.
    ''' </summary>
    Private Sub KeyboardBackButton_Click(sender As Object, e As EventArgs) Handles KeyboardBackButton.Click
        Try
            KeyboardCommand = "Back"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardGoButton_Click(sender As Object, e As EventArgs) Handles KeyboardGoButton.Click
        Try
            ' Go dispatches on the stored command word. An empty or unknown value falls through
            ' every branch, including the nested Word3 to Word6 tests, so only the reset at the
            ' end runs.
            If KeyboardCommand = "Clear" Then
                KeyboardTB.Text = ""

            ElseIf KeyboardCommand = "Speak" Then
                speechtts.Speak(KeyboardTB.Text)

            ElseIf KeyboardCommand = "Web" Then 'Web Search
                Dim s As String = KeyboardTB.Text
                s = s.Trim()

                ' GazeBrowser opens the home page, so it comes first and the typed address
                ' replaces it.
                If s.Length > s.Replace("http://", "").Replace("https://", "").Length Then
                    GazeBrowser()
                    WebBrowser1.Navigate(s)
                    TabControl1.SelectedTab = TabPage13
                Else
                    If s.Length > s.Replace("www", "").Length Then
                        GazeBrowser()
                        WebBrowser1.Navigate("http://" + s)
                        TabControl1.SelectedTab = TabPage13
                    ElseIf s.Length > s.Replace("mail", "").Length Then
                        GazeBrowser()
                        WebBrowser1.Navigate("http://" + s)
                        TabControl1.SelectedTab = TabPage13

                    Else
                        GazeBrowser()
                        WebBrowser1.Navigate("http://www." + s + ".com")
                        TabControl1.SelectedTab = TabPage13

                    End If
                End If
            ElseIf KeyboardCommand = "Back" Then

                ' On non-empty text exactly one character is removed from the end, so "help"
                ' becomes "hel".
                Dim word As String
                word = KeyboardTB.Text
                ' On empty text the length is 0, and Strings.Left throws for the length -1. The
                ' Catch below then leaves the text unchanged and the "Back" command stays stored.
                KeyboardTB.Text = Strings.Left(word, word.Length - 1)
            ElseIf KeyboardCommand = "Phone" Then

                Dim myword As String
                myword = KeyboardTB.Text
                ' Characters go to SerialPort1 one at a time with a 200 ms pause after each, all
                ' on the UI thread, so the form stops responding for about 200 ms per character:
                ' "555" blocks for roughly 600 ms. If Write throws, the Catch drops the remaining
                ' characters and the reset below is skipped.
                For i As Integer = 0 To myword.Length - 1
                    SerialPort1.Write(CStr(myword.Chars(i)))
                    System.Threading.Thread.Sleep(200)
                Next

            ElseIf KeyboardCommand = "Word1" Then
                Dim typed As String = KeyboardTB.Text.Trim()
                Dim lastWord As String = typed.Split(" "c).Last
                KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord1Button.Text + " "

            ElseIf KeyboardCommand = "Word2" Then

                ' This is the same replacement using the second word button's caption; Word3 to
                ' Word6 below repeat it, each with its own button.
                Dim typed As String = KeyboardTB.Text.Trim()
                Dim lastWord As String = typed.Split(" "c).Last
                KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord2Button.Text + " "
            Else

                If KeyboardCommand = "Word3" Then
                    Dim typed As String = KeyboardTB.Text.Trim()
                    Dim lastWord As String = typed.Split(" "c).Last
                    KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord3Button.Text + " "
                ElseIf KeyboardCommand = "Word4" Then
                    Dim typed As String = KeyboardTB.Text.Trim()
                    Dim lastWord As String = typed.Split(" "c).Last
                    KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord4Button.Text + " "
                ElseIf KeyboardCommand = "Word5" Then
                    Dim typed As String = KeyboardTB.Text.Trim()
                    Dim lastWord As String = typed.Split(" "c).Last
                    KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord5Button.Text + " "
                ElseIf KeyboardCommand = "Word6" Then
                    Dim typed As String = KeyboardTB.Text.Trim()
                    Dim lastWord As String = typed.Split(" "c).Last
                    KeyboardTB.Text = typed.Substring(0, typed.Length - lastWord.Length) + KeyboardWord6Button.Text + " "
                End If
            End If
            ' This line is reached only when no exception was thrown. A failed command, such as
            ' Back on empty text or a Phone send that throws, therefore stays stored and runs
            ' again on the next Go.
            KeyboardCommand = ""
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardClearButton_Click(sender As Object, e As EventArgs) Handles KeyboardClearButton.Click
        Try
            KeyboardCommand = "Clear"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardWebButton_Click(sender As Object, e As EventArgs) Handles KeyboardWebButton.Click
        Try
            KeyboardCommand = "Web"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardPhoneButton_Click(sender As Object, e As EventArgs) Handles KeyboardPhoneButton.Click
        Try
            KeyboardCommand = "Phone"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardWord1Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord1Button.Click
        Try
            KeyboardCommand = "Word1"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardWord2Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord2Button.Click
        KeyboardCommand = "Word2"
    End Sub

    Private Sub KeyboardWord3Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord3Button.Click
        KeyboardCommand = "Word3"
    End Sub

    Private Sub KeyboardWord4Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord4Button.Click
        KeyboardCommand = "Word4"
    End Sub

    Private Sub KeyboardWord5Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord5Button.Click
        KeyboardCommand = "Word5"
    End Sub

    Private Sub KeyboardWord6Button_Click(sender As Object, e As EventArgs) Handles KeyboardWord6Button.Click
        KeyboardCommand = "Word6"
    End Sub

    ''' <summary>
    ''' Number buttons 1 to 12 store their number as text. Go maps each one to the matching
    ''' BrowserControlValue field and navigates there.
    ''' </summary>
    Private Sub Browser1Button_Click(sender As Object, e As EventArgs) Handles Browser1Button.Click
        Try
            BrowserCommand = "1"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser2Button_Click(sender As Object, e As EventArgs) Handles Browser2Button.Click
        Try
            BrowserCommand = "2"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser3Button_Click(sender As Object, e As EventArgs) Handles Browser3Button.Click
        Try
            BrowserCommand = "3"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser4Button_Click(sender As Object, e As EventArgs) Handles Browser4Button.Click
        Try
            BrowserCommand = "4"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser5Button_Click(sender As Object, e As EventArgs) Handles Browser5Button.Click
        Try
            BrowserCommand = "5"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser6Button_Click(sender As Object, e As EventArgs) Handles Browser6Button.Click
        Try
            BrowserCommand = "6"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser7Button_Click(sender As Object, e As EventArgs) Handles Browser7Button.Click
        Try
            BrowserCommand = "7"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser8Button_Click(sender As Object, e As EventArgs) Handles Browser8Button.Click
        Try
            BrowserCommand = "8"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser9Button_Click(sender As Object, e As EventArgs) Handles Browser9Button.Click
        Try
            BrowserCommand = "9"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser10Button_Click(sender As Object, e As EventArgs) Handles Browser10Button.Click
        Try
            BrowserCommand = "10"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser11Button_Click(sender As Object, e As EventArgs) Handles Browser11Button.Click
        Try
            BrowserCommand = "11"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Browser12Button_Click(sender As Object, e As EventArgs) Handles Browser12Button.Click
        Try
            BrowserCommand = "12"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Left, Middle and Right each choose one of three fixed points in the page, which Go then
    ''' clicks.
    ''' </summary>
    Private Sub BrowserLeftButton_Click(sender As Object, e As EventArgs) Handles BrowserLeftButton.Click
        Try
            BrowserCommand = "Left"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserMiddleButton_Click(sender As Object, e As EventArgs) Handles BrowserMiddleButton.Click
        Try
            BrowserCommand = "Middle"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserRightButton_Click(sender As Object, e As EventArgs) Handles BrowserRightButton.Click
        Try
            BrowserCommand = "Right"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserTopButton_Click(sender As Object, e As EventArgs) Handles BrowserTopButton.Click
        Try
            BrowserCommand = "Top"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserUpButton_Click(sender As Object, e As EventArgs) Handles BrowserUpButton.Click
        Try
            ' Up moves 25 pixels toward the top and clamps at 0. Only this handler applies a lower
            ' bound and none applies an upper one, so repeated Down or ScrollDown presses keep
            ' adding to WebScrollNum.
            WebScrollNum -= 25
            If WebScrollNum < 0 Then WebScrollNum = 0
            WebBrowser1.Document.Window.ScrollTo(0, WebScrollNum)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserDownButton_Click(sender As Object, e As EventArgs) Handles BrowserDownButton.Click
        Try
            WebScrollNum += 25
            WebBrowser1.Document.Window.ScrollTo(0, WebScrollNum)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserScrollDownButton_Click(sender As Object, e As EventArgs) Handles BrowserScrollDownButton.Click
        Try
            ' ScrollDown is the large step: 300 pixels per press, against 25 for Down.
            WebScrollNum += 300
            WebBrowser1.Document.Window.ScrollTo(0, WebScrollNum)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserGOButton_Click(sender As Object, e As EventArgs) Handles BrowserGoButton.Click
        Try
            WebBrowser1.Focus()

            If BrowserCommand = "1" Then
                ' Each numbered branch clears BrowserCommand only after Navigate returns, so a
                ' Navigate that throws leaves the number stored.
                WebBrowser1.Navigate(BrowserControlValue1)
                BrowserCommand = ""

            ElseIf BrowserCommand = "2" Then
                WebBrowser1.Navigate(BrowserControlValue2)
                BrowserCommand = ""

            ElseIf BrowserCommand = "3" Then
                WebBrowser1.Navigate(BrowserControlValue3)
                BrowserCommand = ""

            ElseIf BrowserCommand = "4" Then
                WebBrowser1.Navigate(BrowserControlValue4)
                BrowserCommand = ""

            ElseIf BrowserCommand = "5" Then
                WebBrowser1.Navigate(BrowserControlValue5)
                BrowserCommand = ""

            ElseIf BrowserCommand = "6" Then
                WebBrowser1.Navigate(BrowserControlValue6)
                BrowserCommand = ""

            ElseIf BrowserCommand = "7" Then
                WebBrowser1.Navigate(BrowserControlValue7)
                BrowserCommand = ""

            ElseIf BrowserCommand = "8" Then
                WebBrowser1.Navigate(BrowserControlValue8)
                BrowserCommand = ""

            ElseIf BrowserCommand = "9" Then
                WebBrowser1.Navigate(BrowserControlValue9)
                BrowserCommand = ""

            ElseIf BrowserCommand = "10" Then
                WebBrowser1.Navigate(BrowserControlValue10)
                BrowserCommand = ""

            ElseIf BrowserCommand = "11" Then
                WebBrowser1.Navigate(BrowserControlValue11)
                BrowserCommand = ""

            ElseIf BrowserCommand = "12" Then
                WebBrowser1.Navigate(BrowserControlValue12)
                BrowserCommand = ""

            ElseIf BrowserCommand = "Left" Then
                ' GetElementFromPoint takes document client coordinates. The three buttons use
                ' points 57, 166 and 286 pixels from the left, all 25 pixels down. If no element
                ' is under the point, el is Nothing, InvokeMember throws, and the command stays
                ' stored.
                Dim p As New Point(57, 25) 'left one
                Dim el As HtmlElement = WebBrowser1.Document.GetElementFromPoint(p)

                el.InvokeMember("click")
                BrowserCommand = ""

            ElseIf BrowserCommand = "Middle" Then
                Dim p As New Point(166, 25) 'middle one
                Dim el As HtmlElement = WebBrowser1.Document.GetElementFromPoint(p)

                el.InvokeMember("click")
                BrowserCommand = ""

            ElseIf BrowserCommand = "Right" Then
                Dim p As New Point(286, 25) 'Right one
                Dim el As HtmlElement = WebBrowser1.Document.GetElementFromPoint(p)

                el.InvokeMember("click")
                BrowserCommand = ""

                ' to return to the top of the page

            ElseIf BrowserCommand = "Top" Then
                ' Top scrolls to offset 1 rather than 0 and resets WebScrollNum, so later Up and
                ' Down steps count from there.
                WebScrollNum = 1
                WebBrowser1.Document.Window.ScrollTo(0, WebScrollNum)
                BrowserCommand = ""

            ElseIf BrowserCommand = "Scan" Then
                ' Scan toggles Timer3 and shows its state by color: light goldenrod yellow while
                ' scanning, light gray when stopped. The command is cleared before the toggle.
                BrowserCommand = ""
                If Timer3.Enabled Then
                    Timer3.Enabled = False
                    BrowserScanButton.BackColor = Color.LightGray
                Else
                    Timer3.Enabled = True
                    BrowserScanButton.BackColor = Color.LightGoldenrodYellow
                End If

            Else
                ' With no stored command, Go clicks whatever element has focus, which is where the
                ' Tab button or Timer3 scanning leaves it. Clearing first keeps BrowserCommand
                ' empty even when the click throws.
                BrowserCommand = ""
                Dim el As HtmlElement = WebBrowser1.Document.ActiveElement
                el.InvokeMember("click")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick moves focus in the page one step with a Tab keystroke. SendKeys targets the active
    ''' control, so WebBrowser1 is focused first to keep the key inside the browser.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            WebBrowser1.Focus()
            SendKeys.Send(vbTab)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserScanButton_Click(sender As Object, e As EventArgs) Handles BrowserScanButton.Click
        Try
            BrowserCommand = "Scan"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is a single manual step of the same Tab movement that Timer3 repeats.
    ''' </summary>
    Private Sub BrowserTabButton_Click(sender As Object, e As EventArgs) Handles BrowserTabButton.Click
        Try
            WebBrowser1.Focus()
            SendKeys.Send(vbTab)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            ' Pop-up windows are suppressed: WebBrowser1 navigates to whatever its status text
            ' holds, and then the new window is cancelled. If Navigate throws, Cancel is never set
            ' and the window opens.
            WebBrowser1.Navigate(WebBrowser1.StatusText)
            e.Cancel = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BrowserButton_Click(sender As Object, e As EventArgs) Handles BrowserButton.Click
        Try
            ' Opening the browser from here sets AudioOn, then shows the same tab the keyboard's
            ' Web command uses.
            AudioOn = True
            GazeBrowser()
            TabControl1.SelectedTab = TabPage13
        Catch ex As Exception
        End Try
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose, not from the finalizer. The
            ' Finally makes the base Form disposal run even when components.Dispose throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
