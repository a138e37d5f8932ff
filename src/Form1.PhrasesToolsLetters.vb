' Handles three panels of the form: spoken phrases, spoken or played control commands, and the
' start of an on-screen letter keyboard. The phrase and control panels work in two steps. A
' selection stores a command and a path in form fields, then a Go button either passes text to
' speechtts (path "0") or plays a clip from the Sounds folder under the application's base
' directory. Category buttons fill six control slots from semicolon-delimited text files,
' replacing each slot's caption, ControlValN and ControlPathN. Slot buttons and fixed-command
' buttons copy those values into ControlCommand and ControlCommandPath for ControlGo to act on.
' Letter keys append to KeyboardTB and then call WordGetter, and every handler swallows its
' exceptions, so a failure leaves state as it stood at the failing statement.
Imports System.IO
Imports System.Threading.Thread
Imports System

Imports System.Windows.Forms
Imports System.Media
Imports Tobii.EyeX.Framework

Imports System.Net.Sockets

Imports System.Speech
Imports System.Speech.Synthesis

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts on the phrase chosen earlier. PhrasesCommand names one of nine phrase buttons, and
    ''' PhrasesCommandPath picks speech ("0") or a clip. A PhrasesCommand outside "Phrases1" to
    ''' "Phrases9", including an empty one, matches no branch, so nothing is said or played and both
    ''' fields are left as they are. Speech uses the caption on the chosen phrase button. A clip is
    ''' looked up in the Sounds folder under the application's base directory.
    ''' </summary>
    Private Sub PhrasesGoButton_Click(sender As Object, e As EventArgs) Handles PhrasesGoButton.Click
        Try
            ' Each branch tests PhrasesCommandPath for the literal "0". Any other value, even an
            ' empty string, takes the clip branch.
            If (PhrasesCommand = "Phrases1") Then
                If (PhrasesCommandPath = "0") Then

                    ' Speaks the caption the button shows now, so changing the button's text
                    ' changes what is said. Clearing PhrasesCommand makes the next Go match no
                    ' branch, so it stays silent until a phrase is chosen again.
                    speechtts.Speak(Phrases1Button.Text)
                    PhrasesCommand = ""
                Else
                    ' The clip name comes from PhrasesPath1, not from PhrasesCommandPath, which
                    ' only picks the branch. PhrasesCommand is kept here, so after the reset below
                    ' a second Go speaks the caption. Example: with command "Phrases1" and a
                    ' non-"0" path, the first Go plays the clip, the second speaks
                    ' Phrases1Button.Text and clears the command, and the third does nothing.
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath1)
                End If
                ' Reached after either branch, but only if Speak or Play returned without
                ' throwing. A failure jumps to the empty Catch and leaves the path as it was, so
                ' the same branch is taken again next time.
                PhrasesCommandPath = "0"

            ElseIf (PhrasesCommand = "Phrases2") Then
                ' Phrases2 to Phrases9 repeat the Phrases1 steps with their own button and
                ' PhrasesPath field, so a change to how one phrase behaves has to be made in all
                ' nine branches.
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases2Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath2)
                End If

                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases3") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases3Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath3)
                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases4") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases4Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath4)
                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases5") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases5Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath5)
                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases6") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases6Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath6)

                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases7") Then

                If (PhrasesCommandPath = "0") Then

                    speechtts.Speak(Phrases7Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath7)

                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases8") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases8Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath8)
                End If
                PhrasesCommandPath = "0"
            ElseIf (PhrasesCommand = "Phrases9") Then
                If (PhrasesCommandPath = "0") Then
                    speechtts.Speak(Phrases9Button.Text)
                    PhrasesCommand = ""
                Else
                    My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + PhrasesPath9)
                End If
                PhrasesCommandPath = "0"
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills the six control slots from ControlUtilities.txt in the application folder. Each line
    ''' is label;value;path: the label becomes the caption of the button for that line number, the
    ''' value is the text Go speaks, and the path is "0" to speak or a clip name under Sounds to
    ''' play. Only the first six lines are used. A file with fewer lines leaves the remaining slots
    ''' as the previous category left them. Nothing is cleared first, so a load that fails partway
    ''' shows a mix of old and new slots.
    ''' </summary>
    Private Sub ControlUtilitiesButton_Click(sender As Object, e As EventArgs) Handles ControlUtilitiesButton.Click
        Try
            Try
                ' counter is the 1-based line number and selects the slot. It keeps counting past
                ' six, but only lines one to six match a branch.
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                ' The file name is joined to the folder with a forward slash, which Windows path
                ' handling accepts. If the file is missing, the constructor throws, the inner
                ' Catch swallows it, and all six slots keep the previous category's values.
                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlUtilities.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        ' Splitting on ';' means a label or value cannot contain a semicolon, and
                        ' any fourth field is ignored. A line with fewer than three fields throws
                        ' at the first missing index. Fields already assigned on that line stay
                        ' set, as do all earlier lines, and no later line is read. Example:
                        ' "Lamp;Turn the lamp on." sets Control1Button.Text and ControlVal1, then
                        ' fails on words(2), so ControlPath1 keeps its old value.
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            ' Example: "Lamp;Turn the lamp on.;0" gives slot 1 the caption Lamp,
                            ' the value "Turn the lamp on." for Go to speak, and path "0" so Go
                            ' speaks rather than plays.
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ControlPath1 = words(2)
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = words(2)
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = words(2)
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = words(2)
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = words(2)
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = words(2)
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same line format and slot rules as the utilities loader, reading ControlMusic.txt. A third
    ''' field other than "0" makes Go play that name from the Sounds folder instead of speaking the
    ''' value.
    ''' </summary>
    Private Sub ControlMusicButton_Click(sender As Object, e As EventArgs) Handles ControlMusicButton.Click
        Try
            Try
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlMusic.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ControlPath1 = words(2)
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = words(2)
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = words(2)
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = words(2)
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = words(2)
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = words(2)
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads ControlFun.txt into the six slots with the same line format. A shorter file leaves the
    ''' later buttons showing captions from whichever category was loaded before, and pressing one
    ''' still selects that older value.
    ''' </summary>
    Private Sub ControlFunButton_Click(sender As Object, e As EventArgs) Handles ControlFunButton.Click
        Try
            Try
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlFun.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ControlPath1 = words(2)
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = words(2)
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = words(2)
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = words(2)
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = words(2)
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = words(2)
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads ControlNews.txt with the same per-line rules. It has a single Try, but the outcome on
    ''' error matches the other loaders: the error is swallowed and whatever was assigned before it
    ''' stays.
    ''' </summary>
    Private Sub ControlNewsButton_Click(sender As Object, e As EventArgs) Handles ControlNewsButton.Click
        Try

            Dim counter As Integer = 0
            Dim line As String
            Dim ControlFolder As String = My.Application.Info.DirectoryPath

            Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlNews.txt")
                While (Not sr.EndOfStream)
                    counter = counter + 1
                    line = sr.ReadLine()
                    Dim words() As String
                    words = line.Split(";"c)
                    If (counter = 1) Then
                        Control1Button.Text = words(0)
                        ControlVal1 = words(1)
                        ControlPath1 = words(2)
                    ElseIf (counter = 2) Then
                        Control2Button.Text = words(0)
                        ControlVal2 = words(1)
                        ControlPath2 = words(2)
                    ElseIf (counter = 3) Then
                        Control3Button.Text = words(0)
                        ControlVal3 = words(1)
                        ControlPath3 = words(2)
                    ElseIf (counter = 4) Then
                        Control4Button.Text = words(0)
                        ControlVal4 = words(1)
                        ControlPath4 = words(2)
                    ElseIf (counter = 5) Then
                        Control5Button.Text = words(0)
                        ControlVal5 = words(1)
                        ControlPath5 = words(2)
                    ElseIf (counter = 6) Then
                        Control6Button.Text = words(0)
                        ControlVal6 = words(1)
                        ControlPath6 = words(2)
                    End If
                End While
            End Using


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads ControlCommunicate.txt. The file name does not follow the button's name, so the two
    ''' have to be kept in step by hand.
    ''' </summary>
    Private Sub ControlCommButton_Click(sender As Object, e As EventArgs) Handles ControlCommButton.Click
        Try
            Try
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlCommunicate.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ControlPath1 = words(2)
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = words(2)
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = words(2)
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = words(2)
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = words(2)
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = words(2)
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads ControlControl.txt into the six slots. All category loaders write the same ControlValN
    ''' and ControlPathN fields. A selection made before switching category stays in ControlCommand,
    ''' but pressing a slot afterwards picks up the new category's values.
    ''' </summary>
    Private Sub ControlControlButton_Click(sender As Object, e As EventArgs) Handles ControlControlButton.Click
        Try
            Try
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlControl.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ControlPath1 = words(2)
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = words(2)
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = words(2)
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = words(2)
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = words(2)
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = words(2)
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlOtherButton_Click(sender As Object, e As EventArgs) Handles ControlOtherButton.Click
        Try
            Try
                Dim counter As Integer = 0
                Dim line As String
                Dim ControlFolder As String = My.Application.Info.DirectoryPath

                ' Lines here need only "label;value", and a third field is ignored. Every
                ' ControlPath is set to "0", so Go speaks these values.
                Using sr As StreamReader = New StreamReader(ControlFolder & "/ControlOther.txt")
                    While (Not sr.EndOfStream)
                        counter = counter + 1
                        line = sr.ReadLine()
                        Dim words() As String
                        ' A line with only a label still fails at words(1) and stops the load, as
                        ' in the other loaders.
                        words = line.Split(";"c)
                        If (counter = 1) Then
                            Control1Button.Text = words(0)
                            ControlVal1 = words(1)
                            ' Forcing "0" also overwrites any clip path left in this slot by an
                            ' earlier category.
                            ControlPath1 = "0"
                        ElseIf (counter = 2) Then
                            Control2Button.Text = words(0)
                            ControlVal2 = words(1)
                            ControlPath2 = "0"
                        ElseIf (counter = 3) Then
                            Control3Button.Text = words(0)
                            ControlVal3 = words(1)
                            ControlPath3 = "0"
                        ElseIf (counter = 4) Then
                            Control4Button.Text = words(0)
                            ControlVal4 = words(1)
                            ControlPath4 = "0"
                        ElseIf (counter = 5) Then
                            Control5Button.Text = words(0)
                            ControlVal5 = words(1)
                            ControlPath5 = "0"
                        ElseIf (counter = 6) Then
                            Control6Button.Text = words(0)
                            ControlVal6 = words(1)
                            ControlPath6 = "0"
                        End If
                    End While
                End Using


            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Control1Button_Click(sender As Object, e As EventArgs) Handles Control1Button.Click
        Try
            ' Selecting only stores the value and path, and nothing is spoken until
            ' ControlGoButton is pressed. The value is the second field of the matching line in
            ' the category file loaded last.
            ControlCommand = ControlVal1
            ' The path is copied with the value so Go later knows whether to speak ControlVal1 or
            ' play ControlPath1. Both fields are overwritten by every category load.
            ControlCommandPath = ControlPath1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slots 2 to 6 follow slot 1. Each copies its own value and path fields and replaces any
    ''' earlier selection, including a fixed command.
    ''' </summary>
    Private Sub Control2Button_Click(sender As Object, e As EventArgs) Handles Control2Button.Click
        Try
            ControlCommand = ControlVal2
            ControlCommandPath = ControlPath2
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Control3Button_Click(sender As Object, e As EventArgs) Handles Control3Button.Click
        Try
            ControlCommand = ControlVal3
            ControlCommandPath = ControlPath3
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Control4Button_Click(sender As Object, e As EventArgs) Handles Control4Button.Click
        Try
            ControlCommand = ControlVal4
            ControlCommandPath = ControlPath4
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Control5Button_Click(sender As Object, e As EventArgs) Handles Control5Button.Click
        Try
            ControlCommand = ControlVal5
            ControlCommandPath = ControlPath5
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Control6Button_Click(sender As Object, e As EventArgs) Handles Control6Button.Click
        Try
            ControlCommand = ControlVal6
            ControlCommandPath = ControlPath6
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlStopButton_Click(sender As Object, e As EventArgs) Handles ControlStopButton.Click
        Try
            ' The fixed command text starts with the smart speaker's wake word. It is spoken only
            ' through Go.
            ControlCommand = "Alexa, stop."
            ' Setting the path to "0" also cancels a clip chosen earlier from a slot, so Go speaks
            ' this text instead.
            ControlCommandPath = "0"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlVolUpButton_Click(sender As Object, e As EventArgs) Handles ControlVolUpButton.Click
        Try
            ' Like the stop command, this is spoken only through Go.
            ControlCommand = "Alexa, turn the volume up."
            ControlCommandPath = "0"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as volume up. The command text replaces any pending selection.
    ''' </summary>
    Private Sub ControlVolDownButton_Click(sender As Object, e As EventArgs) Handles ControlVolDownButton.Click
        Try
            ControlCommand = "Alexa, turn the volume down."
            ControlCommandPath = "0"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A fixed reply spoken through Go. Like the other fixed buttons, it forces the speak branch by
    ''' setting the path to "0".
    ''' </summary>
    Private Sub ControlYesButton_Click(sender As Object, e As EventArgs) Handles ControlYesButton.Click
        Try
            ControlCommand = "Yes."
            ControlCommandPath = "0"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlNoButton_Click(sender As Object, e As EventArgs) Handles ControlNoButton.Click
        Try
            ControlCommand = "No."
            ControlCommandPath = "0"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlGoButton_Click(sender As Object, e As EventArgs) Handles ControlGoButton.Click
        Try
            ' The choice between speaking and playing, and the clip name, both come from
            ' ControlCommandPath, the path of the button that set ControlCommand.
            If (ControlCommandPath = "0") Then

                ' Clearing ControlCommand means a second Go passes empty text to Speak instead of
                ' repeating the phrase. Example: slot 2 with a clip path: the first Go plays the
                ' clip, the second speaks ControlVal2, and the third speaks empty text. The phrase
                ' Go differs here, since it stays silent once its command is cleared.
                speechtts.Speak(ControlCommand)
                ControlCommand = ""
            Else
                ' Play with only a file name uses the default background mode, which returns while
                ' the clip is still sounding. The reset below therefore runs at once, not after
                ' the sound ends.
                My.Computer.Audio.Play(System.AppDomain.CurrentDomain.BaseDirectory + "\Sounds\" + ControlCommandPath)

                ' This line runs only if Play returned without throwing. A clip that fails leaves
                ' ControlCommandPath unchanged, so each later Go retries the same clip. After a
                ' clip that plays, the next Go speaks ControlCommand, which is not cleared on this
                ' branch.
                ControlCommandPath = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Appends to the end of the text box wherever the caret is. WordGetter is called after the
    ''' append on every key press, so each call happens once the text already holds the new letter.
    ''' </summary>
    Private Sub KeyboardAButton_Click(sender As Object, e As EventArgs) Handles KeyboardAButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "a"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The method name's casing differs from the control's. Visual Basic names are not
    ''' case-sensitive, and the Handles clause alone ties this method to KeyboardBButton.
    ''' </summary>
    Private Sub KeyboardbButton_Click(sender As Object, e As EventArgs) Handles KeyboardBButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "b"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardcButton_Click(sender As Object, e As EventArgs) Handles KeyboardCButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "c"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboarddButton_Click(sender As Object, e As EventArgs) Handles KeyboardDButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "d"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardeButton_Click(sender As Object, e As EventArgs) Handles KeyboardEButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "e"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardfButton_Click(sender As Object, e As EventArgs) Handles KeyboardFButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "f"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardgButton_Click(sender As Object, e As EventArgs) Handles KeyboardGButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "g"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardhButton_Click(sender As Object, e As EventArgs) Handles KeyboardHButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "h"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' If WordGetter throws, the letter has already been added to KeyboardTB, and the empty Catch
    ''' hides the error.
    ''' </summary>
    Private Sub KeyboardiButton_Click(sender As Object, e As EventArgs) Handles KeyboardIButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "i"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardjButton_Click(sender As Object, e As EventArgs) Handles KeyboardJButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "j"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardkButton_Click(sender As Object, e As EventArgs) Handles KeyboardKButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "k"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardlButton_Click(sender As Object, e As EventArgs) Handles KeyboardLButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "l"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardmButton_Click(sender As Object, e As EventArgs) Handles KeyboardMButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "m"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardnButton_Click(sender As Object, e As EventArgs) Handles KeyboardNButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "n"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardoButton_Click(sender As Object, e As EventArgs) Handles KeyboardOButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "o"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardpButton_Click(sender As Object, e As EventArgs) Handles KeyboardPButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "p"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardqButton_Click(sender As Object, e As EventArgs) Handles KeyboardQButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "q"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardrButton_Click(sender As Object, e As EventArgs) Handles KeyboardRButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "r"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeyboardsButton_Click(sender As Object, e As EventArgs) Handles KeyboardSButton.Click
        Try
            KeyboardTB.Text = KeyboardTB.Text + "s"
            WordGetter()
        Catch ex As Exception
        End Try
    End Sub
End Class
