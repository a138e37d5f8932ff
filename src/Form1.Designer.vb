Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.KeyboardWebButton = New System.Windows.Forms.Button()
        Me.KeyboardWord6Button = New System.Windows.Forms.Button()
        Me.KeyboardWord5Button = New System.Windows.Forms.Button()
        Me.KeyboardWord4Button = New System.Windows.Forms.Button()
        Me.KeyboardWord3Button = New System.Windows.Forms.Button()
        Me.KeyboardWord2Button = New System.Windows.Forms.Button()
        Me.KeyboardWord1Button = New System.Windows.Forms.Button()
        Me.KeyboardPhoneButton = New System.Windows.Forms.Button()
        Me.KeyboardSpeakButton = New System.Windows.Forms.Button()
        Me.KeyboardClearButton = New System.Windows.Forms.Button()
        Me.KeyboardBackButton = New System.Windows.Forms.Button()
        Me.KeyboardTB = New System.Windows.Forms.TextBox()
        Me.KeyboardGoButton = New System.Windows.Forms.Button()
        Me.KeyboardQuestionButton = New System.Windows.Forms.Button()
        Me.KeyboardCommaButton = New System.Windows.Forms.Button()
        Me.KeyboardPeriodButton = New System.Windows.Forms.Button()
        Me.KeyboardSpaceButton = New System.Windows.Forms.Button()
        Me.KeyboardZButton = New System.Windows.Forms.Button()
        Me.KeyboardYButton = New System.Windows.Forms.Button()
        Me.KeyboardXButton = New System.Windows.Forms.Button()
        Me.KeyboardWButton = New System.Windows.Forms.Button()
        Me.KeyboardVButton = New System.Windows.Forms.Button()
        Me.KeyboardUButton = New System.Windows.Forms.Button()
        Me.KeyboardTButton = New System.Windows.Forms.Button()
        Me.KeyboardSButton = New System.Windows.Forms.Button()
        Me.KeyboardRButton = New System.Windows.Forms.Button()
        Me.KeyboardQButton = New System.Windows.Forms.Button()
        Me.KeyboardPButton = New System.Windows.Forms.Button()
        Me.KeyboardOButton = New System.Windows.Forms.Button()
        Me.KeyboardNButton = New System.Windows.Forms.Button()
        Me.KeyboardMButton = New System.Windows.Forms.Button()
        Me.KeyboardLButton = New System.Windows.Forms.Button()
        Me.KeyboardKButton = New System.Windows.Forms.Button()
        Me.KeyboardJButton = New System.Windows.Forms.Button()
        Me.KeyboardIButton = New System.Windows.Forms.Button()
        Me.KeyboardHButton = New System.Windows.Forms.Button()
        Me.KeyboardGButton = New System.Windows.Forms.Button()
        Me.KeyboardFButton = New System.Windows.Forms.Button()
        Me.KeyboardEButton = New System.Windows.Forms.Button()
        Me.KeyboardDButton = New System.Windows.Forms.Button()
        Me.KeyboardCButton = New System.Windows.Forms.Button()
        Me.KeyboardBButton = New System.Windows.Forms.Button()
        Me.KeyboardAButton = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IPTB = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GoButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EnterButton = New System.Windows.Forms.Button()
        Me.ZeroButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.NineButton = New System.Windows.Forms.Button()
        Me.EightButton = New System.Windows.Forms.Button()
        Me.SevenButton = New System.Windows.Forms.Button()
        Me.SixButton = New System.Windows.Forms.Button()
        Me.FiveButton = New System.Windows.Forms.Button()
        Me.FourButton = New System.Windows.Forms.Button()
        Me.ThreeButton = New System.Windows.Forms.Button()
        Me.TwoButton = New System.Windows.Forms.Button()
        Me.OneButton = New System.Windows.Forms.Button()
        Me.DButton = New System.Windows.Forms.Button()
        Me.CButton = New System.Windows.Forms.Button()
        Me.BButton = New System.Windows.Forms.Button()
        Me.AButton = New System.Windows.Forms.Button()
        Me.SkipBackButton = New System.Windows.Forms.Button()
        Me.RewindButton = New System.Windows.Forms.Button()
        Me.PauseButton = New System.Windows.Forms.Button()
        Me.SkipForwardButton = New System.Windows.Forms.Button()
        Me.SlowButton = New System.Windows.Forms.Button()
        Me.FastForwardButton = New System.Windows.Forms.Button()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.TVPowerButton = New System.Windows.Forms.Button()
        Me.InputButton = New System.Windows.Forms.Button()
        Me.ZoomButton = New System.Windows.Forms.Button()
        Me.VolumeUpButton = New System.Windows.Forms.Button()
        Me.VolumeDownButton = New System.Windows.Forms.Button()
        Me.MuteButton = New System.Windows.Forms.Button()
        Me.ThumbsDownButton = New System.Windows.Forms.Button()
        Me.ThumbsUpButton = New System.Windows.Forms.Button()
        Me.RecButton = New System.Windows.Forms.Button()
        Me.SelectLeftButton = New System.Windows.Forms.Button()
        Me.SelectRightButton = New System.Windows.Forms.Button()
        Me.SelectDownButton = New System.Windows.Forms.Button()
        Me.SelectUpButton = New System.Windows.Forms.Button()
        Me.ChannelDownButton = New System.Windows.Forms.Button()
        Me.ChannelUpButton = New System.Windows.Forms.Button()
        Me.GuideButton = New System.Windows.Forms.Button()
        Me.LiveButton = New System.Windows.Forms.Button()
        Me.InfoButton = New System.Windows.Forms.Button()
        Me.BottomPB = New System.Windows.Forms.PictureBox()
        Me.MiddlePB = New System.Windows.Forms.PictureBox()
        Me.SelectButton = New System.Windows.Forms.Button()
        Me.MainButton = New System.Windows.Forms.Button()
        Me.TopPB = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.IphoneSelectButton = New System.Windows.Forms.Button()
        Me.IphoneGoButton = New System.Windows.Forms.Button()
        Me.SiriButton = New System.Windows.Forms.Button()
        Me.HomeScreenButton = New System.Windows.Forms.Button()
        Me.MakeSelectionButton = New System.Windows.Forms.Button()
        Me.MoveSelectButton = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Phrases9Button = New System.Windows.Forms.Button()
        Me.Phrases8Button = New System.Windows.Forms.Button()
        Me.Phrases7Button = New System.Windows.Forms.Button()
        Me.Phrases6Button = New System.Windows.Forms.Button()
        Me.Phrases5Button = New System.Windows.Forms.Button()
        Me.Phrases4Button = New System.Windows.Forms.Button()
        Me.Phrases3Button = New System.Windows.Forms.Button()
        Me.Phrases2Button = New System.Windows.Forms.Button()
        Me.Phrases1Button = New System.Windows.Forms.Button()
        Me.PhrasesGuestButton = New System.Windows.Forms.Button()
        Me.PhrasesOtherButton = New System.Windows.Forms.Button()
        Me.PhrasesGrandkidsButton = New System.Windows.Forms.Button()
        Me.PhrasesFamilyButton = New System.Windows.Forms.Button()
        Me.PhrasesBodyButton = New System.Windows.Forms.Button()
        Me.PhrasesFoodButton = New System.Windows.Forms.Button()
        Me.PhrasesBathroomButton = New System.Windows.Forms.Button()
        Me.PhrasesGoButton = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PrayerBottomButton = New System.Windows.Forms.Button()
        Me.PrayerTopButton = New System.Windows.Forms.Button()
        Me.ScrollUpButton = New System.Windows.Forms.Button()
        Me.PrayerGoButton = New System.Windows.Forms.Button()
        Me.ScrollDownButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PrayerListBox = New System.Windows.Forms.ListBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ControlVolDownButton = New System.Windows.Forms.Button()
        Me.ControlVolUpButton = New System.Windows.Forms.Button()
        Me.ControlStopButton = New System.Windows.Forms.Button()
        Me.ControlNoButton = New System.Windows.Forms.Button()
        Me.ControlYesButton = New System.Windows.Forms.Button()
        Me.ControlGoButton = New System.Windows.Forms.Button()
        Me.Control6Button = New System.Windows.Forms.Button()
        Me.Control5Button = New System.Windows.Forms.Button()
        Me.Control4Button = New System.Windows.Forms.Button()
        Me.Control3Button = New System.Windows.Forms.Button()
        Me.ControlNewsButton = New System.Windows.Forms.Button()
        Me.ControlOtherButton = New System.Windows.Forms.Button()
        Me.ControlControlButton = New System.Windows.Forms.Button()
        Me.ControlCommButton = New System.Windows.Forms.Button()
        Me.ControlFunButton = New System.Windows.Forms.Button()
        Me.ControlMusicButton = New System.Windows.Forms.Button()
        Me.ControlUtilitiesButton = New System.Windows.Forms.Button()
        Me.Control2Button = New System.Windows.Forms.Button()
        Me.Control1Button = New System.Windows.Forms.Button()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.BrowserTabButton = New System.Windows.Forms.Button()
        Me.BrowserScanButton = New System.Windows.Forms.Button()
        Me.BrowserGoButton = New System.Windows.Forms.Button()
        Me.Browser12Button = New System.Windows.Forms.Button()
        Me.Browser10Button = New System.Windows.Forms.Button()
        Me.Browser8Button = New System.Windows.Forms.Button()
        Me.Browser11Button = New System.Windows.Forms.Button()
        Me.Browser9Button = New System.Windows.Forms.Button()
        Me.Browser7Button = New System.Windows.Forms.Button()
        Me.Browser6Button = New System.Windows.Forms.Button()
        Me.Browser4Button = New System.Windows.Forms.Button()
        Me.Browser2Button = New System.Windows.Forms.Button()
        Me.Browser5Button = New System.Windows.Forms.Button()
        Me.Browser3Button = New System.Windows.Forms.Button()
        Me.Browser1Button = New System.Windows.Forms.Button()
        Me.BrowserRightButton = New System.Windows.Forms.Button()
        Me.BrowserMiddleButton = New System.Windows.Forms.Button()
        Me.BrowserLeftButton = New System.Windows.Forms.Button()
        Me.BrowserUpButton = New System.Windows.Forms.Button()
        Me.BrowserDownButton = New System.Windows.Forms.Button()
        Me.BrowserTopButton = New System.Windows.Forms.Button()
        Me.BrowserScrollDownButton = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.SpeedSaveButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SpeedTB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.NameCombo = New System.Windows.Forms.ComboBox()
        Me.AudioButton = New System.Windows.Forms.Button()
        Me.HomeButton = New System.Windows.Forms.Button()
        Me.BehaviorMap1 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.KeyboardButton = New System.Windows.Forms.Button()
        Me.TivoButton = New System.Windows.Forms.Button()
        Me.SpeakButton = New System.Windows.Forms.Button()
        Me.PrayButton = New System.Windows.Forms.Button()
        Me.ToolsButton = New System.Windows.Forms.Button()
        Me.IphoneButton = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BehaviorMap2 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BehaviorMap3 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BehaviorMap4 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BehaviorMap5 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BehaviorMap6 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BehaviorMap7 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.BehaviorMap8 = New EyeXFramework.Forms.BehaviorMap(Me.components)
        Me.BrowserButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiddlePB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Home"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.KeyboardWebButton)
        Me.TabPage2.Controls.Add(Me.KeyboardWord6Button)
        Me.TabPage2.Controls.Add(Me.KeyboardWord5Button)
        Me.TabPage2.Controls.Add(Me.KeyboardWord4Button)
        Me.TabPage2.Controls.Add(Me.KeyboardWord3Button)
        Me.TabPage2.Controls.Add(Me.KeyboardWord2Button)
        Me.TabPage2.Controls.Add(Me.KeyboardWord1Button)
        Me.TabPage2.Controls.Add(Me.KeyboardPhoneButton)
        Me.TabPage2.Controls.Add(Me.KeyboardSpeakButton)
        Me.TabPage2.Controls.Add(Me.KeyboardClearButton)
        Me.TabPage2.Controls.Add(Me.KeyboardBackButton)
        Me.TabPage2.Controls.Add(Me.KeyboardTB)
        Me.TabPage2.Controls.Add(Me.KeyboardGoButton)
        Me.TabPage2.Controls.Add(Me.KeyboardQuestionButton)
        Me.TabPage2.Controls.Add(Me.KeyboardCommaButton)
        Me.TabPage2.Controls.Add(Me.KeyboardPeriodButton)
        Me.TabPage2.Controls.Add(Me.KeyboardSpaceButton)
        Me.TabPage2.Controls.Add(Me.KeyboardZButton)
        Me.TabPage2.Controls.Add(Me.KeyboardYButton)
        Me.TabPage2.Controls.Add(Me.KeyboardXButton)
        Me.TabPage2.Controls.Add(Me.KeyboardWButton)
        Me.TabPage2.Controls.Add(Me.KeyboardVButton)
        Me.TabPage2.Controls.Add(Me.KeyboardUButton)
        Me.TabPage2.Controls.Add(Me.KeyboardTButton)
        Me.TabPage2.Controls.Add(Me.KeyboardSButton)
        Me.TabPage2.Controls.Add(Me.KeyboardRButton)
        Me.TabPage2.Controls.Add(Me.KeyboardQButton)
        Me.TabPage2.Controls.Add(Me.KeyboardPButton)
        Me.TabPage2.Controls.Add(Me.KeyboardOButton)
        Me.TabPage2.Controls.Add(Me.KeyboardNButton)
        Me.TabPage2.Controls.Add(Me.KeyboardMButton)
        Me.TabPage2.Controls.Add(Me.KeyboardLButton)
        Me.TabPage2.Controls.Add(Me.KeyboardKButton)
        Me.TabPage2.Controls.Add(Me.KeyboardJButton)
        Me.TabPage2.Controls.Add(Me.KeyboardIButton)
        Me.TabPage2.Controls.Add(Me.KeyboardHButton)
        Me.TabPage2.Controls.Add(Me.KeyboardGButton)
        Me.TabPage2.Controls.Add(Me.KeyboardFButton)
        Me.TabPage2.Controls.Add(Me.KeyboardEButton)
        Me.TabPage2.Controls.Add(Me.KeyboardDButton)
        Me.TabPage2.Controls.Add(Me.KeyboardCButton)
        Me.TabPage2.Controls.Add(Me.KeyboardBButton)
        Me.TabPage2.Controls.Add(Me.KeyboardAButton)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Keyboard"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'KeyboardWebButton
        '
        Me.KeyboardWebButton.BackColor = System.Drawing.Color.Coral
        Me.KeyboardWebButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWebButton.ForeColor = System.Drawing.Color.White
        Me.KeyboardWebButton.Location = New System.Drawing.Point(1092, 27)
        Me.KeyboardWebButton.Name = "KeyboardWebButton"
        Me.KeyboardWebButton.Size = New System.Drawing.Size(76, 39)
        Me.KeyboardWebButton.TabIndex = 93
        Me.KeyboardWebButton.Text = "Web"
        Me.KeyboardWebButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.KeyboardWebButton.UseVisualStyleBackColor = False
        '
        'KeyboardWord6Button
        '
        Me.KeyboardWord6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord6Button.Location = New System.Drawing.Point(583, 494)
        Me.KeyboardWord6Button.Name = "KeyboardWord6Button"
        Me.KeyboardWord6Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord6Button.TabIndex = 92
        Me.KeyboardWord6Button.UseVisualStyleBackColor = True
        Me.KeyboardWord6Button.Visible = False
        '
        'KeyboardWord5Button
        '
        Me.KeyboardWord5Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord5Button.Location = New System.Drawing.Point(309, 494)
        Me.KeyboardWord5Button.Name = "KeyboardWord5Button"
        Me.KeyboardWord5Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord5Button.TabIndex = 91
        Me.KeyboardWord5Button.UseVisualStyleBackColor = True
        Me.KeyboardWord5Button.Visible = False
        '
        'KeyboardWord4Button
        '
        Me.KeyboardWord4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord4Button.Location = New System.Drawing.Point(30, 494)
        Me.KeyboardWord4Button.Name = "KeyboardWord4Button"
        Me.KeyboardWord4Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord4Button.TabIndex = 90
        Me.KeyboardWord4Button.UseVisualStyleBackColor = True
        Me.KeyboardWord4Button.Visible = False
        '
        'KeyboardWord3Button
        '
        Me.KeyboardWord3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord3Button.Location = New System.Drawing.Point(583, 399)
        Me.KeyboardWord3Button.Name = "KeyboardWord3Button"
        Me.KeyboardWord3Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord3Button.TabIndex = 89
        Me.KeyboardWord3Button.UseVisualStyleBackColor = True
        Me.KeyboardWord3Button.Visible = False
        '
        'KeyboardWord2Button
        '
        Me.KeyboardWord2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord2Button.Location = New System.Drawing.Point(309, 399)
        Me.KeyboardWord2Button.Name = "KeyboardWord2Button"
        Me.KeyboardWord2Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord2Button.TabIndex = 88
        Me.KeyboardWord2Button.UseVisualStyleBackColor = True
        Me.KeyboardWord2Button.Visible = False
        '
        'KeyboardWord1Button
        '
        Me.KeyboardWord1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWord1Button.Location = New System.Drawing.Point(30, 399)
        Me.KeyboardWord1Button.Name = "KeyboardWord1Button"
        Me.KeyboardWord1Button.Size = New System.Drawing.Size(228, 40)
        Me.KeyboardWord1Button.TabIndex = 87
        Me.KeyboardWord1Button.UseVisualStyleBackColor = True
        Me.KeyboardWord1Button.Visible = False
        '
        'KeyboardPhoneButton
        '
        Me.KeyboardPhoneButton.BackColor = System.Drawing.Color.SandyBrown
        Me.KeyboardPhoneButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPhoneButton.ForeColor = System.Drawing.Color.White
        Me.KeyboardPhoneButton.Location = New System.Drawing.Point(938, 27)
        Me.KeyboardPhoneButton.Name = "KeyboardPhoneButton"
        Me.KeyboardPhoneButton.Size = New System.Drawing.Size(139, 39)
        Me.KeyboardPhoneButton.TabIndex = 86
        Me.KeyboardPhoneButton.Text = "Send to Phone"
        Me.KeyboardPhoneButton.UseVisualStyleBackColor = False
        '
        'KeyboardSpeakButton
        '
        Me.KeyboardSpeakButton.BackColor = System.Drawing.Color.SteelBlue
        Me.KeyboardSpeakButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardSpeakButton.ForeColor = System.Drawing.Color.White
        Me.KeyboardSpeakButton.Location = New System.Drawing.Point(815, 27)
        Me.KeyboardSpeakButton.Name = "KeyboardSpeakButton"
        Me.KeyboardSpeakButton.Size = New System.Drawing.Size(107, 39)
        Me.KeyboardSpeakButton.TabIndex = 85
        Me.KeyboardSpeakButton.Text = "Speak"
        Me.KeyboardSpeakButton.UseVisualStyleBackColor = False
        '
        'KeyboardClearButton
        '
        Me.KeyboardClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardClearButton.Location = New System.Drawing.Point(701, 27)
        Me.KeyboardClearButton.Name = "KeyboardClearButton"
        Me.KeyboardClearButton.Size = New System.Drawing.Size(87, 39)
        Me.KeyboardClearButton.TabIndex = 84
        Me.KeyboardClearButton.Text = "Clear"
        Me.KeyboardClearButton.UseVisualStyleBackColor = True
        '
        'KeyboardBackButton
        '
        Me.KeyboardBackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardBackButton.Location = New System.Drawing.Point(1024, 296)
        Me.KeyboardBackButton.Name = "KeyboardBackButton"
        Me.KeyboardBackButton.Size = New System.Drawing.Size(139, 39)
        Me.KeyboardBackButton.TabIndex = 83
        Me.KeyboardBackButton.Text = "Back Space"
        Me.KeyboardBackButton.UseVisualStyleBackColor = True
        '
        'KeyboardTB
        '
        Me.KeyboardTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardTB.Location = New System.Drawing.Point(30, 27)
        Me.KeyboardTB.Name = "KeyboardTB"
        Me.KeyboardTB.Size = New System.Drawing.Size(653, 32)
        Me.KeyboardTB.TabIndex = 82
        '
        'KeyboardGoButton
        '
        Me.KeyboardGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KeyboardGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyboardGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardGoButton.ForeColor = System.Drawing.Color.White
        Me.KeyboardGoButton.Location = New System.Drawing.Point(1058, 463)
        Me.KeyboardGoButton.Name = "KeyboardGoButton"
        Me.KeyboardGoButton.Size = New System.Drawing.Size(109, 93)
        Me.KeyboardGoButton.TabIndex = 81
        Me.KeyboardGoButton.Text = "Go"
        Me.KeyboardGoButton.UseVisualStyleBackColor = False
        '
        'KeyboardQuestionButton
        '
        Me.KeyboardQuestionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardQuestionButton.Location = New System.Drawing.Point(938, 299)
        Me.KeyboardQuestionButton.Name = "KeyboardQuestionButton"
        Me.KeyboardQuestionButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardQuestionButton.TabIndex = 29
        Me.KeyboardQuestionButton.Text = "?"
        Me.KeyboardQuestionButton.UseVisualStyleBackColor = True
        '
        'KeyboardCommaButton
        '
        Me.KeyboardCommaButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardCommaButton.Location = New System.Drawing.Point(848, 299)
        Me.KeyboardCommaButton.Name = "KeyboardCommaButton"
        Me.KeyboardCommaButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardCommaButton.TabIndex = 28
        Me.KeyboardCommaButton.Text = ","
        Me.KeyboardCommaButton.UseVisualStyleBackColor = True
        '
        'KeyboardPeriodButton
        '
        Me.KeyboardPeriodButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPeriodButton.Location = New System.Drawing.Point(762, 299)
        Me.KeyboardPeriodButton.Name = "KeyboardPeriodButton"
        Me.KeyboardPeriodButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardPeriodButton.TabIndex = 27
        Me.KeyboardPeriodButton.Text = "."
        Me.KeyboardPeriodButton.UseVisualStyleBackColor = True
        '
        'KeyboardSpaceButton
        '
        Me.KeyboardSpaceButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardSpaceButton.Location = New System.Drawing.Point(394, 296)
        Me.KeyboardSpaceButton.Name = "KeyboardSpaceButton"
        Me.KeyboardSpaceButton.Size = New System.Drawing.Size(332, 39)
        Me.KeyboardSpaceButton.TabIndex = 26
        Me.KeyboardSpaceButton.Text = "Space Bar"
        Me.KeyboardSpaceButton.UseVisualStyleBackColor = True
        '
        'KeyboardZButton
        '
        Me.KeyboardZButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardZButton.Location = New System.Drawing.Point(1114, 209)
        Me.KeyboardZButton.Name = "KeyboardZButton"
        Me.KeyboardZButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardZButton.TabIndex = 25
        Me.KeyboardZButton.Text = "Z"
        Me.KeyboardZButton.UseVisualStyleBackColor = True
        '
        'KeyboardYButton
        '
        Me.KeyboardYButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardYButton.Location = New System.Drawing.Point(1024, 209)
        Me.KeyboardYButton.Name = "KeyboardYButton"
        Me.KeyboardYButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardYButton.TabIndex = 24
        Me.KeyboardYButton.Text = "Y"
        Me.KeyboardYButton.UseVisualStyleBackColor = True
        '
        'KeyboardXButton
        '
        Me.KeyboardXButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardXButton.Location = New System.Drawing.Point(934, 209)
        Me.KeyboardXButton.Name = "KeyboardXButton"
        Me.KeyboardXButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardXButton.TabIndex = 23
        Me.KeyboardXButton.Text = "X"
        Me.KeyboardXButton.UseVisualStyleBackColor = True
        '
        'KeyboardWButton
        '
        Me.KeyboardWButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardWButton.Location = New System.Drawing.Point(848, 209)
        Me.KeyboardWButton.Name = "KeyboardWButton"
        Me.KeyboardWButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardWButton.TabIndex = 22
        Me.KeyboardWButton.Text = "W"
        Me.KeyboardWButton.UseVisualStyleBackColor = True
        '
        'KeyboardVButton
        '
        Me.KeyboardVButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardVButton.Location = New System.Drawing.Point(762, 209)
        Me.KeyboardVButton.Name = "KeyboardVButton"
        Me.KeyboardVButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardVButton.TabIndex = 21
        Me.KeyboardVButton.Text = "V"
        Me.KeyboardVButton.UseVisualStyleBackColor = True
        '
        'KeyboardUButton
        '
        Me.KeyboardUButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardUButton.Location = New System.Drawing.Point(677, 209)
        Me.KeyboardUButton.Name = "KeyboardUButton"
        Me.KeyboardUButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardUButton.TabIndex = 20
        Me.KeyboardUButton.Text = "U"
        Me.KeyboardUButton.UseVisualStyleBackColor = True
        '
        'KeyboardTButton
        '
        Me.KeyboardTButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardTButton.Location = New System.Drawing.Point(582, 209)
        Me.KeyboardTButton.Name = "KeyboardTButton"
        Me.KeyboardTButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardTButton.TabIndex = 19
        Me.KeyboardTButton.Text = "T"
        Me.KeyboardTButton.UseVisualStyleBackColor = True
        '
        'KeyboardSButton
        '
        Me.KeyboardSButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardSButton.Location = New System.Drawing.Point(488, 209)
        Me.KeyboardSButton.Name = "KeyboardSButton"
        Me.KeyboardSButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardSButton.TabIndex = 18
        Me.KeyboardSButton.Text = "S"
        Me.KeyboardSButton.UseVisualStyleBackColor = True
        '
        'KeyboardRButton
        '
        Me.KeyboardRButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardRButton.Location = New System.Drawing.Point(394, 209)
        Me.KeyboardRButton.Name = "KeyboardRButton"
        Me.KeyboardRButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardRButton.TabIndex = 17
        Me.KeyboardRButton.Text = "R"
        Me.KeyboardRButton.UseVisualStyleBackColor = True
        '
        'KeyboardQButton
        '
        Me.KeyboardQButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardQButton.Location = New System.Drawing.Point(301, 209)
        Me.KeyboardQButton.Name = "KeyboardQButton"
        Me.KeyboardQButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardQButton.TabIndex = 16
        Me.KeyboardQButton.Text = "Q"
        Me.KeyboardQButton.UseVisualStyleBackColor = True
        '
        'KeyboardPButton
        '
        Me.KeyboardPButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPButton.Location = New System.Drawing.Point(209, 209)
        Me.KeyboardPButton.Name = "KeyboardPButton"
        Me.KeyboardPButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardPButton.TabIndex = 15
        Me.KeyboardPButton.Text = "P"
        Me.KeyboardPButton.UseVisualStyleBackColor = True
        '
        'KeyboardOButton
        '
        Me.KeyboardOButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardOButton.Location = New System.Drawing.Point(118, 209)
        Me.KeyboardOButton.Name = "KeyboardOButton"
        Me.KeyboardOButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardOButton.TabIndex = 14
        Me.KeyboardOButton.Text = "O"
        Me.KeyboardOButton.UseVisualStyleBackColor = True
        '
        'KeyboardNButton
        '
        Me.KeyboardNButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardNButton.Location = New System.Drawing.Point(26, 209)
        Me.KeyboardNButton.Name = "KeyboardNButton"
        Me.KeyboardNButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardNButton.TabIndex = 13
        Me.KeyboardNButton.Text = "N"
        Me.KeyboardNButton.UseVisualStyleBackColor = True
        '
        'KeyboardMButton
        '
        Me.KeyboardMButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardMButton.Location = New System.Drawing.Point(1114, 117)
        Me.KeyboardMButton.Name = "KeyboardMButton"
        Me.KeyboardMButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardMButton.TabIndex = 12
        Me.KeyboardMButton.Text = "M"
        Me.KeyboardMButton.UseVisualStyleBackColor = True
        '
        'KeyboardLButton
        '
        Me.KeyboardLButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardLButton.Location = New System.Drawing.Point(1024, 117)
        Me.KeyboardLButton.Name = "KeyboardLButton"
        Me.KeyboardLButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardLButton.TabIndex = 11
        Me.KeyboardLButton.Text = "L"
        Me.KeyboardLButton.UseVisualStyleBackColor = True
        '
        'KeyboardKButton
        '
        Me.KeyboardKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardKButton.Location = New System.Drawing.Point(934, 117)
        Me.KeyboardKButton.Name = "KeyboardKButton"
        Me.KeyboardKButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardKButton.TabIndex = 10
        Me.KeyboardKButton.Text = "K"
        Me.KeyboardKButton.UseVisualStyleBackColor = True
        '
        'KeyboardJButton
        '
        Me.KeyboardJButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardJButton.Location = New System.Drawing.Point(848, 117)
        Me.KeyboardJButton.Name = "KeyboardJButton"
        Me.KeyboardJButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardJButton.TabIndex = 9
        Me.KeyboardJButton.Text = "J"
        Me.KeyboardJButton.UseVisualStyleBackColor = True
        '
        'KeyboardIButton
        '
        Me.KeyboardIButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardIButton.Location = New System.Drawing.Point(762, 117)
        Me.KeyboardIButton.Name = "KeyboardIButton"
        Me.KeyboardIButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardIButton.TabIndex = 8
        Me.KeyboardIButton.Text = "I"
        Me.KeyboardIButton.UseVisualStyleBackColor = True
        '
        'KeyboardHButton
        '
        Me.KeyboardHButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardHButton.Location = New System.Drawing.Point(676, 117)
        Me.KeyboardHButton.Name = "KeyboardHButton"
        Me.KeyboardHButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardHButton.TabIndex = 7
        Me.KeyboardHButton.Text = "H"
        Me.KeyboardHButton.UseVisualStyleBackColor = True
        '
        'KeyboardGButton
        '
        Me.KeyboardGButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardGButton.Location = New System.Drawing.Point(582, 117)
        Me.KeyboardGButton.Name = "KeyboardGButton"
        Me.KeyboardGButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardGButton.TabIndex = 6
        Me.KeyboardGButton.Text = "G"
        Me.KeyboardGButton.UseVisualStyleBackColor = True
        '
        'KeyboardFButton
        '
        Me.KeyboardFButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardFButton.Location = New System.Drawing.Point(488, 117)
        Me.KeyboardFButton.Name = "KeyboardFButton"
        Me.KeyboardFButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardFButton.TabIndex = 5
        Me.KeyboardFButton.Text = "F"
        Me.KeyboardFButton.UseVisualStyleBackColor = True
        '
        'KeyboardEButton
        '
        Me.KeyboardEButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardEButton.Location = New System.Drawing.Point(394, 117)
        Me.KeyboardEButton.Name = "KeyboardEButton"
        Me.KeyboardEButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardEButton.TabIndex = 4
        Me.KeyboardEButton.Text = "E"
        Me.KeyboardEButton.UseVisualStyleBackColor = True
        '
        'KeyboardDButton
        '
        Me.KeyboardDButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardDButton.Location = New System.Drawing.Point(301, 117)
        Me.KeyboardDButton.Name = "KeyboardDButton"
        Me.KeyboardDButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardDButton.TabIndex = 3
        Me.KeyboardDButton.Text = "D"
        Me.KeyboardDButton.UseVisualStyleBackColor = True
        '
        'KeyboardCButton
        '
        Me.KeyboardCButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardCButton.Location = New System.Drawing.Point(209, 117)
        Me.KeyboardCButton.Name = "KeyboardCButton"
        Me.KeyboardCButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardCButton.TabIndex = 2
        Me.KeyboardCButton.Text = "C"
        Me.KeyboardCButton.UseVisualStyleBackColor = True
        '
        'KeyboardBButton
        '
        Me.KeyboardBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardBButton.Location = New System.Drawing.Point(118, 117)
        Me.KeyboardBButton.Name = "KeyboardBButton"
        Me.KeyboardBButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardBButton.TabIndex = 1
        Me.KeyboardBButton.Text = "B"
        Me.KeyboardBButton.UseVisualStyleBackColor = True
        '
        'KeyboardAButton
        '
        Me.KeyboardAButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardAButton.Location = New System.Drawing.Point(26, 117)
        Me.KeyboardAButton.Name = "KeyboardAButton"
        Me.KeyboardAButton.Size = New System.Drawing.Size(49, 36)
        Me.KeyboardAButton.TabIndex = 0
        Me.KeyboardAButton.Text = "A"
        Me.KeyboardAButton.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.saveButton)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.IPTB)
        Me.TabPage3.Controls.Add(Me.StatusStrip1)
        Me.TabPage3.Controls.Add(Me.GoButton)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.EnterButton)
        Me.TabPage3.Controls.Add(Me.ZeroButton)
        Me.TabPage3.Controls.Add(Me.ClearButton)
        Me.TabPage3.Controls.Add(Me.NineButton)
        Me.TabPage3.Controls.Add(Me.EightButton)
        Me.TabPage3.Controls.Add(Me.SevenButton)
        Me.TabPage3.Controls.Add(Me.SixButton)
        Me.TabPage3.Controls.Add(Me.FiveButton)
        Me.TabPage3.Controls.Add(Me.FourButton)
        Me.TabPage3.Controls.Add(Me.ThreeButton)
        Me.TabPage3.Controls.Add(Me.TwoButton)
        Me.TabPage3.Controls.Add(Me.OneButton)
        Me.TabPage3.Controls.Add(Me.DButton)
        Me.TabPage3.Controls.Add(Me.CButton)
        Me.TabPage3.Controls.Add(Me.BButton)
        Me.TabPage3.Controls.Add(Me.AButton)
        Me.TabPage3.Controls.Add(Me.SkipBackButton)
        Me.TabPage3.Controls.Add(Me.RewindButton)
        Me.TabPage3.Controls.Add(Me.PauseButton)
        Me.TabPage3.Controls.Add(Me.SkipForwardButton)
        Me.TabPage3.Controls.Add(Me.SlowButton)
        Me.TabPage3.Controls.Add(Me.FastForwardButton)
        Me.TabPage3.Controls.Add(Me.PlayButton)
        Me.TabPage3.Controls.Add(Me.TVPowerButton)
        Me.TabPage3.Controls.Add(Me.InputButton)
        Me.TabPage3.Controls.Add(Me.ZoomButton)
        Me.TabPage3.Controls.Add(Me.VolumeUpButton)
        Me.TabPage3.Controls.Add(Me.VolumeDownButton)
        Me.TabPage3.Controls.Add(Me.MuteButton)
        Me.TabPage3.Controls.Add(Me.ThumbsDownButton)
        Me.TabPage3.Controls.Add(Me.ThumbsUpButton)
        Me.TabPage3.Controls.Add(Me.RecButton)
        Me.TabPage3.Controls.Add(Me.SelectLeftButton)
        Me.TabPage3.Controls.Add(Me.SelectRightButton)
        Me.TabPage3.Controls.Add(Me.SelectDownButton)
        Me.TabPage3.Controls.Add(Me.SelectUpButton)
        Me.TabPage3.Controls.Add(Me.ChannelDownButton)
        Me.TabPage3.Controls.Add(Me.ChannelUpButton)
        Me.TabPage3.Controls.Add(Me.GuideButton)
        Me.TabPage3.Controls.Add(Me.LiveButton)
        Me.TabPage3.Controls.Add(Me.InfoButton)
        Me.TabPage3.Controls.Add(Me.BottomPB)
        Me.TabPage3.Controls.Add(Me.MiddlePB)
        Me.TabPage3.Controls.Add(Me.SelectButton)
        Me.TabPage3.Controls.Add(Me.MainButton)
        Me.TabPage3.Controls.Add(Me.TopPB)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Tivo Remote"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(524, 523)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(44, 23)
        Me.saveButton.TabIndex = 138
        Me.saveButton.Text = "Save"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(390, 505)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Enter your Tivo's IP Address"
        '
        'IPTB
        '
        Me.IPTB.Location = New System.Drawing.Point(390, 522)
        Me.IPTB.Name = "IPTB"
        Me.IPTB.Size = New System.Drawing.Size(129, 20)
        Me.IPTB.TabIndex = 136
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 551)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1182, 22)
        Me.StatusStrip1.TabIndex = 80
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'GoButton
        '
        Me.GoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoButton.ForeColor = System.Drawing.Color.White
        Me.GoButton.Location = New System.Drawing.Point(390, 373)
        Me.GoButton.Name = "GoButton"
        Me.GoButton.Size = New System.Drawing.Size(109, 93)
        Me.GoButton.TabIndex = 79
        Me.GoButton.Text = "Go"
        Me.GoButton.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(370, 355)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(5, 186)
        Me.PictureBox2.TabIndex = 129
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(372, 354)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(788, 5)
        Me.PictureBox1.TabIndex = 128
        Me.PictureBox1.TabStop = False
        '
        'EnterButton
        '
        Me.EnterButton.BackgroundImage = CType(resources.GetObject("EnterButton.BackgroundImage"), System.Drawing.Image)
        Me.EnterButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EnterButton.FlatAppearance.BorderSize = 0
        Me.EnterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnterButton.Location = New System.Drawing.Point(1030, 270)
        Me.EnterButton.Name = "EnterButton"
        Me.EnterButton.Size = New System.Drawing.Size(48, 36)
        Me.EnterButton.TabIndex = 127
        Me.EnterButton.UseVisualStyleBackColor = True
        '
        'ZeroButton
        '
        Me.ZeroButton.BackgroundImage = CType(resources.GetObject("ZeroButton.BackgroundImage"), System.Drawing.Image)
        Me.ZeroButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ZeroButton.FlatAppearance.BorderSize = 0
        Me.ZeroButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ZeroButton.Location = New System.Drawing.Point(926, 290)
        Me.ZeroButton.Name = "ZeroButton"
        Me.ZeroButton.Size = New System.Drawing.Size(36, 37)
        Me.ZeroButton.TabIndex = 126
        Me.ZeroButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.BackgroundImage = CType(resources.GetObject("ClearButton.BackgroundImage"), System.Drawing.Image)
        Me.ClearButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClearButton.FlatAppearance.BorderSize = 0
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearButton.Location = New System.Drawing.Point(808, 274)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(48, 33)
        Me.ClearButton.TabIndex = 125
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'NineButton
        '
        Me.NineButton.BackgroundImage = CType(resources.GetObject("NineButton.BackgroundImage"), System.Drawing.Image)
        Me.NineButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NineButton.FlatAppearance.BorderSize = 0
        Me.NineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NineButton.Location = New System.Drawing.Point(1030, 210)
        Me.NineButton.Name = "NineButton"
        Me.NineButton.Size = New System.Drawing.Size(35, 33)
        Me.NineButton.TabIndex = 124
        Me.NineButton.UseVisualStyleBackColor = True
        '
        'EightButton
        '
        Me.EightButton.BackgroundImage = CType(resources.GetObject("EightButton.BackgroundImage"), System.Drawing.Image)
        Me.EightButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EightButton.FlatAppearance.BorderSize = 0
        Me.EightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EightButton.Location = New System.Drawing.Point(928, 229)
        Me.EightButton.Name = "EightButton"
        Me.EightButton.Size = New System.Drawing.Size(34, 34)
        Me.EightButton.TabIndex = 123
        Me.EightButton.UseVisualStyleBackColor = True
        '
        'SevenButton
        '
        Me.SevenButton.BackgroundImage = CType(resources.GetObject("SevenButton.BackgroundImage"), System.Drawing.Image)
        Me.SevenButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SevenButton.FlatAppearance.BorderSize = 0
        Me.SevenButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SevenButton.Location = New System.Drawing.Point(823, 208)
        Me.SevenButton.Name = "SevenButton"
        Me.SevenButton.Size = New System.Drawing.Size(34, 37)
        Me.SevenButton.TabIndex = 122
        Me.SevenButton.UseVisualStyleBackColor = True
        '
        'SixButton
        '
        Me.SixButton.BackgroundImage = CType(resources.GetObject("SixButton.BackgroundImage"), System.Drawing.Image)
        Me.SixButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SixButton.FlatAppearance.BorderSize = 0
        Me.SixButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SixButton.Location = New System.Drawing.Point(1018, 148)
        Me.SixButton.Name = "SixButton"
        Me.SixButton.Size = New System.Drawing.Size(34, 30)
        Me.SixButton.TabIndex = 121
        Me.SixButton.UseVisualStyleBackColor = True
        '
        'FiveButton
        '
        Me.FiveButton.BackgroundImage = CType(resources.GetObject("FiveButton.BackgroundImage"), System.Drawing.Image)
        Me.FiveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FiveButton.FlatAppearance.BorderSize = 0
        Me.FiveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FiveButton.Location = New System.Drawing.Point(926, 166)
        Me.FiveButton.Name = "FiveButton"
        Me.FiveButton.Size = New System.Drawing.Size(31, 31)
        Me.FiveButton.TabIndex = 120
        Me.FiveButton.UseVisualStyleBackColor = True
        '
        'FourButton
        '
        Me.FourButton.BackgroundImage = CType(resources.GetObject("FourButton.BackgroundImage"), System.Drawing.Image)
        Me.FourButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FourButton.FlatAppearance.BorderSize = 0
        Me.FourButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourButton.Location = New System.Drawing.Point(833, 146)
        Me.FourButton.Name = "FourButton"
        Me.FourButton.Size = New System.Drawing.Size(36, 37)
        Me.FourButton.TabIndex = 119
        Me.FourButton.UseVisualStyleBackColor = True
        '
        'ThreeButton
        '
        Me.ThreeButton.BackgroundImage = CType(resources.GetObject("ThreeButton.BackgroundImage"), System.Drawing.Image)
        Me.ThreeButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ThreeButton.FlatAppearance.BorderSize = 0
        Me.ThreeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThreeButton.Location = New System.Drawing.Point(1008, 80)
        Me.ThreeButton.Name = "ThreeButton"
        Me.ThreeButton.Size = New System.Drawing.Size(39, 33)
        Me.ThreeButton.TabIndex = 118
        Me.ThreeButton.UseVisualStyleBackColor = True
        '
        'TwoButton
        '
        Me.TwoButton.BackgroundImage = CType(resources.GetObject("TwoButton.BackgroundImage"), System.Drawing.Image)
        Me.TwoButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TwoButton.FlatAppearance.BorderSize = 0
        Me.TwoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TwoButton.Location = New System.Drawing.Point(922, 98)
        Me.TwoButton.Name = "TwoButton"
        Me.TwoButton.Size = New System.Drawing.Size(37, 37)
        Me.TwoButton.TabIndex = 117
        Me.TwoButton.UseVisualStyleBackColor = True
        '
        'OneButton
        '
        Me.OneButton.BackgroundImage = CType(resources.GetObject("OneButton.BackgroundImage"), System.Drawing.Image)
        Me.OneButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OneButton.FlatAppearance.BorderSize = 0
        Me.OneButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OneButton.Location = New System.Drawing.Point(837, 79)
        Me.OneButton.Name = "OneButton"
        Me.OneButton.Size = New System.Drawing.Size(41, 39)
        Me.OneButton.TabIndex = 116
        Me.OneButton.UseVisualStyleBackColor = True
        '
        'DButton
        '
        Me.DButton.BackgroundImage = CType(resources.GetObject("DButton.BackgroundImage"), System.Drawing.Image)
        Me.DButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DButton.FlatAppearance.BorderSize = 0
        Me.DButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DButton.Location = New System.Drawing.Point(1017, 6)
        Me.DButton.Name = "DButton"
        Me.DButton.Size = New System.Drawing.Size(44, 43)
        Me.DButton.TabIndex = 115
        Me.DButton.UseVisualStyleBackColor = True
        '
        'CButton
        '
        Me.CButton.BackgroundImage = CType(resources.GetObject("CButton.BackgroundImage"), System.Drawing.Image)
        Me.CButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CButton.FlatAppearance.BorderSize = 0
        Me.CButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CButton.Location = New System.Drawing.Point(952, 21)
        Me.CButton.Name = "CButton"
        Me.CButton.Size = New System.Drawing.Size(43, 43)
        Me.CButton.TabIndex = 114
        Me.CButton.UseVisualStyleBackColor = True
        '
        'BButton
        '
        Me.BButton.BackgroundImage = CType(resources.GetObject("BButton.BackgroundImage"), System.Drawing.Image)
        Me.BButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BButton.FlatAppearance.BorderSize = 0
        Me.BButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BButton.Location = New System.Drawing.Point(885, 22)
        Me.BButton.Name = "BButton"
        Me.BButton.Size = New System.Drawing.Size(44, 42)
        Me.BButton.TabIndex = 113
        Me.BButton.UseVisualStyleBackColor = True
        '
        'AButton
        '
        Me.AButton.BackgroundImage = CType(resources.GetObject("AButton.BackgroundImage"), System.Drawing.Image)
        Me.AButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AButton.FlatAppearance.BorderSize = 0
        Me.AButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AButton.Location = New System.Drawing.Point(823, 9)
        Me.AButton.Name = "AButton"
        Me.AButton.Size = New System.Drawing.Size(45, 38)
        Me.AButton.TabIndex = 112
        Me.AButton.UseVisualStyleBackColor = True
        '
        'SkipBackButton
        '
        Me.SkipBackButton.BackgroundImage = CType(resources.GetObject("SkipBackButton.BackgroundImage"), System.Drawing.Image)
        Me.SkipBackButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SkipBackButton.FlatAppearance.BorderSize = 0
        Me.SkipBackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipBackButton.Location = New System.Drawing.Point(463, 254)
        Me.SkipBackButton.Name = "SkipBackButton"
        Me.SkipBackButton.Size = New System.Drawing.Size(48, 47)
        Me.SkipBackButton.TabIndex = 111
        Me.SkipBackButton.UseVisualStyleBackColor = True
        '
        'RewindButton
        '
        Me.RewindButton.BackgroundImage = CType(resources.GetObject("RewindButton.BackgroundImage"), System.Drawing.Image)
        Me.RewindButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RewindButton.FlatAppearance.BorderSize = 0
        Me.RewindButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RewindButton.Location = New System.Drawing.Point(462, 104)
        Me.RewindButton.Name = "RewindButton"
        Me.RewindButton.Size = New System.Drawing.Size(46, 47)
        Me.RewindButton.TabIndex = 110
        Me.RewindButton.UseVisualStyleBackColor = True
        '
        'PauseButton
        '
        Me.PauseButton.BackgroundImage = CType(resources.GetObject("PauseButton.BackgroundImage"), System.Drawing.Image)
        Me.PauseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PauseButton.FlatAppearance.BorderSize = 0
        Me.PauseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PauseButton.Location = New System.Drawing.Point(531, 87)
        Me.PauseButton.Name = "PauseButton"
        Me.PauseButton.Size = New System.Drawing.Size(79, 84)
        Me.PauseButton.TabIndex = 109
        Me.PauseButton.UseVisualStyleBackColor = True
        '
        'SkipForwardButton
        '
        Me.SkipForwardButton.BackgroundImage = CType(resources.GetObject("SkipForwardButton.BackgroundImage"), System.Drawing.Image)
        Me.SkipForwardButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SkipForwardButton.FlatAppearance.BorderSize = 0
        Me.SkipForwardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkipForwardButton.Location = New System.Drawing.Point(634, 254)
        Me.SkipForwardButton.Name = "SkipForwardButton"
        Me.SkipForwardButton.Size = New System.Drawing.Size(49, 45)
        Me.SkipForwardButton.TabIndex = 108
        Me.SkipForwardButton.UseVisualStyleBackColor = True
        '
        'SlowButton
        '
        Me.SlowButton.BackgroundImage = CType(resources.GetObject("SlowButton.BackgroundImage"), System.Drawing.Image)
        Me.SlowButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SlowButton.FlatAppearance.BorderSize = 0
        Me.SlowButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SlowButton.Location = New System.Drawing.Point(546, 202)
        Me.SlowButton.Name = "SlowButton"
        Me.SlowButton.Size = New System.Drawing.Size(53, 53)
        Me.SlowButton.TabIndex = 107
        Me.SlowButton.UseVisualStyleBackColor = True
        '
        'FastForwardButton
        '
        Me.FastForwardButton.BackgroundImage = CType(resources.GetObject("FastForwardButton.BackgroundImage"), System.Drawing.Image)
        Me.FastForwardButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FastForwardButton.FlatAppearance.BorderSize = 0
        Me.FastForwardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FastForwardButton.Location = New System.Drawing.Point(638, 106)
        Me.FastForwardButton.Name = "FastForwardButton"
        Me.FastForwardButton.Size = New System.Drawing.Size(43, 47)
        Me.FastForwardButton.TabIndex = 106
        Me.FastForwardButton.UseVisualStyleBackColor = True
        '
        'PlayButton
        '
        Me.PlayButton.BackgroundImage = CType(resources.GetObject("PlayButton.BackgroundImage"), System.Drawing.Image)
        Me.PlayButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PlayButton.FlatAppearance.BorderSize = 0
        Me.PlayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayButton.Location = New System.Drawing.Point(545, 6)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(53, 47)
        Me.PlayButton.TabIndex = 105
        Me.PlayButton.UseVisualStyleBackColor = True
        '
        'TVPowerButton
        '
        Me.TVPowerButton.BackgroundImage = CType(resources.GetObject("TVPowerButton.BackgroundImage"), System.Drawing.Image)
        Me.TVPowerButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TVPowerButton.FlatAppearance.BorderSize = 0
        Me.TVPowerButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TVPowerButton.Location = New System.Drawing.Point(69, 95)
        Me.TVPowerButton.Name = "TVPowerButton"
        Me.TVPowerButton.Size = New System.Drawing.Size(53, 47)
        Me.TVPowerButton.TabIndex = 104
        Me.TVPowerButton.UseVisualStyleBackColor = True
        '
        'InputButton
        '
        Me.InputButton.BackgroundImage = CType(resources.GetObject("InputButton.BackgroundImage"), System.Drawing.Image)
        Me.InputButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InputButton.FlatAppearance.BorderSize = 0
        Me.InputButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputButton.Location = New System.Drawing.Point(32, 168)
        Me.InputButton.Name = "InputButton"
        Me.InputButton.Size = New System.Drawing.Size(42, 36)
        Me.InputButton.TabIndex = 103
        Me.InputButton.UseVisualStyleBackColor = True
        '
        'ZoomButton
        '
        Me.ZoomButton.BackgroundImage = CType(resources.GetObject("ZoomButton.BackgroundImage"), System.Drawing.Image)
        Me.ZoomButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ZoomButton.FlatAppearance.BorderSize = 0
        Me.ZoomButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ZoomButton.Location = New System.Drawing.Point(30, 241)
        Me.ZoomButton.Name = "ZoomButton"
        Me.ZoomButton.Size = New System.Drawing.Size(42, 39)
        Me.ZoomButton.TabIndex = 102
        Me.ZoomButton.UseVisualStyleBackColor = True
        '
        'VolumeUpButton
        '
        Me.VolumeUpButton.BackgroundImage = CType(resources.GetObject("VolumeUpButton.BackgroundImage"), System.Drawing.Image)
        Me.VolumeUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VolumeUpButton.FlatAppearance.BorderSize = 0
        Me.VolumeUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeUpButton.Location = New System.Drawing.Point(53, 323)
        Me.VolumeUpButton.Name = "VolumeUpButton"
        Me.VolumeUpButton.Size = New System.Drawing.Size(41, 28)
        Me.VolumeUpButton.TabIndex = 101
        Me.VolumeUpButton.UseVisualStyleBackColor = True
        '
        'VolumeDownButton
        '
        Me.VolumeDownButton.BackgroundImage = CType(resources.GetObject("VolumeDownButton.BackgroundImage"), System.Drawing.Image)
        Me.VolumeDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VolumeDownButton.FlatAppearance.BorderSize = 0
        Me.VolumeDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VolumeDownButton.Location = New System.Drawing.Point(59, 393)
        Me.VolumeDownButton.Name = "VolumeDownButton"
        Me.VolumeDownButton.Size = New System.Drawing.Size(50, 36)
        Me.VolumeDownButton.TabIndex = 100
        Me.VolumeDownButton.UseVisualStyleBackColor = True
        '
        'MuteButton
        '
        Me.MuteButton.BackgroundImage = CType(resources.GetObject("MuteButton.BackgroundImage"), System.Drawing.Image)
        Me.MuteButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MuteButton.FlatAppearance.BorderSize = 0
        Me.MuteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteButton.Location = New System.Drawing.Point(157, 364)
        Me.MuteButton.Name = "MuteButton"
        Me.MuteButton.Size = New System.Drawing.Size(53, 47)
        Me.MuteButton.TabIndex = 99
        Me.MuteButton.UseVisualStyleBackColor = True
        '
        'ThumbsDownButton
        '
        Me.ThumbsDownButton.BackgroundImage = CType(resources.GetObject("ThumbsDownButton.BackgroundImage"), System.Drawing.Image)
        Me.ThumbsDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ThumbsDownButton.FlatAppearance.BorderSize = 0
        Me.ThumbsDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThumbsDownButton.Location = New System.Drawing.Point(78, 470)
        Me.ThumbsDownButton.Name = "ThumbsDownButton"
        Me.ThumbsDownButton.Size = New System.Drawing.Size(53, 47)
        Me.ThumbsDownButton.TabIndex = 98
        Me.ThumbsDownButton.UseVisualStyleBackColor = True
        '
        'ThumbsUpButton
        '
        Me.ThumbsUpButton.BackgroundImage = CType(resources.GetObject("ThumbsUpButton.BackgroundImage"), System.Drawing.Image)
        Me.ThumbsUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ThumbsUpButton.FlatAppearance.BorderSize = 0
        Me.ThumbsUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThumbsUpButton.Location = New System.Drawing.Point(232, 465)
        Me.ThumbsUpButton.Name = "ThumbsUpButton"
        Me.ThumbsUpButton.Size = New System.Drawing.Size(53, 47)
        Me.ThumbsUpButton.TabIndex = 97
        Me.ThumbsUpButton.UseVisualStyleBackColor = True
        '
        'RecButton
        '
        Me.RecButton.BackgroundImage = CType(resources.GetObject("RecButton.BackgroundImage"), System.Drawing.Image)
        Me.RecButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RecButton.FlatAppearance.BorderSize = 0
        Me.RecButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecButton.Location = New System.Drawing.Point(164, 443)
        Me.RecButton.Name = "RecButton"
        Me.RecButton.Size = New System.Drawing.Size(38, 40)
        Me.RecButton.TabIndex = 96
        Me.RecButton.UseVisualStyleBackColor = True
        '
        'SelectLeftButton
        '
        Me.SelectLeftButton.BackgroundImage = CType(resources.GetObject("SelectLeftButton.BackgroundImage"), System.Drawing.Image)
        Me.SelectLeftButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SelectLeftButton.FlatAppearance.BorderSize = 0
        Me.SelectLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectLeftButton.Location = New System.Drawing.Point(91, 201)
        Me.SelectLeftButton.Name = "SelectLeftButton"
        Me.SelectLeftButton.Size = New System.Drawing.Size(45, 47)
        Me.SelectLeftButton.TabIndex = 95
        Me.SelectLeftButton.UseVisualStyleBackColor = True
        '
        'SelectRightButton
        '
        Me.SelectRightButton.BackgroundImage = CType(resources.GetObject("SelectRightButton.BackgroundImage"), System.Drawing.Image)
        Me.SelectRightButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SelectRightButton.FlatAppearance.BorderSize = 0
        Me.SelectRightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectRightButton.Location = New System.Drawing.Point(229, 205)
        Me.SelectRightButton.Name = "SelectRightButton"
        Me.SelectRightButton.Size = New System.Drawing.Size(44, 37)
        Me.SelectRightButton.TabIndex = 94
        Me.SelectRightButton.UseVisualStyleBackColor = True
        '
        'SelectDownButton
        '
        Me.SelectDownButton.BackgroundImage = CType(resources.GetObject("SelectDownButton.BackgroundImage"), System.Drawing.Image)
        Me.SelectDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SelectDownButton.FlatAppearance.BorderSize = 0
        Me.SelectDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectDownButton.Location = New System.Drawing.Point(161, 271)
        Me.SelectDownButton.Name = "SelectDownButton"
        Me.SelectDownButton.Size = New System.Drawing.Size(42, 35)
        Me.SelectDownButton.TabIndex = 93
        Me.SelectDownButton.UseVisualStyleBackColor = True
        '
        'SelectUpButton
        '
        Me.SelectUpButton.BackgroundImage = CType(resources.GetObject("SelectUpButton.BackgroundImage"), System.Drawing.Image)
        Me.SelectUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SelectUpButton.FlatAppearance.BorderSize = 0
        Me.SelectUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectUpButton.Location = New System.Drawing.Point(160, 139)
        Me.SelectUpButton.Name = "SelectUpButton"
        Me.SelectUpButton.Size = New System.Drawing.Size(43, 36)
        Me.SelectUpButton.TabIndex = 92
        Me.SelectUpButton.UseVisualStyleBackColor = True
        '
        'ChannelDownButton
        '
        Me.ChannelDownButton.BackgroundImage = CType(resources.GetObject("ChannelDownButton.BackgroundImage"), System.Drawing.Image)
        Me.ChannelDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ChannelDownButton.FlatAppearance.BorderSize = 0
        Me.ChannelDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChannelDownButton.Location = New System.Drawing.Point(241, 389)
        Me.ChannelDownButton.Name = "ChannelDownButton"
        Me.ChannelDownButton.Size = New System.Drawing.Size(53, 47)
        Me.ChannelDownButton.TabIndex = 91
        Me.ChannelDownButton.UseVisualStyleBackColor = True
        '
        'ChannelUpButton
        '
        Me.ChannelUpButton.BackgroundImage = CType(resources.GetObject("ChannelUpButton.BackgroundImage"), System.Drawing.Image)
        Me.ChannelUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ChannelUpButton.FlatAppearance.BorderSize = 0
        Me.ChannelUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChannelUpButton.Location = New System.Drawing.Point(264, 313)
        Me.ChannelUpButton.Name = "ChannelUpButton"
        Me.ChannelUpButton.Size = New System.Drawing.Size(53, 47)
        Me.ChannelUpButton.TabIndex = 90
        Me.ChannelUpButton.UseVisualStyleBackColor = True
        '
        'GuideButton
        '
        Me.GuideButton.BackgroundImage = CType(resources.GetObject("GuideButton.BackgroundImage"), System.Drawing.Image)
        Me.GuideButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GuideButton.FlatAppearance.BorderSize = 0
        Me.GuideButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GuideButton.Location = New System.Drawing.Point(281, 240)
        Me.GuideButton.Name = "GuideButton"
        Me.GuideButton.Size = New System.Drawing.Size(62, 47)
        Me.GuideButton.TabIndex = 89
        Me.GuideButton.UseVisualStyleBackColor = True
        '
        'LiveButton
        '
        Me.LiveButton.BackgroundImage = CType(resources.GetObject("LiveButton.BackgroundImage"), System.Drawing.Image)
        Me.LiveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveButton.FlatAppearance.BorderSize = 0
        Me.LiveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LiveButton.Location = New System.Drawing.Point(246, 99)
        Me.LiveButton.Name = "LiveButton"
        Me.LiveButton.Size = New System.Drawing.Size(41, 41)
        Me.LiveButton.TabIndex = 88
        Me.LiveButton.UseVisualStyleBackColor = True
        '
        'InfoButton
        '
        Me.InfoButton.BackgroundImage = CType(resources.GetObject("InfoButton.BackgroundImage"), System.Drawing.Image)
        Me.InfoButton.FlatAppearance.BorderSize = 0
        Me.InfoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoButton.Location = New System.Drawing.Point(288, 159)
        Me.InfoButton.Name = "InfoButton"
        Me.InfoButton.Size = New System.Drawing.Size(53, 47)
        Me.InfoButton.TabIndex = 87
        Me.InfoButton.UseVisualStyleBackColor = True
        '
        'BottomPB
        '
        Me.BottomPB.BackColor = System.Drawing.Color.White
        Me.BottomPB.BackgroundImage = CType(resources.GetObject("BottomPB.BackgroundImage"), System.Drawing.Image)
        Me.BottomPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BottomPB.Location = New System.Drawing.Point(751, 1)
        Me.BottomPB.Name = "BottomPB"
        Me.BottomPB.Size = New System.Drawing.Size(410, 354)
        Me.BottomPB.TabIndex = 86
        Me.BottomPB.TabStop = False
        '
        'MiddlePB
        '
        Me.MiddlePB.BackColor = System.Drawing.Color.White
        Me.MiddlePB.BackgroundImage = CType(resources.GetObject("MiddlePB.BackgroundImage"), System.Drawing.Image)
        Me.MiddlePB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MiddlePB.Location = New System.Drawing.Point(371, 1)
        Me.MiddlePB.Name = "MiddlePB"
        Me.MiddlePB.Size = New System.Drawing.Size(382, 354)
        Me.MiddlePB.TabIndex = 85
        Me.MiddlePB.TabStop = False
        '
        'SelectButton
        '
        Me.SelectButton.FlatAppearance.BorderSize = 0
        Me.SelectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectButton.Image = CType(resources.GetObject("SelectButton.Image"), System.Drawing.Image)
        Me.SelectButton.Location = New System.Drawing.Point(154, 197)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(58, 51)
        Me.SelectButton.TabIndex = 84
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'MainButton
        '
        Me.MainButton.BackColor = System.Drawing.Color.Transparent
        Me.MainButton.FlatAppearance.BorderSize = 0
        Me.MainButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainButton.Image = CType(resources.GetObject("MainButton.Image"), System.Drawing.Image)
        Me.MainButton.Location = New System.Drawing.Point(141, 51)
        Me.MainButton.Name = "MainButton"
        Me.MainButton.Size = New System.Drawing.Size(82, 59)
        Me.MainButton.TabIndex = 83
        Me.MainButton.UseVisualStyleBackColor = False
        '
        'TopPB
        '
        Me.TopPB.BackColor = System.Drawing.Color.White
        Me.TopPB.BackgroundImage = CType(resources.GetObject("TopPB.BackgroundImage"), System.Drawing.Image)
        Me.TopPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TopPB.Location = New System.Drawing.Point(0, 1)
        Me.TopPB.Name = "TopPB"
        Me.TopPB.Size = New System.Drawing.Size(374, 541)
        Me.TopPB.TabIndex = 81
        Me.TopPB.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.IphoneSelectButton)
        Me.TabPage4.Controls.Add(Me.IphoneGoButton)
        Me.TabPage4.Controls.Add(Me.SiriButton)
        Me.TabPage4.Controls.Add(Me.HomeScreenButton)
        Me.TabPage4.Controls.Add(Me.MakeSelectionButton)
        Me.TabPage4.Controls.Add(Me.MoveSelectButton)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "iPhone"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'IphoneSelectButton
        '
        Me.IphoneSelectButton.BackColor = System.Drawing.Color.Goldenrod
        Me.IphoneSelectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IphoneSelectButton.ForeColor = System.Drawing.Color.White
        Me.IphoneSelectButton.Location = New System.Drawing.Point(952, 148)
        Me.IphoneSelectButton.Name = "IphoneSelectButton"
        Me.IphoneSelectButton.Size = New System.Drawing.Size(150, 108)
        Me.IphoneSelectButton.TabIndex = 81
        Me.IphoneSelectButton.Text = "Select Item"
        Me.IphoneSelectButton.UseVisualStyleBackColor = False
        '
        'IphoneGoButton
        '
        Me.IphoneGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IphoneGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IphoneGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IphoneGoButton.ForeColor = System.Drawing.Color.White
        Me.IphoneGoButton.Location = New System.Drawing.Point(993, 413)
        Me.IphoneGoButton.Name = "IphoneGoButton"
        Me.IphoneGoButton.Size = New System.Drawing.Size(109, 93)
        Me.IphoneGoButton.TabIndex = 80
        Me.IphoneGoButton.Text = "Go"
        Me.IphoneGoButton.UseVisualStyleBackColor = False
        '
        'SiriButton
        '
        Me.SiriButton.BackColor = System.Drawing.Color.DeepPink
        Me.SiriButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiriButton.ForeColor = System.Drawing.Color.White
        Me.SiriButton.Location = New System.Drawing.Point(43, 148)
        Me.SiriButton.Name = "SiriButton"
        Me.SiriButton.Size = New System.Drawing.Size(152, 108)
        Me.SiriButton.TabIndex = 3
        Me.SiriButton.Text = "Siri"
        Me.SiriButton.UseVisualStyleBackColor = False
        '
        'HomeScreenButton
        '
        Me.HomeScreenButton.BackColor = System.Drawing.Color.Red
        Me.HomeScreenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeScreenButton.ForeColor = System.Drawing.Color.White
        Me.HomeScreenButton.Location = New System.Drawing.Point(260, 148)
        Me.HomeScreenButton.Name = "HomeScreenButton"
        Me.HomeScreenButton.Size = New System.Drawing.Size(146, 108)
        Me.HomeScreenButton.TabIndex = 2
        Me.HomeScreenButton.Text = "Home Screen"
        Me.HomeScreenButton.UseVisualStyleBackColor = False
        '
        'MakeSelectionButton
        '
        Me.MakeSelectionButton.BackColor = System.Drawing.Color.Purple
        Me.MakeSelectionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakeSelectionButton.ForeColor = System.Drawing.Color.White
        Me.MakeSelectionButton.Location = New System.Drawing.Point(719, 148)
        Me.MakeSelectionButton.Name = "MakeSelectionButton"
        Me.MakeSelectionButton.Size = New System.Drawing.Size(150, 108)
        Me.MakeSelectionButton.TabIndex = 1
        Me.MakeSelectionButton.Text = "Tap Item"
        Me.MakeSelectionButton.UseVisualStyleBackColor = False
        '
        'MoveSelectButton
        '
        Me.MoveSelectButton.BackColor = System.Drawing.SystemColors.Desktop
        Me.MoveSelectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveSelectButton.ForeColor = System.Drawing.Color.White
        Me.MoveSelectButton.Location = New System.Drawing.Point(473, 148)
        Me.MoveSelectButton.Name = "MoveSelectButton"
        Me.MoveSelectButton.Size = New System.Drawing.Size(170, 108)
        Me.MoveSelectButton.TabIndex = 0
        Me.MoveSelectButton.Text = "Move Select Box"
        Me.MoveSelectButton.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Phrases9Button)
        Me.TabPage5.Controls.Add(Me.Phrases8Button)
        Me.TabPage5.Controls.Add(Me.Phrases7Button)
        Me.TabPage5.Controls.Add(Me.Phrases6Button)
        Me.TabPage5.Controls.Add(Me.Phrases5Button)
        Me.TabPage5.Controls.Add(Me.Phrases4Button)
        Me.TabPage5.Controls.Add(Me.Phrases3Button)
        Me.TabPage5.Controls.Add(Me.Phrases2Button)
        Me.TabPage5.Controls.Add(Me.Phrases1Button)
        Me.TabPage5.Controls.Add(Me.PhrasesGuestButton)
        Me.TabPage5.Controls.Add(Me.PhrasesOtherButton)
        Me.TabPage5.Controls.Add(Me.PhrasesGrandkidsButton)
        Me.TabPage5.Controls.Add(Me.PhrasesFamilyButton)
        Me.TabPage5.Controls.Add(Me.PhrasesBodyButton)
        Me.TabPage5.Controls.Add(Me.PhrasesFoodButton)
        Me.TabPage5.Controls.Add(Me.PhrasesBathroomButton)
        Me.TabPage5.Controls.Add(Me.PhrasesGoButton)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Common Phrases"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Phrases9Button
        '
        Me.Phrases9Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases9Button.Location = New System.Drawing.Point(802, 394)
        Me.Phrases9Button.Name = "Phrases9Button"
        Me.Phrases9Button.Size = New System.Drawing.Size(265, 77)
        Me.Phrases9Button.TabIndex = 99
        Me.Phrases9Button.UseVisualStyleBackColor = True
        '
        'Phrases8Button
        '
        Me.Phrases8Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases8Button.Location = New System.Drawing.Point(432, 399)
        Me.Phrases8Button.Name = "Phrases8Button"
        Me.Phrases8Button.Size = New System.Drawing.Size(251, 77)
        Me.Phrases8Button.TabIndex = 98
        Me.Phrases8Button.UseVisualStyleBackColor = True
        '
        'Phrases7Button
        '
        Me.Phrases7Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases7Button.Location = New System.Drawing.Point(46, 399)
        Me.Phrases7Button.Name = "Phrases7Button"
        Me.Phrases7Button.Size = New System.Drawing.Size(247, 77)
        Me.Phrases7Button.TabIndex = 97
        Me.Phrases7Button.UseVisualStyleBackColor = True
        '
        'Phrases6Button
        '
        Me.Phrases6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases6Button.Location = New System.Drawing.Point(802, 266)
        Me.Phrases6Button.Name = "Phrases6Button"
        Me.Phrases6Button.Size = New System.Drawing.Size(265, 77)
        Me.Phrases6Button.TabIndex = 96
        Me.Phrases6Button.UseVisualStyleBackColor = True
        '
        'Phrases5Button
        '
        Me.Phrases5Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases5Button.Location = New System.Drawing.Point(432, 266)
        Me.Phrases5Button.Name = "Phrases5Button"
        Me.Phrases5Button.Size = New System.Drawing.Size(251, 77)
        Me.Phrases5Button.TabIndex = 95
        Me.Phrases5Button.UseVisualStyleBackColor = True
        '
        'Phrases4Button
        '
        Me.Phrases4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases4Button.Location = New System.Drawing.Point(46, 266)
        Me.Phrases4Button.Name = "Phrases4Button"
        Me.Phrases4Button.Size = New System.Drawing.Size(247, 77)
        Me.Phrases4Button.TabIndex = 94
        Me.Phrases4Button.UseVisualStyleBackColor = True
        '
        'Phrases3Button
        '
        Me.Phrases3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases3Button.Location = New System.Drawing.Point(802, 133)
        Me.Phrases3Button.Name = "Phrases3Button"
        Me.Phrases3Button.Size = New System.Drawing.Size(265, 77)
        Me.Phrases3Button.TabIndex = 93
        Me.Phrases3Button.UseVisualStyleBackColor = True
        '
        'Phrases2Button
        '
        Me.Phrases2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases2Button.Location = New System.Drawing.Point(432, 133)
        Me.Phrases2Button.Name = "Phrases2Button"
        Me.Phrases2Button.Size = New System.Drawing.Size(251, 77)
        Me.Phrases2Button.TabIndex = 92
        Me.Phrases2Button.UseVisualStyleBackColor = True
        '
        'Phrases1Button
        '
        Me.Phrases1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phrases1Button.Location = New System.Drawing.Point(46, 133)
        Me.Phrases1Button.Name = "Phrases1Button"
        Me.Phrases1Button.Size = New System.Drawing.Size(247, 77)
        Me.Phrases1Button.TabIndex = 91
        Me.Phrases1Button.UseVisualStyleBackColor = True
        '
        'PhrasesGuestButton
        '
        Me.PhrasesGuestButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesGuestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesGuestButton.Location = New System.Drawing.Point(520, 39)
        Me.PhrasesGuestButton.Name = "PhrasesGuestButton"
        Me.PhrasesGuestButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PhrasesGuestButton.Size = New System.Drawing.Size(89, 49)
        Me.PhrasesGuestButton.TabIndex = 90
        Me.PhrasesGuestButton.Text = "Guests"
        Me.PhrasesGuestButton.UseVisualStyleBackColor = False
        '
        'PhrasesOtherButton
        '
        Me.PhrasesOtherButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesOtherButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesOtherButton.Location = New System.Drawing.Point(1086, 39)
        Me.PhrasesOtherButton.Name = "PhrasesOtherButton"
        Me.PhrasesOtherButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhrasesOtherButton.Size = New System.Drawing.Size(96, 49)
        Me.PhrasesOtherButton.TabIndex = 89
        Me.PhrasesOtherButton.Text = "Other"
        Me.PhrasesOtherButton.UseVisualStyleBackColor = False
        '
        'PhrasesGrandkidsButton
        '
        Me.PhrasesGrandkidsButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesGrandkidsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesGrandkidsButton.Location = New System.Drawing.Point(890, 39)
        Me.PhrasesGrandkidsButton.Name = "PhrasesGrandkidsButton"
        Me.PhrasesGrandkidsButton.Size = New System.Drawing.Size(100, 49)
        Me.PhrasesGrandkidsButton.TabIndex = 88
        Me.PhrasesGrandkidsButton.Text = "Grandkids"
        Me.PhrasesGrandkidsButton.UseVisualStyleBackColor = False
        '
        'PhrasesFamilyButton
        '
        Me.PhrasesFamilyButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesFamilyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesFamilyButton.Location = New System.Drawing.Point(706, 39)
        Me.PhrasesFamilyButton.Name = "PhrasesFamilyButton"
        Me.PhrasesFamilyButton.Size = New System.Drawing.Size(91, 49)
        Me.PhrasesFamilyButton.TabIndex = 87
        Me.PhrasesFamilyButton.Text = "Family"
        Me.PhrasesFamilyButton.UseVisualStyleBackColor = False
        '
        'PhrasesBodyButton
        '
        Me.PhrasesBodyButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesBodyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesBodyButton.Location = New System.Drawing.Point(352, 39)
        Me.PhrasesBodyButton.Name = "PhrasesBodyButton"
        Me.PhrasesBodyButton.Size = New System.Drawing.Size(84, 49)
        Me.PhrasesBodyButton.TabIndex = 86
        Me.PhrasesBodyButton.Text = "Body"
        Me.PhrasesBodyButton.UseVisualStyleBackColor = False
        '
        'PhrasesFoodButton
        '
        Me.PhrasesFoodButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesFoodButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesFoodButton.Location = New System.Drawing.Point(176, 39)
        Me.PhrasesFoodButton.Name = "PhrasesFoodButton"
        Me.PhrasesFoodButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhrasesFoodButton.Size = New System.Drawing.Size(100, 49)
        Me.PhrasesFoodButton.TabIndex = 85
        Me.PhrasesFoodButton.Text = "Food/Drink"
        Me.PhrasesFoodButton.UseVisualStyleBackColor = False
        '
        'PhrasesBathroomButton
        '
        Me.PhrasesBathroomButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PhrasesBathroomButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesBathroomButton.Location = New System.Drawing.Point(0, 39)
        Me.PhrasesBathroomButton.Name = "PhrasesBathroomButton"
        Me.PhrasesBathroomButton.Size = New System.Drawing.Size(105, 49)
        Me.PhrasesBathroomButton.TabIndex = 84
        Me.PhrasesBathroomButton.Text = "Bathroom"
        Me.PhrasesBathroomButton.UseVisualStyleBackColor = False
        '
        'PhrasesGoButton
        '
        Me.PhrasesGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PhrasesGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhrasesGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhrasesGoButton.ForeColor = System.Drawing.Color.White
        Me.PhrasesGoButton.Location = New System.Drawing.Point(1070, 477)
        Me.PhrasesGoButton.Name = "PhrasesGoButton"
        Me.PhrasesGoButton.Size = New System.Drawing.Size(109, 93)
        Me.PhrasesGoButton.TabIndex = 82
        Me.PhrasesGoButton.Text = "Go"
        Me.PhrasesGoButton.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PrayerBottomButton)
        Me.TabPage6.Controls.Add(Me.PrayerTopButton)
        Me.TabPage6.Controls.Add(Me.ScrollUpButton)
        Me.TabPage6.Controls.Add(Me.PrayerGoButton)
        Me.TabPage6.Controls.Add(Me.ScrollDownButton)
        Me.TabPage6.Controls.Add(Me.Label3)
        Me.TabPage6.Controls.Add(Me.PrayerListBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Prayer List"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'PrayerBottomButton
        '
        Me.PrayerBottomButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrayerBottomButton.Location = New System.Drawing.Point(1055, 117)
        Me.PrayerBottomButton.Name = "PrayerBottomButton"
        Me.PrayerBottomButton.Size = New System.Drawing.Size(85, 40)
        Me.PrayerBottomButton.TabIndex = 84
        Me.PrayerBottomButton.Text = "Bottom"
        Me.PrayerBottomButton.UseVisualStyleBackColor = True
        '
        'PrayerTopButton
        '
        Me.PrayerTopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrayerTopButton.Location = New System.Drawing.Point(897, 117)
        Me.PrayerTopButton.Name = "PrayerTopButton"
        Me.PrayerTopButton.Size = New System.Drawing.Size(85, 40)
        Me.PrayerTopButton.TabIndex = 83
        Me.PrayerTopButton.Text = "Top"
        Me.PrayerTopButton.UseVisualStyleBackColor = True
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Location = New System.Drawing.Point(19, 66)
        Me.ScrollUpButton.Name = "ScrollUpButton"
        Me.ScrollUpButton.Size = New System.Drawing.Size(126, 34)
        Me.ScrollUpButton.TabIndex = 82
        Me.ScrollUpButton.Text = "Scroll Up"
        Me.ScrollUpButton.UseMnemonic = False
        Me.ScrollUpButton.UseVisualStyleBackColor = True
        '
        'PrayerGoButton
        '
        Me.PrayerGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PrayerGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrayerGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrayerGoButton.ForeColor = System.Drawing.Color.White
        Me.PrayerGoButton.Location = New System.Drawing.Point(1031, 430)
        Me.PrayerGoButton.Name = "PrayerGoButton"
        Me.PrayerGoButton.Size = New System.Drawing.Size(109, 93)
        Me.PrayerGoButton.TabIndex = 81
        Me.PrayerGoButton.Text = "Go"
        Me.PrayerGoButton.UseVisualStyleBackColor = False
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Location = New System.Drawing.Point(19, 517)
        Me.ScrollDownButton.Name = "ScrollDownButton"
        Me.ScrollDownButton.Size = New System.Drawing.Size(126, 44)
        Me.ScrollDownButton.TabIndex = 2
        Me.ScrollDownButton.Text = "Scroll Down"
        Me.ScrollDownButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 29)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "PRAYER LIST"
        '
        'PrayerListBox
        '
        Me.PrayerListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrayerListBox.FormattingEnabled = True
        Me.PrayerListBox.ItemHeight = 24
        Me.PrayerListBox.Location = New System.Drawing.Point(19, 117)
        Me.PrayerListBox.Name = "PrayerListBox"
        Me.PrayerListBox.Size = New System.Drawing.Size(845, 388)
        Me.PrayerListBox.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.ControlVolDownButton)
        Me.TabPage7.Controls.Add(Me.ControlVolUpButton)
        Me.TabPage7.Controls.Add(Me.ControlStopButton)
        Me.TabPage7.Controls.Add(Me.ControlNoButton)
        Me.TabPage7.Controls.Add(Me.ControlYesButton)
        Me.TabPage7.Controls.Add(Me.ControlGoButton)
        Me.TabPage7.Controls.Add(Me.Control6Button)
        Me.TabPage7.Controls.Add(Me.Control5Button)
        Me.TabPage7.Controls.Add(Me.Control4Button)
        Me.TabPage7.Controls.Add(Me.Control3Button)
        Me.TabPage7.Controls.Add(Me.ControlNewsButton)
        Me.TabPage7.Controls.Add(Me.ControlOtherButton)
        Me.TabPage7.Controls.Add(Me.ControlControlButton)
        Me.TabPage7.Controls.Add(Me.ControlCommButton)
        Me.TabPage7.Controls.Add(Me.ControlFunButton)
        Me.TabPage7.Controls.Add(Me.ControlMusicButton)
        Me.TabPage7.Controls.Add(Me.ControlUtilitiesButton)
        Me.TabPage7.Controls.Add(Me.Control2Button)
        Me.TabPage7.Controls.Add(Me.Control1Button)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Control Tools"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ControlVolDownButton
        '
        Me.ControlVolDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlVolDownButton.Location = New System.Drawing.Point(417, 508)
        Me.ControlVolDownButton.Name = "ControlVolDownButton"
        Me.ControlVolDownButton.Size = New System.Drawing.Size(100, 23)
        Me.ControlVolDownButton.TabIndex = 109
        Me.ControlVolDownButton.Text = "Volume Down"
        Me.ControlVolDownButton.UseMnemonic = False
        Me.ControlVolDownButton.UseVisualStyleBackColor = True
        '
        'ControlVolUpButton
        '
        Me.ControlVolUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlVolUpButton.Location = New System.Drawing.Point(207, 508)
        Me.ControlVolUpButton.Name = "ControlVolUpButton"
        Me.ControlVolUpButton.Size = New System.Drawing.Size(100, 23)
        Me.ControlVolUpButton.TabIndex = 108
        Me.ControlVolUpButton.Text = "Volume Up"
        Me.ControlVolUpButton.UseVisualStyleBackColor = True
        '
        'ControlStopButton
        '
        Me.ControlStopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlStopButton.Location = New System.Drawing.Point(16, 508)
        Me.ControlStopButton.Name = "ControlStopButton"
        Me.ControlStopButton.Size = New System.Drawing.Size(75, 23)
        Me.ControlStopButton.TabIndex = 107
        Me.ControlStopButton.Text = "STOP"
        Me.ControlStopButton.UseVisualStyleBackColor = True
        '
        'ControlNoButton
        '
        Me.ControlNoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNoButton.Location = New System.Drawing.Point(833, 508)
        Me.ControlNoButton.Name = "ControlNoButton"
        Me.ControlNoButton.Size = New System.Drawing.Size(75, 23)
        Me.ControlNoButton.TabIndex = 106
        Me.ControlNoButton.Text = "NO"
        Me.ControlNoButton.UseVisualStyleBackColor = True
        '
        'ControlYesButton
        '
        Me.ControlYesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlYesButton.Location = New System.Drawing.Point(635, 508)
        Me.ControlYesButton.Name = "ControlYesButton"
        Me.ControlYesButton.Size = New System.Drawing.Size(75, 23)
        Me.ControlYesButton.TabIndex = 105
        Me.ControlYesButton.Text = "YES"
        Me.ControlYesButton.UseVisualStyleBackColor = True
        '
        'ControlGoButton
        '
        Me.ControlGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ControlGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlGoButton.ForeColor = System.Drawing.Color.White
        Me.ControlGoButton.Location = New System.Drawing.Point(1054, 438)
        Me.ControlGoButton.Name = "ControlGoButton"
        Me.ControlGoButton.Size = New System.Drawing.Size(109, 93)
        Me.ControlGoButton.TabIndex = 104
        Me.ControlGoButton.Text = "Go"
        Me.ControlGoButton.UseVisualStyleBackColor = False
        '
        'Control6Button
        '
        Me.Control6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control6Button.Location = New System.Drawing.Point(635, 379)
        Me.Control6Button.Name = "Control6Button"
        Me.Control6Button.Size = New System.Drawing.Size(189, 45)
        Me.Control6Button.TabIndex = 103
        Me.Control6Button.Text = "Weather"
        Me.Control6Button.UseVisualStyleBackColor = True
        '
        'Control5Button
        '
        Me.Control5Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control5Button.Location = New System.Drawing.Point(635, 289)
        Me.Control5Button.Name = "Control5Button"
        Me.Control5Button.Size = New System.Drawing.Size(189, 46)
        Me.Control5Button.TabIndex = 102
        Me.Control5Button.Text = "Weather"
        Me.Control5Button.UseVisualStyleBackColor = True
        '
        'Control4Button
        '
        Me.Control4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control4Button.Location = New System.Drawing.Point(635, 198)
        Me.Control4Button.Name = "Control4Button"
        Me.Control4Button.Size = New System.Drawing.Size(189, 45)
        Me.Control4Button.TabIndex = 101
        Me.Control4Button.Text = "Weather"
        Me.Control4Button.UseVisualStyleBackColor = True
        '
        'Control3Button
        '
        Me.Control3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control3Button.Location = New System.Drawing.Point(112, 379)
        Me.Control3Button.Name = "Control3Button"
        Me.Control3Button.Size = New System.Drawing.Size(202, 45)
        Me.Control3Button.TabIndex = 100
        Me.Control3Button.Text = "Weather"
        Me.Control3Button.UseVisualStyleBackColor = True
        '
        'ControlNewsButton
        '
        Me.ControlNewsButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlNewsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNewsButton.Location = New System.Drawing.Point(290, 99)
        Me.ControlNewsButton.Name = "ControlNewsButton"
        Me.ControlNewsButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ControlNewsButton.Size = New System.Drawing.Size(118, 52)
        Me.ControlNewsButton.TabIndex = 99
        Me.ControlNewsButton.Text = "News"
        Me.ControlNewsButton.UseVisualStyleBackColor = False
        '
        'ControlOtherButton
        '
        Me.ControlOtherButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlOtherButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlOtherButton.Location = New System.Drawing.Point(719, 25)
        Me.ControlOtherButton.Name = "ControlOtherButton"
        Me.ControlOtherButton.Size = New System.Drawing.Size(105, 52)
        Me.ControlOtherButton.TabIndex = 98
        Me.ControlOtherButton.Text = "Other"
        Me.ControlOtherButton.UseVisualStyleBackColor = False
        '
        'ControlControlButton
        '
        Me.ControlControlButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlControlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlControlButton.Location = New System.Drawing.Point(518, 99)
        Me.ControlControlButton.Name = "ControlControlButton"
        Me.ControlControlButton.Size = New System.Drawing.Size(112, 52)
        Me.ControlControlButton.TabIndex = 97
        Me.ControlControlButton.Text = "Control"
        Me.ControlControlButton.UseVisualStyleBackColor = False
        '
        'ControlCommButton
        '
        Me.ControlCommButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlCommButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlCommButton.Location = New System.Drawing.Point(518, 25)
        Me.ControlCommButton.Name = "ControlCommButton"
        Me.ControlCommButton.Size = New System.Drawing.Size(112, 52)
        Me.ControlCommButton.TabIndex = 96
        Me.ControlCommButton.Text = "Communicate"
        Me.ControlCommButton.UseVisualStyleBackColor = False
        '
        'ControlFunButton
        '
        Me.ControlFunButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlFunButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlFunButton.Location = New System.Drawing.Point(290, 25)
        Me.ControlFunButton.Name = "ControlFunButton"
        Me.ControlFunButton.Size = New System.Drawing.Size(118, 52)
        Me.ControlFunButton.TabIndex = 95
        Me.ControlFunButton.Text = "Fun"
        Me.ControlFunButton.UseVisualStyleBackColor = False
        '
        'ControlMusicButton
        '
        Me.ControlMusicButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlMusicButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlMusicButton.Location = New System.Drawing.Point(43, 99)
        Me.ControlMusicButton.Name = "ControlMusicButton"
        Me.ControlMusicButton.Size = New System.Drawing.Size(123, 52)
        Me.ControlMusicButton.TabIndex = 94
        Me.ControlMusicButton.Text = "Music"
        Me.ControlMusicButton.UseVisualStyleBackColor = False
        '
        'ControlUtilitiesButton
        '
        Me.ControlUtilitiesButton.BackColor = System.Drawing.Color.OrangeRed
        Me.ControlUtilitiesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlUtilitiesButton.Location = New System.Drawing.Point(42, 25)
        Me.ControlUtilitiesButton.Name = "ControlUtilitiesButton"
        Me.ControlUtilitiesButton.Size = New System.Drawing.Size(124, 52)
        Me.ControlUtilitiesButton.TabIndex = 93
        Me.ControlUtilitiesButton.Text = "Utilities"
        Me.ControlUtilitiesButton.UseVisualStyleBackColor = False
        '
        'Control2Button
        '
        Me.Control2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control2Button.Location = New System.Drawing.Point(112, 289)
        Me.Control2Button.Name = "Control2Button"
        Me.Control2Button.Size = New System.Drawing.Size(202, 46)
        Me.Control2Button.TabIndex = 92
        Me.Control2Button.Text = "Weather"
        Me.Control2Button.UseVisualStyleBackColor = True
        '
        'Control1Button
        '
        Me.Control1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control1Button.Location = New System.Drawing.Point(112, 198)
        Me.Control1Button.Name = "Control1Button"
        Me.Control1Button.Size = New System.Drawing.Size(202, 45)
        Me.Control1Button.TabIndex = 91
        Me.Control1Button.Text = "Weather"
        Me.Control1Button.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.BrowserTabButton)
        Me.TabPage13.Controls.Add(Me.BrowserScanButton)
        Me.TabPage13.Controls.Add(Me.BrowserGoButton)
        Me.TabPage13.Controls.Add(Me.Browser12Button)
        Me.TabPage13.Controls.Add(Me.Browser10Button)
        Me.TabPage13.Controls.Add(Me.Browser8Button)
        Me.TabPage13.Controls.Add(Me.Browser11Button)
        Me.TabPage13.Controls.Add(Me.Browser9Button)
        Me.TabPage13.Controls.Add(Me.Browser7Button)
        Me.TabPage13.Controls.Add(Me.Browser6Button)
        Me.TabPage13.Controls.Add(Me.Browser4Button)
        Me.TabPage13.Controls.Add(Me.Browser2Button)
        Me.TabPage13.Controls.Add(Me.Browser5Button)
        Me.TabPage13.Controls.Add(Me.Browser3Button)
        Me.TabPage13.Controls.Add(Me.Browser1Button)
        Me.TabPage13.Controls.Add(Me.BrowserRightButton)
        Me.TabPage13.Controls.Add(Me.BrowserMiddleButton)
        Me.TabPage13.Controls.Add(Me.BrowserLeftButton)
        Me.TabPage13.Controls.Add(Me.BrowserUpButton)
        Me.TabPage13.Controls.Add(Me.BrowserDownButton)
        Me.TabPage13.Controls.Add(Me.BrowserTopButton)
        Me.TabPage13.Controls.Add(Me.BrowserScrollDownButton)
        Me.TabPage13.Controls.Add(Me.WebBrowser1)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage13.TabIndex = 8
        Me.TabPage13.Text = "Browser"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'BrowserTabButton
        '
        Me.BrowserTabButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserTabButton.Location = New System.Drawing.Point(1046, 317)
        Me.BrowserTabButton.Name = "BrowserTabButton"
        Me.BrowserTabButton.Size = New System.Drawing.Size(95, 23)
        Me.BrowserTabButton.TabIndex = 115
        Me.BrowserTabButton.Text = "Tab"
        Me.BrowserTabButton.UseVisualStyleBackColor = True
        '
        'BrowserScanButton
        '
        Me.BrowserScanButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserScanButton.Location = New System.Drawing.Point(768, 515)
        Me.BrowserScanButton.Name = "BrowserScanButton"
        Me.BrowserScanButton.Size = New System.Drawing.Size(202, 45)
        Me.BrowserScanButton.TabIndex = 114
        Me.BrowserScanButton.Text = "Scan Web Page"
        Me.BrowserScanButton.UseVisualStyleBackColor = True
        '
        'BrowserGoButton
        '
        Me.BrowserGoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BrowserGoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowserGoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserGoButton.ForeColor = System.Drawing.Color.White
        Me.BrowserGoButton.Location = New System.Drawing.Point(1059, 467)
        Me.BrowserGoButton.Name = "BrowserGoButton"
        Me.BrowserGoButton.Size = New System.Drawing.Size(109, 93)
        Me.BrowserGoButton.TabIndex = 113
        Me.BrowserGoButton.Text = "Go"
        Me.BrowserGoButton.UseVisualStyleBackColor = False
        '
        'Browser12Button
        '
        Me.Browser12Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser12Button.Location = New System.Drawing.Point(341, 487)
        Me.Browser12Button.Name = "Browser12Button"
        Me.Browser12Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser12Button.TabIndex = 112
        Me.Browser12Button.Text = "Weather"
        Me.Browser12Button.UseVisualStyleBackColor = True
        '
        'Browser10Button
        '
        Me.Browser10Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser10Button.Location = New System.Drawing.Point(341, 397)
        Me.Browser10Button.Name = "Browser10Button"
        Me.Browser10Button.Size = New System.Drawing.Size(202, 46)
        Me.Browser10Button.TabIndex = 111
        Me.Browser10Button.Text = "Weather"
        Me.Browser10Button.UseVisualStyleBackColor = True
        '
        'Browser8Button
        '
        Me.Browser8Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser8Button.Location = New System.Drawing.Point(341, 306)
        Me.Browser8Button.Name = "Browser8Button"
        Me.Browser8Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser8Button.TabIndex = 110
        Me.Browser8Button.Text = "Weather"
        Me.Browser8Button.UseVisualStyleBackColor = True
        '
        'Browser11Button
        '
        Me.Browser11Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser11Button.Location = New System.Drawing.Point(24, 487)
        Me.Browser11Button.Name = "Browser11Button"
        Me.Browser11Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser11Button.TabIndex = 109
        Me.Browser11Button.Text = "Weather"
        Me.Browser11Button.UseVisualStyleBackColor = True
        '
        'Browser9Button
        '
        Me.Browser9Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser9Button.Location = New System.Drawing.Point(24, 397)
        Me.Browser9Button.Name = "Browser9Button"
        Me.Browser9Button.Size = New System.Drawing.Size(202, 46)
        Me.Browser9Button.TabIndex = 108
        Me.Browser9Button.Text = "Weather"
        Me.Browser9Button.UseVisualStyleBackColor = True
        '
        'Browser7Button
        '
        Me.Browser7Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser7Button.Location = New System.Drawing.Point(24, 306)
        Me.Browser7Button.Name = "Browser7Button"
        Me.Browser7Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser7Button.TabIndex = 107
        Me.Browser7Button.Text = "Weather"
        Me.Browser7Button.UseVisualStyleBackColor = True
        '
        'Browser6Button
        '
        Me.Browser6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser6Button.Location = New System.Drawing.Point(341, 216)
        Me.Browser6Button.Name = "Browser6Button"
        Me.Browser6Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser6Button.TabIndex = 106
        Me.Browser6Button.Text = "Weather"
        Me.Browser6Button.UseVisualStyleBackColor = True
        '
        'Browser4Button
        '
        Me.Browser4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser4Button.Location = New System.Drawing.Point(341, 126)
        Me.Browser4Button.Name = "Browser4Button"
        Me.Browser4Button.Size = New System.Drawing.Size(202, 46)
        Me.Browser4Button.TabIndex = 105
        Me.Browser4Button.Text = "www.councilroad.org"
        Me.Browser4Button.UseVisualStyleBackColor = True
        '
        'Browser2Button
        '
        Me.Browser2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser2Button.Location = New System.Drawing.Point(341, 35)
        Me.Browser2Button.Name = "Browser2Button"
        Me.Browser2Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser2Button.TabIndex = 104
        Me.Browser2Button.Text = "www.instagram.com"
        Me.Browser2Button.UseVisualStyleBackColor = True
        '
        'Browser5Button
        '
        Me.Browser5Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser5Button.Location = New System.Drawing.Point(24, 216)
        Me.Browser5Button.Name = "Browser5Button"
        Me.Browser5Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser5Button.TabIndex = 103
        Me.Browser5Button.Text = "Weather"
        Me.Browser5Button.UseVisualStyleBackColor = True
        '
        'Browser3Button
        '
        Me.Browser3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser3Button.Location = New System.Drawing.Point(24, 126)
        Me.Browser3Button.Name = "Browser3Button"
        Me.Browser3Button.Size = New System.Drawing.Size(202, 46)
        Me.Browser3Button.TabIndex = 102
        Me.Browser3Button.Text = "www.facebook.com"
        Me.Browser3Button.UseVisualStyleBackColor = True
        '
        'Browser1Button
        '
        Me.Browser1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser1Button.Location = New System.Drawing.Point(24, 35)
        Me.Browser1Button.Name = "Browser1Button"
        Me.Browser1Button.Size = New System.Drawing.Size(202, 45)
        Me.Browser1Button.TabIndex = 101
        Me.Browser1Button.Text = "www.foxnews.com"
        Me.Browser1Button.UseVisualStyleBackColor = True
        '
        'BrowserRightButton
        '
        Me.BrowserRightButton.BackColor = System.Drawing.Color.Blue
        Me.BrowserRightButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BrowserRightButton.FlatAppearance.BorderSize = 0
        Me.BrowserRightButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BrowserRightButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BrowserRightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowserRightButton.Location = New System.Drawing.Point(925, 65)
        Me.BrowserRightButton.Name = "BrowserRightButton"
        Me.BrowserRightButton.Size = New System.Drawing.Size(95, 4)
        Me.BrowserRightButton.TabIndex = 92
        Me.BrowserRightButton.UseMnemonic = False
        Me.BrowserRightButton.UseVisualStyleBackColor = False
        '
        'BrowserMiddleButton
        '
        Me.BrowserMiddleButton.BackColor = System.Drawing.Color.Blue
        Me.BrowserMiddleButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BrowserMiddleButton.FlatAppearance.BorderSize = 0
        Me.BrowserMiddleButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BrowserMiddleButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BrowserMiddleButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowserMiddleButton.Location = New System.Drawing.Point(819, 65)
        Me.BrowserMiddleButton.Name = "BrowserMiddleButton"
        Me.BrowserMiddleButton.Size = New System.Drawing.Size(100, 4)
        Me.BrowserMiddleButton.TabIndex = 91
        Me.BrowserMiddleButton.UseMnemonic = False
        Me.BrowserMiddleButton.UseVisualStyleBackColor = False
        '
        'BrowserLeftButton
        '
        Me.BrowserLeftButton.BackColor = System.Drawing.Color.Blue
        Me.BrowserLeftButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BrowserLeftButton.FlatAppearance.BorderSize = 0
        Me.BrowserLeftButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BrowserLeftButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BrowserLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowserLeftButton.Location = New System.Drawing.Point(710, 65)
        Me.BrowserLeftButton.Name = "BrowserLeftButton"
        Me.BrowserLeftButton.Size = New System.Drawing.Size(103, 4)
        Me.BrowserLeftButton.TabIndex = 90
        Me.BrowserLeftButton.UseMnemonic = False
        Me.BrowserLeftButton.UseVisualStyleBackColor = False
        '
        'BrowserUpButton
        '
        Me.BrowserUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserUpButton.Location = New System.Drawing.Point(1046, 77)
        Me.BrowserUpButton.Name = "BrowserUpButton"
        Me.BrowserUpButton.Size = New System.Drawing.Size(95, 23)
        Me.BrowserUpButton.TabIndex = 88
        Me.BrowserUpButton.Text = "Up"
        Me.BrowserUpButton.UseVisualStyleBackColor = True
        '
        'BrowserDownButton
        '
        Me.BrowserDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserDownButton.Location = New System.Drawing.Point(1046, 363)
        Me.BrowserDownButton.Name = "BrowserDownButton"
        Me.BrowserDownButton.Size = New System.Drawing.Size(95, 23)
        Me.BrowserDownButton.TabIndex = 87
        Me.BrowserDownButton.Text = "Down"
        Me.BrowserDownButton.UseVisualStyleBackColor = True
        '
        'BrowserTopButton
        '
        Me.BrowserTopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserTopButton.Location = New System.Drawing.Point(1046, 35)
        Me.BrowserTopButton.Name = "BrowserTopButton"
        Me.BrowserTopButton.Size = New System.Drawing.Size(95, 23)
        Me.BrowserTopButton.TabIndex = 86
        Me.BrowserTopButton.Text = "Top of Page"
        Me.BrowserTopButton.UseVisualStyleBackColor = True
        '
        'BrowserScrollDownButton
        '
        Me.BrowserScrollDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserScrollDownButton.Location = New System.Drawing.Point(1046, 409)
        Me.BrowserScrollDownButton.Name = "BrowserScrollDownButton"
        Me.BrowserScrollDownButton.Size = New System.Drawing.Size(95, 23)
        Me.BrowserScrollDownButton.TabIndex = 85
        Me.BrowserScrollDownButton.Text = "Scroll Down"
        Me.BrowserScrollDownButton.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(710, 35)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(309, 434)
        Me.WebBrowser1.TabIndex = 84
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SpeedSaveButton)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.SpeedTB)
        Me.TabPage8.Controls.Add(Me.Label2)
        Me.TabPage8.Controls.Add(Me.ConnectButton)
        Me.TabPage8.Controls.Add(Me.NameCombo)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1182, 573)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Settings"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'SpeedSaveButton
        '
        Me.SpeedSaveButton.Location = New System.Drawing.Point(117, 84)
        Me.SpeedSaveButton.Name = "SpeedSaveButton"
        Me.SpeedSaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SpeedSaveButton.TabIndex = 7
        Me.SpeedSaveButton.Text = "Save"
        Me.SpeedSaveButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(397, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Speed: (Use a number from 1 to 1,000 - the higher the number the slower the gaze)"
        '
        'SpeedTB
        '
        Me.SpeedTB.Location = New System.Drawing.Point(6, 84)
        Me.SpeedTB.Name = "SpeedTB"
        Me.SpeedTB.Size = New System.Drawing.Size(100, 20)
        Me.SpeedTB.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Bluetooth Device COM Port"
        '
        'ConnectButton
        '
        Me.ConnectButton.Location = New System.Drawing.Point(150, 25)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(75, 23)
        Me.ConnectButton.TabIndex = 3
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = True
        '
        'NameCombo
        '
        Me.NameCombo.FormattingEnabled = True
        Me.NameCombo.Location = New System.Drawing.Point(6, 27)
        Me.NameCombo.Name = "NameCombo"
        Me.NameCombo.Size = New System.Drawing.Size(138, 21)
        Me.NameCombo.TabIndex = 2
        '
        'AudioButton
        '
        Me.AudioButton.BackColor = System.Drawing.Color.White
        Me.AudioButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AudioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioButton.Location = New System.Drawing.Point(1196, 12)
        Me.AudioButton.Name = "AudioButton"
        Me.AudioButton.Size = New System.Drawing.Size(57, 52)
        Me.AudioButton.TabIndex = 82
        Me.AudioButton.Text = "Sound"
        Me.AudioButton.UseVisualStyleBackColor = False
        '
        'HomeButton
        '
        Me.HomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Location = New System.Drawing.Point(12, 12)
        Me.HomeButton.Name = "HomeButton"
        Me.HomeButton.Size = New System.Drawing.Size(105, 52)
        Me.HomeButton.TabIndex = 1
        Me.HomeButton.Text = "HOME"
        Me.HomeButton.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(0, 0)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(200, 100)
        Me.TabPage9.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(0, 0)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(200, 100)
        Me.TabPage10.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(192, 74)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(192, 74)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Location = New System.Drawing.Point(150, 12)
        Me.KeyboardButton.Name = "KeyboardButton"
        Me.KeyboardButton.Size = New System.Drawing.Size(100, 52)
        Me.KeyboardButton.TabIndex = 2
        Me.KeyboardButton.Text = "KEYBOARD"
        Me.KeyboardButton.UseVisualStyleBackColor = True
        '
        'TivoButton
        '
        Me.TivoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TivoButton.Location = New System.Drawing.Point(279, 12)
        Me.TivoButton.Name = "TivoButton"
        Me.TivoButton.Size = New System.Drawing.Size(110, 52)
        Me.TivoButton.TabIndex = 3
        Me.TivoButton.Text = "TIVO"
        Me.TivoButton.UseVisualStyleBackColor = True
        '
        'SpeakButton
        '
        Me.SpeakButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeakButton.Location = New System.Drawing.Point(573, 12)
        Me.SpeakButton.Name = "SpeakButton"
        Me.SpeakButton.Size = New System.Drawing.Size(112, 52)
        Me.SpeakButton.TabIndex = 4
        Me.SpeakButton.Text = "SPEAK"
        Me.SpeakButton.UseVisualStyleBackColor = True
        '
        'PrayButton
        '
        Me.PrayButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrayButton.Location = New System.Drawing.Point(721, 12)
        Me.PrayButton.Name = "PrayButton"
        Me.PrayButton.Size = New System.Drawing.Size(119, 52)
        Me.PrayButton.TabIndex = 5
        Me.PrayButton.Text = "PRAY"
        Me.PrayButton.UseVisualStyleBackColor = True
        '
        'ToolsButton
        '
        Me.ToolsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsButton.Location = New System.Drawing.Point(877, 12)
        Me.ToolsButton.Name = "ToolsButton"
        Me.ToolsButton.Size = New System.Drawing.Size(124, 52)
        Me.ToolsButton.TabIndex = 6
        Me.ToolsButton.Text = "TOOLS"
        Me.ToolsButton.UseVisualStyleBackColor = True
        '
        'IphoneButton
        '
        Me.IphoneButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IphoneButton.Location = New System.Drawing.Point(420, 12)
        Me.IphoneButton.Name = "IphoneButton"
        Me.IphoneButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.IphoneButton.Size = New System.Drawing.Size(112, 52)
        Me.IphoneButton.TabIndex = 83
        Me.IphoneButton.Text = "IPHONE"
        Me.IphoneButton.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 200
        '
        'Timer3
        '
        Me.Timer3.Interval = 3000
        '
        'BrowserButton
        '
        Me.BrowserButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserButton.Location = New System.Drawing.Point(1041, 12)
        Me.BrowserButton.Name = "BrowserButton"
        Me.BrowserButton.Size = New System.Drawing.Size(124, 52)
        Me.BrowserButton.TabIndex = 84
        Me.BrowserButton.Text = "BROWSER"
        Me.BrowserButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(-2, 81)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1190, 599)
        Me.TabControl1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1334, 753)
        Me.Controls.Add(Me.BrowserButton)
        Me.Controls.Add(Me.IphoneButton)
        Me.Controls.Add(Me.ToolsButton)
        Me.Controls.Add(Me.PrayButton)
        Me.Controls.Add(Me.SpeakButton)
        Me.Controls.Add(Me.TivoButton)
        Me.Controls.Add(Me.KeyboardButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.HomeButton)
        Me.Controls.Add(Me.AudioButton)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eye Track"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiddlePB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
