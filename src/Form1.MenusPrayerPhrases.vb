' Menu handling for the main form, built on a choose-then-confirm pattern: a command button only
' stores a pending command string, and a matching Go button later carries it out and clears it.
' The menu buttons set the AudioOn flag, call a Gaze setup routine for the target page, and switch
' TabControl1 to that page. The iPhone Go button turns its pending command into single characters
' written to SerialPort1. The prayer Go button moves the selection in PrayerListBox by one or ten
' rows, or to either end. Each phrase category button reads up to nine "label;path" lines from a
' numbered PhraseN.txt file in the application folder into the nine shared phrase buttons and the
' PhrasesPath fields.
Imports System.Speech
Imports System.Speech.Synthesis
Imports Tobii.EyeX.Framework
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns whatever ReadExisting finds in the port buffer, which may be an empty string when
    ''' nothing has arrived. A Nothing result becomes the text "nothing" plus CRLF. A read timeout
    ''' becomes an error message string instead of an exception, so callers always get text back.
    ''' Other exceptions, such as reading a closed port, are not caught and reach the caller.
    ''' </summary>
    Public Function ReceiveSerialData() As String
        ' Receive strings from a serial port.
        Dim Incoming As String
        Try
            Incoming = SerialPort1.ReadExisting

            If Incoming Is Nothing Then
                Return "nothing" + vbCrLf
            Else
                Return Incoming
            End If
        Catch ex As TimeoutException
            Return "Error: Serial Port read timed out."
        End Try
    End Function
    ''' <summary>
    ''' Acts on one received string. "]" shows a message box chosen by CurrentButtonName, and only
    ''' the two names tested here produce one. "[" and every other string do nothing. Any exception
    ''' is swallowed.
    ''' </summary>
    Private Sub ButtonClicks(ByVal ReceivedInfo As String)
        Try
            If ReceivedInfo = "]" Then
                If CurrentButtonName = "MainButton" Then
                    MessageBox.Show("Tivo Button")

                ElseIf CurrentButtonName = "PauseButton" Then
                    MessageBox.Show("Pause Button")

                End If
            ElseIf ReceivedInfo = "[" Then

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other menu buttons, Home calls no Gaze setup routine. It only turns AudioOn back
    ''' on and shows TabPage1.
    ''' </summary>
    Private Sub HomeButton_Click(sender As Object, e As EventArgs) Handles HomeButton.Click
        Try
            AudioOn = True
            TabControl1.SelectedTab = TabPage1
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends nothing on its own. It stores the pending command that IphoneGoButton_Click maps to a
    ''' serial character, and a later command button press overwrites it.
    ''' </summary>
    Private Sub MoveSelectButton_Click(sender As Object, e As EventArgs) Handles MoveSelectButton.Click
        Try
            IphoneCommand = "MOVESELECT"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Pending "SELECT", which IphoneGoButton_Click sends as a single "]".
    ''' </summary>
    Private Sub MakeSelectionButton_Click(sender As Object, e As EventArgs) Handles MakeSelectionButton.Click
        Try
            IphoneCommand = "SELECT"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Pending "SUPERSELECT", which IphoneGoButton_Click sends as "]" three times in a row.
    ''' </summary>
    Private Sub IphoneSelectButton_Click(sender As Object, e As EventArgs) Handles IphoneSelectButton.Click
        Try
            IphoneCommand = "SUPERSELECT"
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Pending "HOME", which IphoneGoButton_Click sends as "[".
    ''' </summary>
    Private Sub HomeScreenButton_Click(sender As Object, e As EventArgs) Handles HomeScreenButton.Click
        Try
            IphoneCommand = "HOME"
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Pending "SIRI", which IphoneGoButton_Click sends as "/".
    ''' </summary>
    Private Sub SiriButton_Click(sender As Object, e As EventArgs) Handles SiriButton.Click
        Try
            IphoneCommand = "SIRI"
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The Gaze setup call runs before the tab switch. If it throws, the message box appears and
    ''' the tab stays where it was, though AudioOn has already been set to True.
    ''' </summary>
    Private Sub KeyboardButton_Click(sender As Object, e As EventArgs) Handles KeyboardButton.Click
        Try
            AudioOn = True
            GazeKeyboard()
            TabControl1.SelectedTab = TabPage2
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The TiVo page, like the iPhone page, turns AudioOn off. The Keyboard, Speak, Pray, Tools and
    ''' Home buttons turn it on.
    ''' </summary>
    Private Sub TivoButton_Click(sender As Object, e As EventArgs) Handles TivoButton.Click
        Try
            AudioOn = False
            GazeTivo()
            TabControl1.SelectedTab = TabPage3
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the phrase page. The phrase buttons there keep whatever labels the most recently
    ''' loaded category file gave them.
    ''' </summary>
    Private Sub SpeakButton_Click(sender As Object, e As EventArgs) Handles SpeakButton.Click
        Try
            AudioOn = True
            GazePhrases()
            TabControl1.SelectedTab = TabPage5

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the prayer page, whose list PrayerGoButton_Click scrolls.
    ''' </summary>
    Private Sub PrayButton_Click(sender As Object, e As EventArgs) Handles PrayButton.Click
        Try
            AudioOn = True
            GazePrayer()
            TabControl1.SelectedTab = TabPage6
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the tools page after GazeControl, with audio on.
    ''' </summary>
    Private Sub ToolsButton_Click(sender As Object, e As EventArgs) Handles ToolsButton.Click
        Try
            AudioOn = True
            GazeControl()
            TabControl1.SelectedTab = TabPage7
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GazeIphone runs before AudioOn is cleared. If it throws, the message box shows, AudioOn
    ''' keeps its old value, and the tab does not change.
    ''' </summary>
    Private Sub IphoneButton_Click(sender As Object, e As EventArgs) Handles IphoneButton.Click
        Try
            GazeIphone()
            AudioOn = False
            TabControl1.SelectedTab = TabPage4
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the pending command to characters on the serial port. An empty or unrecognised command
    ''' writes nothing. If a Write throws, for example because the port is closed, the exception is
    ''' swallowed before the clear at the end, so the command stays pending and the next press
    ''' retries it.
    ''' </summary>
    Private Sub IphoneGoButton_Click(sender As Object, e As EventArgs) Handles IphoneGoButton.Click
        Try
            If IphoneCommand = "MOVESELECT" Then
                SerialPort1.Write("`")
            ElseIf IphoneCommand = "SELECT" Then
                SerialPort1.Write("]")
            ElseIf IphoneCommand = "HOME" Then
                SerialPort1.Write("[")
            ElseIf IphoneCommand = "SIRI" Then
                SerialPort1.Write("/")
            ElseIf IphoneCommand = "SUPERSELECT" Then
                ' SUPERSELECT repeats the SELECT character three times in a row, with no delay
                ' between writes.
                SerialPort1.Write("]")
                SerialPort1.Write("]")
                SerialPort1.Write("]")

            End If

            ' The command is cleared after a successful send, so pressing Go again does nothing
            ' until another command button is chosen.
            IphoneCommand = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores a pending prayer list move that PrayerGoButton_Click carries out and then clears. The
    ''' other three prayer buttons below work the same way.
    ''' </summary>
    Private Sub ScrollUpButton_Click(sender As Object, e As EventArgs) Handles ScrollUpButton.Click
        Try
            PrayerCommand = "SCROLLUP"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ScrollDownButton_Click(sender As Object, e As EventArgs) Handles ScrollDownButton.Click
        Try
            PrayerCommand = "SCROLLDOWN"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrayerTopButton_Click(sender As Object, e As EventArgs) Handles PrayerTopButton.Click
        Try
            PrayerCommand = "TOP"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrayerBottomButton_Click(sender As Object, e As EventArgs) Handles PrayerBottomButton.Click
        Try
            PrayerCommand = "BOTTOM"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves PrayerListBox.SelectedIndex according to PrayerCommand. The steps are ten rows when
    ''' there is room and one row near either end, so the selection never goes past the first or
    ''' last item.
    ''' </summary>
    Private Sub PrayerGoButton_Click(sender As Object, e As EventArgs) Handles PrayerGoButton.Click
        Try
            If PrayerCommand = "SCROLLUP" Then
                Dim CurrentSelection As Integer
                CurrentSelection = PrayerListBox.SelectedIndex
                ' The jump of ten needs an index above 10. Index 15 goes to 5, but index 10 only
                ' goes to 9, and index 0 or -1 (no selection) stays put.
                If CurrentSelection > 10 Then
                    PrayerListBox.SelectedIndex = CurrentSelection - 10
                ElseIf CurrentSelection > 0 Then
                    PrayerListBox.SelectedIndex = CurrentSelection - 1
                End If
            ElseIf PrayerCommand = "SCROLLDOWN" Then
                Dim CurrentSelection As Integer
                Dim Bottom As Integer
                CurrentSelection = PrayerListBox.SelectedIndex
                Bottom = PrayerListBox.Items.Count
                ' With 25 items, index 14 jumps to 24 and index 15 steps to 16. Index 24 is the
                ' last item and does not move. With no selection (-1), the first jump lands on 9.
                If CurrentSelection < Bottom - 10 Then
                    PrayerListBox.SelectedIndex = CurrentSelection + 10
                ElseIf CurrentSelection < Bottom - 1 Then
                    PrayerListBox.SelectedIndex = CurrentSelection + 1

                End If
            ElseIf PrayerCommand = "TOP" Then

                ' On an empty list this throws. The exception is swallowed and PrayerCommand is
                ' not cleared.
                PrayerListBox.SelectedIndex = 0

            ElseIf PrayerCommand = "BOTTOM" Then
                Dim CurrentSelection As Integer
                Dim Bottom As Integer
                CurrentSelection = PrayerListBox.SelectedIndex
                Bottom = PrayerListBox.Items.Count
                ' Count minus one is the last item. On an empty list this gives -1, which the
                ' ListBox takes as clearing the selection.
                PrayerListBox.SelectedIndex = Bottom - 1
            End If
            ' This clear is reached only when no exception occurred, so a failed move leaves its
            ' command pending for the next Go press.
            PrayerCommand = ""
        Catch ex As Exception

        End Try
    End Sub


    Private Sub PhrasesBathroomButton_Click(sender As Object, e As EventArgs) Handles PhrasesBathroomButton.Click
        Try
            Try
                Dim Cnt As Integer = 0
                Dim sDir As String = My.Application.Info.DirectoryPath
                ' The file is looked up next to the executable. A missing or unreadable file
                ' throws, and the exception is swallowed with no buttons changed. A failure part
                ' way through the file keeps the buttons already filled.
                Using sr As StreamReader = New StreamReader(sDir + "/Phrase1.txt")
                    Do While Not sr.EndOfStream
                        Cnt = Cnt + 1
                        Dim line As String = sr.ReadLine()
                        ' Split on ";" keeps any fields after the second, but they are ignored. A
                        ' line with no ";" (a blank line too) gets the path "0", so its button
                        ' speaks its label.
                        Dim Items() As String = (line & ";0").Split(";")
                        ' The line counter picks the button. For example, the third line "Hello"
                        ' becomes "Hello;0", splits to {"Hello", "0"}, and sets Phrases3Button's
                        ' text to "Hello" and PhrasesPath3 to "0".
                        If Cnt = 1 Then
                            Phrases1Button.Text = Items(0)
                            PhrasesPath1 = Items(1)
                        ElseIf Cnt = 2 Then
                            Phrases2Button.Text = Items(0)
                            PhrasesPath2 = Items(1)
                        ElseIf Cnt = 3 Then
                            Phrases3Button.Text = Items(0)
                            PhrasesPath3 = Items(1)
                        ElseIf Cnt = 4 Then
                            Phrases4Button.Text = Items(0)
                            PhrasesPath4 = Items(1)
                        ElseIf Cnt = 5 Then
                            Phrases5Button.Text = Items(0)
                            PhrasesPath5 = Items(1)
                        ElseIf Cnt = 6 Then
                            Phrases6Button.Text = Items(0)
                            PhrasesPath6 = Items(1)
                        ElseIf Cnt = 7 Then
                            Phrases7Button.Text = Items(0)
                            PhrasesPath7 = Items(1)
                        ElseIf Cnt = 8 Then
                            Phrases8Button.Text = Items(0)
                            PhrasesPath8 = Items(1)
                        ElseIf Cnt = 9 Then
                            Phrases9Button.Text = Items(0)
                            PhrasesPath9 = Items(1)

                        End If
                    Loop
                End Using
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same loading as the first category, reading Phrase2.txt. There is one Try here instead of
    ''' two nested ones, but any failure is still swallowed.
    ''' </summary>
    Private Sub PhrasesFoodButton_Click(sender As Object, e As EventArgs) Handles PhrasesFoodButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            ' The folder and file name are joined with "/", which Windows file APIs accept
            ' alongside "\".
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase2.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    ' Adding ";0" makes sure there is always a second element. A line
                    ' "Water;w.wav" splits to {"Water", "w.wav", "0"}, and only the first two
                    ' elements are used.
                    Dim Items() As String = (line & ";0").Split(";")
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads Phrase3.txt into the same nine buttons and paths, with the same short-file and error
    ''' behaviour.
    ''' </summary>
    Private Sub PhrasesBodyButton_Click(sender As Object, e As EventArgs) Handles PhrasesBodyButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase3.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    Dim Items() As String = (line & ";0").Split(";")
                    ' Lines past the ninth fall through every branch and change nothing, although
                    ' the loop still reads them to the end.
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads Phrase4.txt, so the nine phrase buttons now show this category's labels.
    ''' </summary>
    Private Sub PhrasesGuestButton_Click(sender As Object, e As EventArgs) Handles PhrasesGuestButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            ' If this file is missing, the buttons keep the previous category's labels with no
            ' message shown.
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase4.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    Dim Items() As String = (line & ";0").Split(";")
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads Phrase5.txt using the same line-to-button rule.
    ''' </summary>
    Private Sub PhrasesFamilyButton_Click(sender As Object, e As EventArgs) Handles PhrasesFamilyButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            ' The StreamReader is closed by Using even when a line assignment throws part way
            ' through.
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase5.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    Dim Items() As String = (line & ";0").Split(";")
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads Phrase6.txt.
    ''' </summary>
    Private Sub PhrasesGrandkidsButton_Click(sender As Object, e As EventArgs) Handles PhrasesGrandkidsButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase6.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    ' A blank line becomes ";0", which gives an empty label and the path "0".
                    Dim Items() As String = (line & ";0").Split(";")
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads Phrase7.txt, the last of the category files.
    ''' </summary>
    Private Sub PhrasesOtherButton_Click(sender As Object, e As EventArgs) Handles PhrasesOtherButton.Click
        Try

            Dim Cnt As Integer = 0
            Dim sDir As String = My.Application.Info.DirectoryPath
            Using sr As StreamReader = New StreamReader(sDir + "/Phrase7.txt")
                Do While Not sr.EndOfStream
                    Cnt = Cnt + 1
                    Dim line As String = sr.ReadLine()
                    Dim Items() As String = (line & ";0").Split(";")
                    ' Each matching line overwrites both the button text and its path field
                    ' together, so a button's label and path always come from the same line of the
                    ' same file.
                    If Cnt = 1 Then
                        Phrases1Button.Text = Items(0)
                        PhrasesPath1 = Items(1)
                    ElseIf Cnt = 2 Then
                        Phrases2Button.Text = Items(0)
                        PhrasesPath2 = Items(1)
                    ElseIf Cnt = 3 Then
                        Phrases3Button.Text = Items(0)
                        PhrasesPath3 = Items(1)
                    ElseIf Cnt = 4 Then
                        Phrases4Button.Text = Items(0)
                        PhrasesPath4 = Items(1)
                    ElseIf Cnt = 5 Then
                        Phrases5Button.Text = Items(0)
                        PhrasesPath5 = Items(1)
                    ElseIf Cnt = 6 Then
                        Phrases6Button.Text = Items(0)
                        PhrasesPath6 = Items(1)
                    ElseIf Cnt = 7 Then
                        Phrases7Button.Text = Items(0)
                        PhrasesPath7 = Items(1)
                    ElseIf Cnt = 8 Then
                        Phrases8Button.Text = Items(0)
                        PhrasesPath8 = Items(1)
                    ElseIf Cnt = 9 Then
                        Phrases9Button.Text = Items(0)
                        PhrasesPath9 = Items(1)

                    End If
                Loop
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Records which phrase button was chosen and captures its path now. Loading a different
    ''' category afterwards reassigns PhrasesPath1 to a new string but does not change
    ''' PhrasesCommandPath. Unlike the iPhone and prayer commands, nothing in these handlers clears
    ''' PhrasesCommand.
    ''' </summary>
    Private Sub Phrases1Button_Click(sender As Object, e As EventArgs) Handles Phrases1Button.Click
        Try
            PhrasesCommand = "Phrases1"
            PhrasesCommandPath = PhrasesPath1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as button 1, taking the path loaded from the current file's second line.
    ''' </summary>
    Private Sub Phrases2Button_Click(sender As Object, e As EventArgs) Handles Phrases2Button.Click
        Try
            PhrasesCommand = "Phrases2"
            PhrasesCommandPath = PhrasesPath2
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the path from the third line of the current category file.
    ''' </summary>
    Private Sub Phrases3Button_Click(sender As Object, e As EventArgs) Handles Phrases3Button.Click
        Try
            PhrasesCommand = "Phrases3"
            PhrasesCommandPath = PhrasesPath3
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the path from the fourth line.
    ''' </summary>
    Private Sub Phrases4Button_Click(sender As Object, e As EventArgs) Handles Phrases4Button.Click
        Try
            PhrasesCommand = "Phrases4"
            PhrasesCommandPath = PhrasesPath4
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes the path from the fifth line.
    ''' </summary>
    Private Sub Phrases5Button_Click(sender As Object, e As EventArgs) Handles Phrases5Button.Click
        Try
            PhrasesCommand = "Phrases5"
            PhrasesCommandPath = PhrasesPath5
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes the path from the sixth line.
    ''' </summary>
    Private Sub Phrases6Button_Click(sender As Object, e As EventArgs) Handles Phrases6Button.Click
        Try
            PhrasesCommand = "Phrases6"
            PhrasesCommandPath = PhrasesPath6
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes the path from the seventh line.
    ''' </summary>
    Private Sub Phrases7Button_Click(sender As Object, e As EventArgs) Handles Phrases7Button.Click
        Try
            PhrasesCommand = "Phrases7"
            PhrasesCommandPath = PhrasesPath7
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes the path from the eighth line.
    ''' </summary>
    Private Sub Phrases8Button_Click(sender As Object, e As EventArgs) Handles Phrases8Button.Click
        Try
            PhrasesCommand = "Phrases8"
            PhrasesCommandPath = PhrasesPath8
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes the path from the ninth line, the last one any category file can set.
    ''' </summary>
    Private Sub Phrases9Button_Click(sender As Object, e As EventArgs) Handles Phrases9Button.Click
        Try
            PhrasesCommand = "Phrases9"
            PhrasesCommandPath = PhrasesPath9
        Catch ex As Exception

        End Try

    End Sub

End Class
