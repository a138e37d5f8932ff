' Builds the main form's startup state. At load it starts two background threads and fills the
' prayer list and the phrase, browser and control-utility buttons from text files beside the
' executable. It then registers nine main-menu buttons as gaze-aware with the eye tracker host,
' styles the audio button and lists the serial ports. The many public string fields hold each
' button's configured value, and the load code writes them by the button's position in its file.
' Every load step sits in its own Try, so a missing or malformed file stops only that group at the
' failing line and the later steps still run. GazeKeyboard moves gaze input to the on-screen
' keyboard by disposing the other behavior maps and filling BehaviorMap7, and every behavior in
' both maps calls OnGaze.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading


Imports System.Speech.Synthesis
Imports System.Speech.AudioFormat
Imports EyeXFramework
Imports EyeXFramework.Forms
Imports Tobii.EyeX.Framework
Imports Tobii.EyeX.Client
Imports Tobii.EyeX.Framework.Presentation

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Dim hostname As String = ""
    Dim portS As Int32 = 31339
    Dim receivedData As String = ""
    ''' <summary>
    ''' In Visual Basic the bound 128 is the last index, so this buffer holds 129 bytes, indexes 0
    ''' through 128.
    ''' </summary>
    Private sendbuff(128) As Byte
    Dim speechtts As New SpeechSynthesizer
    ''' <summary>
    ''' WithEvents lets methods declared with Handles EyeXHost receive the host's events; Form1_Load
    ''' connects it to BehaviorMap1 and starts it, and GazeKeyboard connects it to BehaviorMap7.
    ''' </summary>
    Private WithEvents EyeXHost As New FormsEyeXHost
    Private LastGazeInteractorID As String = String.Empty
    ''' <summary>
    ''' Added to a base dwell of 300 ms for main-menu and letter buttons, or 200 ms for the
    ''' keyboard's other keys. With the default 100 that gives 400 ms and 300 ms. The sum is fixed
    ''' when each behavior is created, so a later change to this value affects only behaviors added
    ''' afterwards.
    ''' </summary>
    Private GAZESPEED As Integer = 100
    Dim SelectedButtonText As String = ""


    'DOES APPLICATION SPEAK
    Public AudioOn As Boolean = True
    'DEFAULT IRCOMMAND IF NONE SELECTED
    Public IRCOMMAND As String = "IRCODE TIVO"
   
    'ZOOMCOMMAND
    Dim ZOOMNUM As Integer = 0


    'DISPLAY NETWORK ERRORS
    Public DisplayErrors As Boolean = False

    'GLOBAL VARIABLES USED IN MULTIPLE PLACES
    Public CurrentButtonName As String = ""
    Public IphoneCommand As String = ""
    Public PrayerCommand As String = ""
    Public PhrasesCommand As String = ""

    'CONTROL UTItLITY VARIABLES
    Public ControlVal1 As String = ""
    Public ControlVal2 As String = ""
    Public ControlVal3 As String = ""
    Public ControlVal4 As String = ""
    Public ControlVal5 As String = ""
    Public ControlVal6 As String = ""
    Public ControlPath1 As String = ""
    Public ControlPath2 As String = ""
    Public ControlPath3 As String = ""
    Public ControlPath4 As String = ""
    Public ControlPath5 As String = ""
    Public ControlPath6 As String = ""
    Public ControlCommand As String = ""
    Public ControlCommandPath As String = "0"

    'KEYBOARD VARIABLES
    Public KeyboardCommand As String = ""
    Public KeyboardSearch As String = ""

    'BROWSER VARIABLES
    Public WebScrollNum As Integer = 0
    Public BrowserCommand As String = ""

    Public BrowserLink As String = "http://www.foxnews.com"

    Public BrowserControlValue1 As String = ""
    Public BrowserControlValue2 As String = ""
    Public BrowserControlValue3 As String = ""
    Public BrowserControlValue4 As String = ""
    Public BrowserControlValue5 As String = ""
    Public BrowserControlValue6 As String = ""
    Public BrowserControlValue7 As String = ""
    Public BrowserControlValue8 As String = ""
    Public BrowserControlValue9 As String = ""
    Public BrowserControlValue10 As String = ""
    Public BrowserControlValue11 As String = ""
    Public BrowserControlValue12 As String = ""
    Public PhrasesPath1 As String = ""
    Public PhrasesPath2 As String = ""
    Public PhrasesPath3 As String = ""
    Public PhrasesPath4 As String = ""
    Public PhrasesPath5 As String = ""
    Public PhrasesPath6 As String = ""
    Public PhrasesPath7 As String = ""
    Public PhrasesPath8 As String = ""
    Public PhrasesPath9 As String = ""


    ''' <summary>
    ''' Starts as "0", which is the same path value a Phrase1.txt line without a ';' receives.
    ''' </summary>
    Public PhrasesCommandPath As String = "0"

    ''' <summary>
    ''' InitializeComponent creates the designer controls, and none of the buttons, list boxes or
    ''' maps that Form1_Load fills exist before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Step order matters here: the file-driven buttons get their text before the tracker starts
    ''' watching them, and GAZESPEED is read into BehaviorMap1's delays before CheckSpeed runs at
    ''' the end.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            ' CheckTivoConnection runs off the UI thread, and IsBackground means this thread does
            ' not keep the process alive once the form closes; SpeechTalker below is started the
            ' same way.
            Dim ThreadTV As Thread = New Thread(AddressOf CheckTivoConnection)
            ThreadTV.IsBackground = True
            ThreadTV.Start()

        Catch ex As Exception
            ' Thread startup errors go to ShowError with a "0:" prefix, the same prefix as the
            ' speech thread, while the button-styling step uses "1:".
            ShowError("0:" & ex.Message)
        End Try
        Try
            Dim ThreadSpeech As Thread = New Thread(AddressOf SpeechTalker)
            ThreadSpeech.IsBackground = True
            ThreadSpeech.Start()

        Catch ex As Exception
            ShowError("0:" & ex.Message)
        End Try
        'POPULATE FAVORITES LISTBOXES
        'Prayers
        Try
            Dim CurrentPath As String = My.Application.Info.DirectoryPath
            ' ReadAllLines loads the whole file and each line, blank ones included, becomes one
            ' list item in file order. If the file is missing, the exception is swallowed and the
            ' list keeps whatever items it already had.
            Dim PhraseLines() As String = System.IO.File.ReadAllLines(CurrentPath + "\PrayerList.txt")
            PrayerListBox.Items.AddRange(PhraseLines)

        Catch ex As Exception

        End Try
        'Websites
        Try
            ' The browser is disabled at load, and GazeKeyboard disables it again when the
            ' keyboard map is built.
            WebBrowser1.Enabled = False
        Catch ex As Exception

        End Try


        'Phrases
        Try
            ' Counts the lines read so far, so the Nth line fills the Nth button. The order of
            ' lines in the file is the order of buttons on screen. Windows file APIs accept the
            ' '/' separator used here as well as the '\' used for the prayer file.
            Dim count As Integer = 0

            Dim CurrentPath As String = My.Application.Info.DirectoryPath


            ' Phrase1.txt holds one "title;path" entry per line, and line N fills button N. Lines
            ' past the ninth are read but ignored. A line without a ';' gets the path "0", so
            ' its title is spoken. A missing file is swallowed and the buttons keep their
            ' designer text.
            Using fileReader As StreamReader = New StreamReader(CurrentPath + "/Phrase1.txt")
                While Not fileReader.EndOfStream
                    count += 1

                    Dim line As String = fileReader.ReadLine()
                    ' Example: "Hello;greet" becomes "Hello;greet;0" and gives title "Hello" with
                    ' path "greet", while "Hello" becomes "Hello;0" and gives path "0". A blank
                    ' line gives an empty title and path "0", and it still uses up a button slot.
                    Dim parts As String() = (line & ";0").Split(";"c)
                    If count = 1 Then

                        Phrases1Button.Text = parts(0) 'gets title
                        PhrasesPath1 = parts(1)
                    ElseIf count = 2 Then
                        Phrases2Button.Text = parts(0) 'gets title
                        PhrasesPath2 = parts(1)
                    ElseIf count = 3 Then
                        Phrases3Button.Text = parts(0) 'gets title
                        PhrasesPath3 = parts(1)
                    ElseIf count = 4 Then
                        Phrases4Button.Text = parts(0) 'gets title
                        PhrasesPath4 = parts(1)
                    ElseIf count = 5 Then
                        Phrases5Button.Text = parts(0) 'gets title
                        PhrasesPath5 = parts(1)
                    ElseIf count = 6 Then
                        Phrases6Button.Text = parts(0) 'gets title
                        PhrasesPath6 = parts(1)
                    ElseIf count = 7 Then
                        Phrases7Button.Text = parts(0) 'gets title
                        PhrasesPath7 = parts(1)
                    ElseIf count = 8 Then
                        Phrases8Button.Text = parts(0) 'gets title
                        PhrasesPath8 = parts(1)
                    ElseIf count = 9 Then
                        Phrases9Button.Text = parts(0) 'gets title
                        PhrasesPath9 = parts(1)
                    End If

                End While
            End Using
        Catch ex As Exception

        End Try

        'BROWSER DEFUALTS
        Try
            Dim count As Integer = 0

            Dim CurrentPath As String = My.Application.Info.DirectoryPath


            ' Same one-entry-per-line layout as Phrase1.txt with up to twelve buttons, but nothing
            ' is appended before Split, so every line must contain a ';'.
            Using fileReader As StreamReader = New StreamReader(CurrentPath + "/BrowserURLs.txt")
                While Not fileReader.EndOfStream
                    count += 1

                    Dim line As String = fileReader.ReadLine()
                    ' Example: "News;page" gives title "News" and value "page". A line with no
                    ' ';', or a blank line, splits into one part, so parts(1) throws. The Catch
                    ' below then swallows it, the earlier buttons keep what they got, and the
                    ' remaining lines are never read.
                    Dim parts As String() = line.Split(";"c)
                    If count = 1 Then

                        Browser1Button.Text = parts(0) 'gets title
                        BrowserControlValue1 = parts(1)
                    ElseIf count = 2 Then
                        Browser2Button.Text = parts(0) 'gets title
                        BrowserControlValue2 = parts(1)
                    ElseIf count = 3 Then
                        Browser3Button.Text = parts(0) 'gets title
                        BrowserControlValue3 = parts(1)
                    ElseIf count = 4 Then
                        Browser4Button.Text = parts(0) 'gets title
                        BrowserControlValue4 = parts(1)
                    ElseIf count = 5 Then
                        Browser5Button.Text = parts(0) 'gets title
                        BrowserControlValue5 = parts(1)
                    ElseIf count = 6 Then
                        Browser6Button.Text = parts(0) 'gets title
                        BrowserControlValue6 = parts(1)
                    ElseIf count = 7 Then
                        Browser7Button.Text = parts(0) 'gets title
                        BrowserControlValue7 = parts(1)
                    ElseIf count = 8 Then
                        Browser8Button.Text = parts(0) 'gets title
                        BrowserControlValue8 = parts(1)
                    ElseIf count = 9 Then
                        Browser9Button.Text = parts(0) 'gets title
                        BrowserControlValue9 = parts(1)
                    ElseIf count = 10 Then
                        Browser10Button.Text = parts(0) 'gets title
                        BrowserControlValue10 = parts(1)
                    ElseIf count = 11 Then
                        Browser11Button.Text = parts(0) 'gets title
                        BrowserControlValue11 = parts(1)
                    ElseIf count = 12 Then
                        Browser12Button.Text = parts(0) 'gets title
                        BrowserControlValue12 = parts(1)
                    End If

                End While
            End Using
        Catch ex As Exception

        End Try

        'CONTROL UTILITIES DEFUALTS
        Try
            Dim count As Integer = 0

            Dim CurrentPath As String = My.Application.Info.DirectoryPath


            ' Each line is "title;value;path" and fills one of six buttons; a seventh or later
            ' line is read but matches no branch.
            Using fileReader As StreamReader = New StreamReader(CurrentPath + "/ControlUtilities.txt")
                While Not fileReader.EndOfStream
                    count += 1

                    Dim line As String = fileReader.ReadLine()
                    ' Example: "Lamp;on;2" gives text "Lamp", value "on" and path "2". With only
                    ' two fields, the button text and value are set before parts(2) throws, so
                    ' that row is half filled and loading stops there.
                    Dim parts As String() = line.Split(";"c)
                    If count = 1 Then

                        Control1Button.Text = parts(0) 'gets title

                        ControlVal1 = parts(1)

                        ControlPath1 = parts(2)

                    ElseIf count = 2 Then
                        Control2Button.Text = parts(0) 'gets title

                        ControlVal2 = parts(1)
                        ControlPath2 = parts(2)

                    ElseIf count = 3 Then
                        Control3Button.Text = parts(0) 'gets title

                        ControlVal3 = parts(1)
                        ControlPath3 = parts(2)

                    ElseIf count = 4 Then
                        Control4Button.Text = parts(0) 'gets title

                        ControlVal4 = parts(1)
                        ControlPath4 = parts(2)

                    ElseIf count = 5 Then
                        Control5Button.Text = parts(0) 'gets title

                        ControlVal5 = parts(1)
                        ControlPath5 = parts(2)
                    ElseIf count = 6 Then
                        Control6Button.Text = parts(0) 'gets title

                        ControlVal6 = parts(1)
                        ControlPath6 = parts(2)
                    End If

                End While
            End Using
        Catch ex As Exception

        End Try

        ' The map is connected to the host before its buttons are added, and the host is started
        ' last. Failures in this block are written to the console rather than passed to ShowError.
        Try
            'CONNECT EYETRACKER
            EyeXHost.Connect(BehaviorMap1)


            ' Each of the nine main-menu buttons routes to OnGaze and waits 300 + GAZESPEED
            ' milliseconds of dwell, which is 400 ms with the default value.
            BehaviorMap1.Add(AudioButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(HomeButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(KeyboardButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(TivoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(IphoneButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(SpeakButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(PrayButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(ToolsButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap1.Add(BrowserButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})


            EyeXHost.Start()
        Catch ex As Exception
            Console.WriteLine("Load " & ex.Message)
        End Try


        'THE CODE BELOW SETS THE ROUND BUTTON, CUTS OUT THE CIRCLE ON MAIN MENU BACKGROUND
        Try
            ' Removing the border and making the back, mouse-over and mouse-down colours
            ' transparent lets the menu background show around the round button instead of a
            ' filled rectangle.
            MainButton.FlatStyle = FlatStyle.Flat
            AudioButton.FlatAppearance.BorderSize = 0

            AudioButton.FlatAppearance.MouseDownBackColor = Color.Transparent
            AudioButton.FlatAppearance.MouseOverBackColor = Color.Transparent
            AudioButton.BackColor = Color.Transparent

        Catch ex As Exception
            Call ShowError("1:" & ex.Message)
        End Try

        Try
            ' Timer1 is switched off and comPORT cleared before the ports are listed. Any
            ' exception here is swallowed, so a failure while listing ports also skips
            ' CheckSerialConnection and CheckSpeed.
            Timer1.Enabled = False

            comPORT = ""
            ' Adds each port name the system reports, for example COM3; on a machine with no
            ' serial ports the combo stays empty.
            For Each port As String In My.Computer.Ports.SerialPortNames
                NameCombo.Items.Add(port)
            Next
            Call CheckSerialConnection()

            ' Runs last, after BehaviorMap1's delays were already computed from GAZESPEED above.
            Call CheckSpeed()
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Disposes six other behavior maps, each in its own Try so one failed Dispose does not stop
    ''' the rest, then connects BehaviorMap7 and registers the keyboard buttons. BehaviorMap1 is
    ''' left untouched.
    ''' </summary>
    Private Sub GazeKeyboard()

        ' The outer Try swallows any failure from Connect or an Add without a message. Buttons
        ' added before the failure keep their behavior, and the ones after it get none.
        Try

            Try
                BehaviorMap4.Dispose()

            Catch ex As Exception

            End Try
            Try

                BehaviorMap5.Dispose()
            Catch ex As Exception

            End Try
            Try

                BehaviorMap2.Dispose()
            Catch ex As Exception

            End Try
            Try

                BehaviorMap3.Dispose()
            Catch ex As Exception

            End Try
            Try
                BehaviorMap6.Dispose()
            Catch ex As Exception

            End Try

            Try

                ' The browser is disabled before BehaviorMap8 is disposed in the same Try, so it
                ' ends up disabled even if that Dispose throws.
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception

            End Try

            'THIS SETS THE KEYBOARD BEHAVIOR MAP

            EyeXHost.Connect(BehaviorMap7)

            ' The 26 letter keys use the longer 300 + GAZESPEED dwell, which is 400 ms with the
            ' default value.
            BehaviorMap7.Add(KeyboardAButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardBButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardCButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardDButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardEButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardFButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardGButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardHButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardIButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardJButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardKButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardLButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardMButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardNButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardOButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardPButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardQButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardRButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardSButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardTButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardUButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardVButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardXButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardYButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardZButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (300 + GAZESPEED)})
            ' Clear, speak, space, punctuation, back, go, phone and web keys use the shorter 200 +
            ' GAZESPEED dwell, which is 300 ms with the default value.
            BehaviorMap7.Add(KeyboardClearButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardSpeakButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})

            BehaviorMap7.Add(KeyboardSpaceButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardPeriodButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardCommaButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardQuestionButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})

            BehaviorMap7.Add(KeyboardBackButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardPhoneButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWebButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})


            ' The six word buttons are added last, so when no Add throws BehaviorMap7 holds 42
            ' buttons: 26 letters, 10 function keys and these 6.
            BehaviorMap7.Add(KeyboardWord1Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWord2Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWord3Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWord4Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWord5Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})
            BehaviorMap7.Add(KeyboardWord6Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = (200 + GAZESPEED)})

        Catch ex As Exception
        End Try


    End Sub

End Class
