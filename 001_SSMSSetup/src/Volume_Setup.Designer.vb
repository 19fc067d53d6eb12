<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volume_Setup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Volume_Setup))
        Me.ListBox_Mixers = New System.Windows.Forms.ListBox
        Me.ListBox_DestLines = New System.Windows.Forms.ListBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Process_Win7Record = New System.Diagnostics.Process
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Timer_SetControls = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Mute = New System.Windows.Forms.Label
        Me.Process_Win7Playback = New System.Diagnostics.Process
        Me.Timer_VolWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Label_RecordingInstructions = New System.Windows.Forms.Label
        Me.TrackBar_Test = New System.Windows.Forms.TrackBar
        Me.Label_LS1 = New System.Windows.Forms.Label
        Me.Label_LS2 = New System.Windows.Forms.Label
        Me.Button_Select = New System.Windows.Forms.Button
        Me.Label_Primary = New System.Windows.Forms.Label
        Me.Label_Secondary = New System.Windows.Forms.Label
        Me.Label_Test_Instruction = New System.Windows.Forms.Label
        Me.Timer_MuteOff = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_Test = New System.Windows.Forms.CheckBox
        Me.Label_Instructions = New System.Windows.Forms.Label
        Me.Button_Continue = New System.Windows.Forms.Button
        Me.Label_Box1 = New System.Windows.Forms.Label
        Me.Label_Box2 = New System.Windows.Forms.Label
        Me.Label_Selection = New System.Windows.Forms.Label
        Me.Panel_Inputs = New System.Windows.Forms.Panel
        Me.Label_BackOnly = New System.Windows.Forms.Label
        Me.Label_PlugOrder = New System.Windows.Forms.Label
        Me.Label_FrontPhones = New System.Windows.Forms.Label
        Me.Label_DualInput = New System.Windows.Forms.Label
        Me.Button_DualInput = New System.Windows.Forms.Button
        Me.Label_Microphone = New System.Windows.Forms.Label
        Me.Label_LineIn = New System.Windows.Forms.Label
        Me.Label_Earphones = New System.Windows.Forms.Label
        Me.Button_Inputs = New System.Windows.Forms.Button
        Me.Button_Plugs = New System.Windows.Forms.Button
        Me.Button_Record = New System.Windows.Forms.Button
        Me.Button_Play = New System.Windows.Forms.Button
        Me.Button_Fail = New System.Windows.Forms.Button
        Me.Label_Instructions2 = New System.Windows.Forms.Label
        Me.OpenFileDialog_Profiles = New System.Windows.Forms.OpenFileDialog
        Me.Button_Examples = New System.Windows.Forms.Button
        Me.Button_Quit = New System.Windows.Forms.Button
        Me.Label_Device = New System.Windows.Forms.Label
        Me.Label_DeviceToSelect = New System.Windows.Forms.Label
        Me.VolumeControl = New AxVCProX.AxvcproVolumeControlX
        Me.Button_RunSound = New System.Windows.Forms.Button
        Me.Label_Test = New System.Windows.Forms.Label
        Me.Label_TestMix = New System.Windows.Forms.Label
        Me.TrackBar_TestMix = New System.Windows.Forms.TrackBar
        Me.Panel_Components = New System.Windows.Forms.Panel
        Me.WaveMixer = New AxVCProX.AxvcproWaveMixerX
        Me.WaveMixer2 = New AxVCProX.AxvcproWaveMixerX
        Me.WaveMixer1 = New AxVCProX.AxvcproWaveMixerX
        Me.VCXWaveIn2 = New AxVCProX.AxvcproWaveInDeviceX
        Me.VCXWaveIn1 = New AxVCProX.AxvcproWaveInDeviceX
        Me.VCXWaveInRiff = New AxVCProX.AxvcproWaveRiffX
        Me.Timer_CheckInputs = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Analysis = New System.Windows.Forms.Panel
        Me.CheckBox_VoiceFromMixNo = New System.Windows.Forms.CheckBox
        Me.CheckBox_VoiceFromMix = New System.Windows.Forms.CheckBox
        Me.CheckBox_MediaFromMixNo = New System.Windows.Forms.CheckBox
        Me.CheckBox_VoiceFromMicNo = New System.Windows.Forms.CheckBox
        Me.CheckBox_IndependentNo = New System.Windows.Forms.CheckBox
        Me.Label_No = New System.Windows.Forms.Label
        Me.CheckBox_MixNo = New System.Windows.Forms.CheckBox
        Me.CheckBox_MicrophoneNo = New System.Windows.Forms.CheckBox
        Me.Label_Yes = New System.Windows.Forms.Label
        Me.Label_TestResults = New System.Windows.Forms.Label
        Me.CheckBox_MediaFromMix = New System.Windows.Forms.CheckBox
        Me.CheckBox_VoiceFromMic = New System.Windows.Forms.CheckBox
        Me.CheckBox_Mix = New System.Windows.Forms.CheckBox
        Me.CheckBox_Microphone = New System.Windows.Forms.CheckBox
        Me.CheckBox_Independent = New System.Windows.Forms.CheckBox
        Me.MyPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.Panel_VolumeLevel = New System.Windows.Forms.Panel
        Me.Button_ScaleCover = New System.Windows.Forms.Button
        Me.Button_Black = New System.Windows.Forms.Button
        Me.Button_Scale3 = New System.Windows.Forms.Button
        Me.Button_Scale2 = New System.Windows.Forms.Button
        Me.Button_Scale1 = New System.Windows.Forms.Button
        Me.Label_Groove = New System.Windows.Forms.Label
        Me.Timer_UseProfile = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_StartPlayer = New System.Windows.Forms.Timer(Me.components)
        Me.Label_ShowMessage_Shadow = New System.Windows.Forms.Button
        Me.Label_ShowMessage = New System.Windows.Forms.Label
        Me.TestWaveOut = New AxVCProX.AxvcproWaveOutDeviceX
        Me.Timer_VolumeLevel = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker_PlayRecord = New System.ComponentModel.BackgroundWorker
        Me.Button_Skip = New System.Windows.Forms.Button
        Me.LightOn = New System.Windows.Forms.Button
        Me.LightOff = New System.Windows.Forms.Button
        Me.Button_Picture = New System.Windows.Forms.Button
        Me.LinkLabel_Video = New System.Windows.Forms.LinkLabel
        Me.TextBox_RecordingInstructions = New System.Windows.Forms.TextBox
        Me.Button_USB_Drive = New System.Windows.Forms.Button
        Me.Process_Win7Play = New System.Diagnostics.Process
        Me.Timer_StartTest = New System.Windows.Forms.Timer(Me.components)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Test, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Inputs.SuspendLayout()
        CType(Me.VolumeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_TestMix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Components.SuspendLayout()
        CType(Me.WaveMixer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveMixer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveMixer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCXWaveIn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCXWaveIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCXWaveInRiff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Analysis.SuspendLayout()
        CType(Me.MyPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_VolumeLevel.SuspendLayout()
        CType(Me.TestWaveOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox_Mixers
        '
        Me.ListBox_Mixers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox_Mixers.FormattingEnabled = True
        Me.ListBox_Mixers.Location = New System.Drawing.Point(18, 28)
        Me.ListBox_Mixers.Name = "ListBox_Mixers"
        Me.ListBox_Mixers.Size = New System.Drawing.Size(203, 95)
        Me.ListBox_Mixers.TabIndex = 0
        Me.ListBox_Mixers.Visible = False
        '
        'ListBox_DestLines
        '
        Me.ListBox_DestLines.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox_DestLines.FormattingEnabled = True
        Me.ListBox_DestLines.Location = New System.Drawing.Point(236, 28)
        Me.ListBox_DestLines.Name = "ListBox_DestLines"
        Me.ListBox_DestLines.Size = New System.Drawing.Size(203, 95)
        Me.ListBox_DestLines.TabIndex = 1
        Me.ListBox_DestLines.Visible = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(12, 266)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(318, 45)
        Me.TrackBar1.TabIndex = 5
        Me.TrackBar1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(362, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "0"
        Me.Label1.Visible = False
        '
        'Process_Win7Record
        '
        Me.Process_Win7Record.StartInfo.Arguments = "shell32.dll,Control_RunDLL mmsys.cpl,,1"
        Me.Process_Win7Record.StartInfo.Domain = ""
        Me.Process_Win7Record.StartInfo.FileName = "rundll32.exe"
        Me.Process_Win7Record.StartInfo.LoadUserProfile = False
        Me.Process_Win7Record.StartInfo.Password = Nothing
        Me.Process_Win7Record.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_Win7Record.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_Win7Record.StartInfo.UserName = ""
        Me.Process_Win7Record.SynchronizingObject = Me
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(396, 269)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Muet"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Timer_SetControls
        '
        '
        'Label_Mute
        '
        Me.Label_Mute.AutoSize = True
        Me.Label_Mute.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Mute.Location = New System.Drawing.Point(385, 250)
        Me.Label_Mute.Name = "Label_Mute"
        Me.Label_Mute.Size = New System.Drawing.Size(40, 15)
        Me.Label_Mute.TabIndex = 16
        Me.Label_Mute.Text = "MUET"
        Me.Label_Mute.Visible = False
        '
        'Process_Win7Playback
        '
        Me.Process_Win7Playback.StartInfo.Domain = ""
        Me.Process_Win7Playback.StartInfo.FileName = "sndvol.exe"
        Me.Process_Win7Playback.StartInfo.LoadUserProfile = False
        Me.Process_Win7Playback.StartInfo.Password = Nothing
        Me.Process_Win7Playback.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_Win7Playback.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_Win7Playback.StartInfo.UserName = ""
        Me.Process_Win7Playback.SynchronizingObject = Me
        '
        'Timer_VolWindow
        '
        '
        'Label_RecordingInstructions
        '
        Me.Label_RecordingInstructions.AutoSize = True
        Me.Label_RecordingInstructions.BackColor = System.Drawing.Color.White
        Me.Label_RecordingInstructions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_RecordingInstructions.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RecordingInstructions.Location = New System.Drawing.Point(452, 4)
        Me.Label_RecordingInstructions.MaximumSize = New System.Drawing.Size(545, 10000)
        Me.Label_RecordingInstructions.Name = "Label_RecordingInstructions"
        Me.Label_RecordingInstructions.Size = New System.Drawing.Size(544, 268)
        Me.Label_RecordingInstructions.TabIndex = 18
        Me.Label_RecordingInstructions.Text = resources.GetString("Label_RecordingInstructions.Text")
        Me.Label_RecordingInstructions.Visible = False
        '
        'TrackBar_Test
        '
        Me.TrackBar_Test.Enabled = False
        Me.TrackBar_Test.Location = New System.Drawing.Point(12, 178)
        Me.TrackBar_Test.Maximum = 100
        Me.TrackBar_Test.Name = "TrackBar_Test"
        Me.TrackBar_Test.Size = New System.Drawing.Size(318, 45)
        Me.TrackBar_Test.SmallChange = 10
        Me.TrackBar_Test.TabIndex = 100
        Me.TrackBar_Test.TickFrequency = 10
        Me.TrackBar_Test.Visible = False
        '
        'Label_LS1
        '
        Me.Label_LS1.AutoSize = True
        Me.Label_LS1.BackColor = System.Drawing.Color.White
        Me.Label_LS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_LS1.Location = New System.Drawing.Point(18, 9)
        Me.Label_LS1.Name = "Label_LS1"
        Me.Label_LS1.Size = New System.Drawing.Size(78, 15)
        Me.Label_LS1.TabIndex = 107
        Me.Label_LS1.Text = "Line selected: "
        Me.Label_LS1.Visible = False
        '
        'Label_LS2
        '
        Me.Label_LS2.AutoSize = True
        Me.Label_LS2.BackColor = System.Drawing.Color.White
        Me.Label_LS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_LS2.Location = New System.Drawing.Point(236, 9)
        Me.Label_LS2.Name = "Label_LS2"
        Me.Label_LS2.Size = New System.Drawing.Size(78, 15)
        Me.Label_LS2.TabIndex = 108
        Me.Label_LS2.Text = "Line selected: "
        Me.Label_LS2.Visible = False
        '
        'Button_Select
        '
        Me.Button_Select.AutoSize = True
        Me.Button_Select.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Select.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Select.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Select.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Select.Location = New System.Drawing.Point(230, 239)
        Me.Button_Select.Name = "Button_Select"
        Me.Button_Select.Size = New System.Drawing.Size(84, 25)
        Me.Button_Select.TabIndex = 109
        Me.Button_Select.Text = "Sélectionner"
        Me.Button_Select.UseVisualStyleBackColor = False
        Me.Button_Select.Visible = False
        '
        'Label_Primary
        '
        Me.Label_Primary.AutoSize = True
        Me.Label_Primary.Location = New System.Drawing.Point(14, 252)
        Me.Label_Primary.Name = "Label_Primary"
        Me.Label_Primary.Size = New System.Drawing.Size(91, 13)
        Me.Label_Primary.TabIndex = 110
        Me.Label_Primary.Text = "(Contrôle primaire)"
        Me.Label_Primary.Visible = False
        '
        'Label_Secondary
        '
        Me.Label_Secondary.AutoSize = True
        Me.Label_Secondary.Location = New System.Drawing.Point(14, 302)
        Me.Label_Secondary.Name = "Label_Secondary"
        Me.Label_Secondary.Size = New System.Drawing.Size(117, 13)
        Me.Label_Secondary.TabIndex = 111
        Me.Label_Secondary.Text = "(Contrôles secondaires)"
        Me.Label_Secondary.Visible = False
        '
        'Label_Test_Instruction
        '
        Me.Label_Test_Instruction.AutoSize = True
        Me.Label_Test_Instruction.Location = New System.Drawing.Point(14, 164)
        Me.Label_Test_Instruction.Name = "Label_Test_Instruction"
        Me.Label_Test_Instruction.Size = New System.Drawing.Size(210, 13)
        Me.Label_Test_Instruction.TabIndex = 112
        Me.Label_Test_Instruction.Text = "Tester contrôle du volume lecture principal."
        Me.Label_Test_Instruction.Visible = False
        '
        'Timer_MuteOff
        '
        Me.Timer_MuteOff.Interval = 1000
        '
        'CheckBox_Test
        '
        Me.CheckBox_Test.AutoSize = True
        Me.CheckBox_Test.Enabled = False
        Me.CheckBox_Test.Location = New System.Drawing.Point(396, 166)
        Me.CheckBox_Test.Name = "CheckBox_Test"
        Me.CheckBox_Test.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox_Test.TabIndex = 113
        Me.CheckBox_Test.Text = "Muet"
        Me.CheckBox_Test.UseVisualStyleBackColor = True
        Me.CheckBox_Test.Visible = False
        '
        'Label_Instructions
        '
        Me.Label_Instructions.AutoSize = True
        Me.Label_Instructions.BackColor = System.Drawing.Color.White
        Me.Label_Instructions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Instructions.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instructions.Location = New System.Drawing.Point(6, 5)
        Me.Label_Instructions.MaximumSize = New System.Drawing.Size(320, 10000)
        Me.Label_Instructions.Name = "Label_Instructions"
        Me.Label_Instructions.Size = New System.Drawing.Size(320, 107)
        Me.Label_Instructions.TabIndex = 114
        Me.Label_Instructions.Text = "Servez_vous du contrôle de volume et de la case 'Muet' ci-dessous. (Ces contrôles" & _
            " doivent activer ceux de Windows ® en face.) Ensuite cliquez sur le bouton 'Suit" & _
            "e' ci dessous."
        '
        'Button_Continue
        '
        Me.Button_Continue.AutoSize = True
        Me.Button_Continue.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Continue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Continue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Continue.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Continue.Location = New System.Drawing.Point(17, 211)
        Me.Button_Continue.Name = "Button_Continue"
        Me.Button_Continue.Size = New System.Drawing.Size(75, 33)
        Me.Button_Continue.TabIndex = 115
        Me.Button_Continue.Text = "Suite"
        Me.Button_Continue.UseVisualStyleBackColor = False
        '
        'Label_Box1
        '
        Me.Label_Box1.AutoSize = True
        Me.Label_Box1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Box1.Location = New System.Drawing.Point(1, 8)
        Me.Label_Box1.Name = "Label_Box1"
        Me.Label_Box1.Size = New System.Drawing.Size(19, 21)
        Me.Label_Box1.TabIndex = 116
        Me.Label_Box1.Text = "1"
        Me.Label_Box1.Visible = False
        '
        'Label_Box2
        '
        Me.Label_Box2.AutoSize = True
        Me.Label_Box2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Box2.Location = New System.Drawing.Point(219, 9)
        Me.Label_Box2.Name = "Label_Box2"
        Me.Label_Box2.Size = New System.Drawing.Size(19, 21)
        Me.Label_Box2.TabIndex = 117
        Me.Label_Box2.Text = "2"
        Me.Label_Box2.Visible = False
        '
        'Label_Selection
        '
        Me.Label_Selection.AutoSize = True
        Me.Label_Selection.BackColor = System.Drawing.Color.White
        Me.Label_Selection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Selection.Location = New System.Drawing.Point(18, 152)
        Me.Label_Selection.Name = "Label_Selection"
        Me.Label_Selection.Size = New System.Drawing.Size(85, 15)
        Me.Label_Selection.TabIndex = 118
        Me.Label_Selection.Text = "Label_Selection"
        Me.Label_Selection.Visible = False
        '
        'Panel_Inputs
        '
        Me.Panel_Inputs.BackColor = System.Drawing.Color.White
        Me.Panel_Inputs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Inputs.Controls.Add(Me.Label_BackOnly)
        Me.Panel_Inputs.Controls.Add(Me.Label_PlugOrder)
        Me.Panel_Inputs.Controls.Add(Me.Label_FrontPhones)
        Me.Panel_Inputs.Controls.Add(Me.Label_DualInput)
        Me.Panel_Inputs.Controls.Add(Me.Button_DualInput)
        Me.Panel_Inputs.Controls.Add(Me.Label_Microphone)
        Me.Panel_Inputs.Controls.Add(Me.Label_LineIn)
        Me.Panel_Inputs.Controls.Add(Me.Label_Earphones)
        Me.Panel_Inputs.Controls.Add(Me.Button_Inputs)
        Me.Panel_Inputs.Controls.Add(Me.Button_Plugs)
        Me.Panel_Inputs.Location = New System.Drawing.Point(563, 20)
        Me.Panel_Inputs.Name = "Panel_Inputs"
        Me.Panel_Inputs.Size = New System.Drawing.Size(424, 430)
        Me.Panel_Inputs.TabIndex = 120
        '
        'Label_BackOnly
        '
        Me.Label_BackOnly.AutoSize = True
        Me.Label_BackOnly.Location = New System.Drawing.Point(32, 380)
        Me.Label_BackOnly.MaximumSize = New System.Drawing.Size(350, 10000)
        Me.Label_BackOnly.Name = "Label_BackOnly"
        Me.Label_BackOnly.Size = New System.Drawing.Size(335, 26)
        Me.Label_BackOnly.TabIndex = 10
        Me.Label_BackOnly.Text = "Autre cas particulier : l’entrée mixage stéréo ou mono n’est disponible que si vou" & _
            "s branchez le microphone à l’arrière de l’ordinateur."
        '
        'Label_PlugOrder
        '
        Me.Label_PlugOrder.AutoSize = True
        Me.Label_PlugOrder.Location = New System.Drawing.Point(23, 222)
        Me.Label_PlugOrder.Name = "Label_PlugOrder"
        Me.Label_PlugOrder.Size = New System.Drawing.Size(311, 13)
        Me.Label_PlugOrder.TabIndex = 9
        Me.Label_PlugOrder.Text = "(La disposition exacte des prises varie selon le type d'ordinateur.)"
        '
        'Label_FrontPhones
        '
        Me.Label_FrontPhones.AutoSize = True
        Me.Label_FrontPhones.Location = New System.Drawing.Point(23, 248)
        Me.Label_FrontPhones.MaximumSize = New System.Drawing.Size(375, 500)
        Me.Label_FrontPhones.Name = "Label_FrontPhones"
        Me.Label_FrontPhones.Size = New System.Drawing.Size(374, 13)
        Me.Label_FrontPhones.TabIndex = 8
        Me.Label_FrontPhones.Text = "Certains systèmes exigent que le casque soit branché à l'avant de l'ordinateur."
        '
        'Label_DualInput
        '
        Me.Label_DualInput.AutoSize = True
        Me.Label_DualInput.Location = New System.Drawing.Point(192, 280)
        Me.Label_DualInput.MaximumSize = New System.Drawing.Size(181, 10000)
        Me.Label_DualInput.Name = "Label_DualInput"
        Me.Label_DualInput.Size = New System.Drawing.Size(181, 91)
        Me.Label_DualInput.TabIndex = 7
        Me.Label_DualInput.Text = resources.GetString("Label_DualInput.Text")
        '
        'Button_DualInput
        '
        Me.Button_DualInput.BackgroundImage = CType(resources.GetObject("Button_DualInput.BackgroundImage"), System.Drawing.Image)
        Me.Button_DualInput.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DualInput.Enabled = False
        Me.Button_DualInput.FlatAppearance.BorderSize = 0
        Me.Button_DualInput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DualInput.Location = New System.Drawing.Point(51, 280)
        Me.Button_DualInput.Name = "Button_DualInput"
        Me.Button_DualInput.Size = New System.Drawing.Size(116, 74)
        Me.Button_DualInput.TabIndex = 6
        Me.Button_DualInput.UseVisualStyleBackColor = True
        '
        'Label_Microphone
        '
        Me.Label_Microphone.AutoSize = True
        Me.Label_Microphone.Location = New System.Drawing.Point(323, 162)
        Me.Label_Microphone.Name = "Label_Microphone"
        Me.Label_Microphone.Size = New System.Drawing.Size(63, 13)
        Me.Label_Microphone.TabIndex = 5
        Me.Label_Microphone.Text = "Microphone"
        '
        'Label_LineIn
        '
        Me.Label_LineIn.AutoSize = True
        Me.Label_LineIn.Location = New System.Drawing.Point(323, 105)
        Me.Label_LineIn.Name = "Label_LineIn"
        Me.Label_LineIn.Size = New System.Drawing.Size(92, 13)
        Me.Label_LineIn.TabIndex = 4
        Me.Label_LineIn.Text = "Entrée ligne (aux.)"
        '
        'Label_Earphones
        '
        Me.Label_Earphones.AutoSize = True
        Me.Label_Earphones.Location = New System.Drawing.Point(323, 48)
        Me.Label_Earphones.Name = "Label_Earphones"
        Me.Label_Earphones.Size = New System.Drawing.Size(43, 13)
        Me.Label_Earphones.TabIndex = 3
        Me.Label_Earphones.Text = "Casque"
        '
        'Button_Inputs
        '
        Me.Button_Inputs.BackgroundImage = CType(resources.GetObject("Button_Inputs.BackgroundImage"), System.Drawing.Image)
        Me.Button_Inputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Inputs.Enabled = False
        Me.Button_Inputs.FlatAppearance.BorderSize = 0
        Me.Button_Inputs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Inputs.Location = New System.Drawing.Point(233, 28)
        Me.Button_Inputs.Name = "Button_Inputs"
        Me.Button_Inputs.Size = New System.Drawing.Size(73, 171)
        Me.Button_Inputs.TabIndex = 2
        Me.Button_Inputs.UseVisualStyleBackColor = True
        '
        'Button_Plugs
        '
        Me.Button_Plugs.BackgroundImage = CType(resources.GetObject("Button_Plugs.BackgroundImage"), System.Drawing.Image)
        Me.Button_Plugs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Plugs.Enabled = False
        Me.Button_Plugs.FlatAppearance.BorderSize = 0
        Me.Button_Plugs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Plugs.Location = New System.Drawing.Point(17, 16)
        Me.Button_Plugs.Name = "Button_Plugs"
        Me.Button_Plugs.Size = New System.Drawing.Size(190, 195)
        Me.Button_Plugs.TabIndex = 1
        Me.Button_Plugs.UseVisualStyleBackColor = True
        '
        'Button_Record
        '
        Me.Button_Record.AutoSize = True
        Me.Button_Record.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Record.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Record.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Record.Enabled = False
        Me.Button_Record.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Record.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Record.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Record.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Record.Location = New System.Drawing.Point(548, 320)
        Me.Button_Record.Name = "Button_Record"
        Me.Button_Record.Size = New System.Drawing.Size(120, 33)
        Me.Button_Record.TabIndex = 121
        Me.Button_Record.Text = "Enregistrer"
        Me.Button_Record.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Record.UseVisualStyleBackColor = False
        Me.Button_Record.Visible = False
        '
        'Button_Play
        '
        Me.Button_Play.AutoSize = True
        Me.Button_Play.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Play.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Play.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Play.Enabled = False
        Me.Button_Play.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Play.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Play.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Play.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Play.Location = New System.Drawing.Point(801, 320)
        Me.Button_Play.Name = "Button_Play"
        Me.Button_Play.Size = New System.Drawing.Size(85, 33)
        Me.Button_Play.TabIndex = 122
        Me.Button_Play.Text = "Lecture"
        Me.Button_Play.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Play.UseVisualStyleBackColor = False
        Me.Button_Play.Visible = False
        '
        'Button_Fail
        '
        Me.Button_Fail.AutoSize = True
        Me.Button_Fail.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Fail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Fail.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Fail.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Fail.Location = New System.Drawing.Point(520, 320)
        Me.Button_Fail.Name = "Button_Fail"
        Me.Button_Fail.Size = New System.Drawing.Size(75, 33)
        Me.Button_Fail.TabIndex = 127
        Me.Button_Fail.Text = "Echec"
        Me.Button_Fail.UseVisualStyleBackColor = False
        Me.Button_Fail.Visible = False
        '
        'Label_Instructions2
        '
        Me.Label_Instructions2.AutoSize = True
        Me.Label_Instructions2.BackColor = System.Drawing.Color.White
        Me.Label_Instructions2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Instructions2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instructions2.Location = New System.Drawing.Point(18, 338)
        Me.Label_Instructions2.MaximumSize = New System.Drawing.Size(320, 10000)
        Me.Label_Instructions2.Name = "Label_Instructions2"
        Me.Label_Instructions2.Size = New System.Drawing.Size(316, 65)
        Me.Label_Instructions2.TabIndex = 129
        Me.Label_Instructions2.Text = "Suivez toutes les instructions affichées ci-dessous. Cliquez sur le bouton 'Suite'" & _
            " pour afficher l'étape suivante."
        Me.Label_Instructions2.Visible = False
        '
        'OpenFileDialog_Profiles
        '
        Me.OpenFileDialog_Profiles.FileName = "*.cfg"
        '
        'Button_Examples
        '
        Me.Button_Examples.AutoSize = True
        Me.Button_Examples.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Examples.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Examples.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Examples.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Examples.Location = New System.Drawing.Point(819, 320)
        Me.Button_Examples.Name = "Button_Examples"
        Me.Button_Examples.Size = New System.Drawing.Size(101, 33)
        Me.Button_Examples.TabIndex = 130
        Me.Button_Examples.Text = "Exemples"
        Me.Button_Examples.UseVisualStyleBackColor = False
        Me.Button_Examples.Visible = False
        '
        'Button_Quit
        '
        Me.Button_Quit.AutoSize = True
        Me.Button_Quit.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Quit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Quit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Quit.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Quit.Location = New System.Drawing.Point(356, 10)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(83, 33)
        Me.Button_Quit.TabIndex = 131
        Me.Button_Quit.Text = "Quitter"
        Me.Button_Quit.UseVisualStyleBackColor = False
        '
        'Label_Device
        '
        Me.Label_Device.AutoSize = True
        Me.Label_Device.BackColor = System.Drawing.Color.White
        Me.Label_Device.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Device.Location = New System.Drawing.Point(254, 152)
        Me.Label_Device.Name = "Label_Device"
        Me.Label_Device.Size = New System.Drawing.Size(75, 15)
        Me.Label_Device.TabIndex = 132
        Me.Label_Device.Text = "Label_Device"
        Me.Label_Device.Visible = False
        '
        'Label_DeviceToSelect
        '
        Me.Label_DeviceToSelect.AutoSize = True
        Me.Label_DeviceToSelect.BackColor = System.Drawing.Color.MistyRose
        Me.Label_DeviceToSelect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_DeviceToSelect.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DeviceToSelect.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_DeviceToSelect.Location = New System.Drawing.Point(21, 128)
        Me.Label_DeviceToSelect.MaximumSize = New System.Drawing.Size(430, 10000)
        Me.Label_DeviceToSelect.Name = "Label_DeviceToSelect"
        Me.Label_DeviceToSelect.Size = New System.Drawing.Size(331, 21)
        Me.Label_DeviceToSelect.TabIndex = 136
        Me.Label_DeviceToSelect.Text = "Vous devez sélectionner un périphérique microphone."
        Me.Label_DeviceToSelect.Visible = False
        '
        'VolumeControl
        '
        Me.VolumeControl.Enabled = True
        Me.VolumeControl.Location = New System.Drawing.Point(591, 74)
        Me.VolumeControl.Name = "VolumeControl"
        Me.VolumeControl.OcxState = CType(resources.GetObject("VolumeControl.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VolumeControl.Size = New System.Drawing.Size(75, 23)
        Me.VolumeControl.TabIndex = 103
        Me.VolumeControl.Visible = False
        '
        'Button_RunSound
        '
        Me.Button_RunSound.AutoSize = True
        Me.Button_RunSound.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_RunSound.BackColor = System.Drawing.Color.IndianRed
        Me.Button_RunSound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RunSound.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_RunSound.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_RunSound.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_RunSound.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_RunSound.Location = New System.Drawing.Point(265, 320)
        Me.Button_RunSound.Name = "Button_RunSound"
        Me.Button_RunSound.Size = New System.Drawing.Size(167, 33)
        Me.Button_RunSound.TabIndex = 143
        Me.Button_RunSound.Text = "Afficher réglages"
        Me.Button_RunSound.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_RunSound.UseVisualStyleBackColor = False
        Me.Button_RunSound.Visible = False
        '
        'Label_Test
        '
        Me.Label_Test.AutoSize = True
        Me.Label_Test.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Test.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test.Location = New System.Drawing.Point(67, 420)
        Me.Label_Test.MinimumSize = New System.Drawing.Size(171, 25)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(171, 30)
        Me.Label_Test.TabIndex = 186
        Me.Label_Test.Text = "Label_Test"
        Me.Label_Test.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Test.UseCompatibleTextRendering = True
        Me.Label_Test.Visible = False
        '
        'Label_TestMix
        '
        Me.Label_TestMix.AutoSize = True
        Me.Label_TestMix.Location = New System.Drawing.Point(14, 344)
        Me.Label_TestMix.Name = "Label_TestMix"
        Me.Label_TestMix.Size = New System.Drawing.Size(79, 13)
        Me.Label_TestMix.TabIndex = 188
        Me.Label_TestMix.Text = "Volume Mixage"
        Me.Label_TestMix.Visible = False
        '
        'TrackBar_TestMix
        '
        Me.TrackBar_TestMix.Enabled = False
        Me.TrackBar_TestMix.Location = New System.Drawing.Point(12, 358)
        Me.TrackBar_TestMix.Maximum = 100
        Me.TrackBar_TestMix.Name = "TrackBar_TestMix"
        Me.TrackBar_TestMix.Size = New System.Drawing.Size(318, 45)
        Me.TrackBar_TestMix.SmallChange = 10
        Me.TrackBar_TestMix.TabIndex = 187
        Me.TrackBar_TestMix.TickFrequency = 10
        Me.TrackBar_TestMix.Visible = False
        '
        'Panel_Components
        '
        Me.Panel_Components.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel_Components.Controls.Add(Me.WaveMixer)
        Me.Panel_Components.Controls.Add(Me.WaveMixer2)
        Me.Panel_Components.Controls.Add(Me.WaveMixer1)
        Me.Panel_Components.Controls.Add(Me.VCXWaveIn2)
        Me.Panel_Components.Controls.Add(Me.VCXWaveIn1)
        Me.Panel_Components.Controls.Add(Me.VCXWaveInRiff)
        Me.Panel_Components.Location = New System.Drawing.Point(1, 142)
        Me.Panel_Components.Name = "Panel_Components"
        Me.Panel_Components.Size = New System.Drawing.Size(1007, 168)
        Me.Panel_Components.TabIndex = 190
        Me.Panel_Components.Visible = False
        '
        'WaveMixer
        '
        Me.WaveMixer.Enabled = True
        Me.WaveMixer.Location = New System.Drawing.Point(425, 280)
        Me.WaveMixer.Name = "WaveMixer"
        Me.WaveMixer.OcxState = CType(resources.GetObject("WaveMixer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WaveMixer.Size = New System.Drawing.Size(214, 64)
        Me.WaveMixer.TabIndex = 70
        '
        'WaveMixer2
        '
        Me.WaveMixer2.Enabled = True
        Me.WaveMixer2.Location = New System.Drawing.Point(1036, 112)
        Me.WaveMixer2.Name = "WaveMixer2"
        Me.WaveMixer2.OcxState = CType(resources.GetObject("WaveMixer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WaveMixer2.Size = New System.Drawing.Size(214, 58)
        Me.WaveMixer2.TabIndex = 72
        '
        'WaveMixer1
        '
        Me.WaveMixer1.Enabled = True
        Me.WaveMixer1.Location = New System.Drawing.Point(1036, 40)
        Me.WaveMixer1.Name = "WaveMixer1"
        Me.WaveMixer1.OcxState = CType(resources.GetObject("WaveMixer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WaveMixer1.Size = New System.Drawing.Size(214, 62)
        Me.WaveMixer1.TabIndex = 71
        '
        'VCXWaveIn2
        '
        Me.VCXWaveIn2.Enabled = True
        Me.VCXWaveIn2.Location = New System.Drawing.Point(905, 112)
        Me.VCXWaveIn2.Name = "VCXWaveIn2"
        Me.VCXWaveIn2.OcxState = CType(resources.GetObject("VCXWaveIn2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VCXWaveIn2.Size = New System.Drawing.Size(218, 58)
        Me.VCXWaveIn2.TabIndex = 69
        '
        'VCXWaveIn1
        '
        Me.VCXWaveIn1.Enabled = True
        Me.VCXWaveIn1.Location = New System.Drawing.Point(35, 38)
        Me.VCXWaveIn1.Name = "VCXWaveIn1"
        Me.VCXWaveIn1.OcxState = CType(resources.GetObject("VCXWaveIn1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VCXWaveIn1.Size = New System.Drawing.Size(218, 62)
        Me.VCXWaveIn1.TabIndex = 13
        '
        'VCXWaveInRiff
        '
        Me.VCXWaveInRiff.Enabled = True
        Me.VCXWaveInRiff.Location = New System.Drawing.Point(35, 113)
        Me.VCXWaveInRiff.Name = "VCXWaveInRiff"
        Me.VCXWaveInRiff.OcxState = CType(resources.GetObject("VCXWaveInRiff.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VCXWaveInRiff.Size = New System.Drawing.Size(276, 64)
        Me.VCXWaveInRiff.TabIndex = 14
        '
        'Timer_CheckInputs
        '
        Me.Timer_CheckInputs.Interval = 2000
        '
        'Panel_Analysis
        '
        Me.Panel_Analysis.BackColor = System.Drawing.Color.White
        Me.Panel_Analysis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_VoiceFromMixNo)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_VoiceFromMix)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_MediaFromMixNo)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_VoiceFromMicNo)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_IndependentNo)
        Me.Panel_Analysis.Controls.Add(Me.Label_No)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_MixNo)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_MicrophoneNo)
        Me.Panel_Analysis.Controls.Add(Me.Label_Yes)
        Me.Panel_Analysis.Controls.Add(Me.Label_TestResults)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_MediaFromMix)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_VoiceFromMic)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_Mix)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_Microphone)
        Me.Panel_Analysis.Controls.Add(Me.CheckBox_Independent)
        Me.Panel_Analysis.Location = New System.Drawing.Point(154, 4)
        Me.Panel_Analysis.Name = "Panel_Analysis"
        Me.Panel_Analysis.Size = New System.Drawing.Size(253, 145)
        Me.Panel_Analysis.TabIndex = 191
        Me.Panel_Analysis.Visible = False
        '
        'CheckBox_VoiceFromMixNo
        '
        Me.CheckBox_VoiceFromMixNo.AutoCheck = False
        Me.CheckBox_VoiceFromMixNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_VoiceFromMixNo.Location = New System.Drawing.Point(214, 102)
        Me.CheckBox_VoiceFromMixNo.Name = "CheckBox_VoiceFromMixNo"
        Me.CheckBox_VoiceFromMixNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_VoiceFromMixNo.TabIndex = 16
        Me.CheckBox_VoiceFromMixNo.UseVisualStyleBackColor = True
        '
        'CheckBox_VoiceFromMix
        '
        Me.CheckBox_VoiceFromMix.AutoCheck = False
        Me.CheckBox_VoiceFromMix.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_VoiceFromMix.Location = New System.Drawing.Point(12, 102)
        Me.CheckBox_VoiceFromMix.Name = "CheckBox_VoiceFromMix"
        Me.CheckBox_VoiceFromMix.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_VoiceFromMix.TabIndex = 15
        Me.CheckBox_VoiceFromMix.Text = "Voice recording from mix"
        Me.CheckBox_VoiceFromMix.UseVisualStyleBackColor = True
        '
        'CheckBox_MediaFromMixNo
        '
        Me.CheckBox_MediaFromMixNo.AutoCheck = False
        Me.CheckBox_MediaFromMixNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_MediaFromMixNo.Location = New System.Drawing.Point(214, 120)
        Me.CheckBox_MediaFromMixNo.Name = "CheckBox_MediaFromMixNo"
        Me.CheckBox_MediaFromMixNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_MediaFromMixNo.TabIndex = 14
        Me.CheckBox_MediaFromMixNo.UseVisualStyleBackColor = True
        '
        'CheckBox_VoiceFromMicNo
        '
        Me.CheckBox_VoiceFromMicNo.AutoCheck = False
        Me.CheckBox_VoiceFromMicNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_VoiceFromMicNo.Location = New System.Drawing.Point(215, 83)
        Me.CheckBox_VoiceFromMicNo.Name = "CheckBox_VoiceFromMicNo"
        Me.CheckBox_VoiceFromMicNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_VoiceFromMicNo.TabIndex = 12
        Me.CheckBox_VoiceFromMicNo.UseVisualStyleBackColor = True
        '
        'CheckBox_IndependentNo
        '
        Me.CheckBox_IndependentNo.AutoCheck = False
        Me.CheckBox_IndependentNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_IndependentNo.Location = New System.Drawing.Point(215, 65)
        Me.CheckBox_IndependentNo.Name = "CheckBox_IndependentNo"
        Me.CheckBox_IndependentNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_IndependentNo.TabIndex = 11
        Me.CheckBox_IndependentNo.UseVisualStyleBackColor = True
        '
        'Label_No
        '
        Me.Label_No.AutoSize = True
        Me.Label_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_No.Location = New System.Drawing.Point(212, 8)
        Me.Label_No.Name = "Label_No"
        Me.Label_No.Size = New System.Drawing.Size(21, 13)
        Me.Label_No.TabIndex = 10
        Me.Label_No.Text = "No"
        '
        'CheckBox_MixNo
        '
        Me.CheckBox_MixNo.AutoCheck = False
        Me.CheckBox_MixNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_MixNo.Location = New System.Drawing.Point(215, 46)
        Me.CheckBox_MixNo.Name = "CheckBox_MixNo"
        Me.CheckBox_MixNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_MixNo.TabIndex = 9
        Me.CheckBox_MixNo.UseVisualStyleBackColor = True
        '
        'CheckBox_MicrophoneNo
        '
        Me.CheckBox_MicrophoneNo.AutoCheck = False
        Me.CheckBox_MicrophoneNo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_MicrophoneNo.Location = New System.Drawing.Point(215, 28)
        Me.CheckBox_MicrophoneNo.Name = "CheckBox_MicrophoneNo"
        Me.CheckBox_MicrophoneNo.Size = New System.Drawing.Size(15, 17)
        Me.CheckBox_MicrophoneNo.TabIndex = 8
        Me.CheckBox_MicrophoneNo.UseVisualStyleBackColor = True
        '
        'Label_Yes
        '
        Me.Label_Yes.AutoSize = True
        Me.Label_Yes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Yes.Location = New System.Drawing.Point(178, 8)
        Me.Label_Yes.Name = "Label_Yes"
        Me.Label_Yes.Size = New System.Drawing.Size(25, 13)
        Me.Label_Yes.TabIndex = 7
        Me.Label_Yes.Text = "Yes"
        '
        'Label_TestResults
        '
        Me.Label_TestResults.AutoSize = True
        Me.Label_TestResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TestResults.Location = New System.Drawing.Point(16, 8)
        Me.Label_TestResults.Name = "Label_TestResults"
        Me.Label_TestResults.Size = New System.Drawing.Size(61, 13)
        Me.Label_TestResults.TabIndex = 6
        Me.Label_TestResults.Text = "Test results"
        '
        'CheckBox_MediaFromMix
        '
        Me.CheckBox_MediaFromMix.AutoCheck = False
        Me.CheckBox_MediaFromMix.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_MediaFromMix.Location = New System.Drawing.Point(12, 120)
        Me.CheckBox_MediaFromMix.Name = "CheckBox_MediaFromMix"
        Me.CheckBox_MediaFromMix.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_MediaFromMix.TabIndex = 5
        Me.CheckBox_MediaFromMix.Text = "Recording from media file"
        Me.CheckBox_MediaFromMix.UseVisualStyleBackColor = True
        '
        'CheckBox_VoiceFromMic
        '
        Me.CheckBox_VoiceFromMic.AutoCheck = False
        Me.CheckBox_VoiceFromMic.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_VoiceFromMic.Location = New System.Drawing.Point(13, 83)
        Me.CheckBox_VoiceFromMic.Name = "CheckBox_VoiceFromMic"
        Me.CheckBox_VoiceFromMic.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_VoiceFromMic.TabIndex = 3
        Me.CheckBox_VoiceFromMic.Text = "Voice recording from microphone"
        Me.CheckBox_VoiceFromMic.UseVisualStyleBackColor = True
        '
        'CheckBox_Mix
        '
        Me.CheckBox_Mix.AutoCheck = False
        Me.CheckBox_Mix.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Mix.Location = New System.Drawing.Point(13, 46)
        Me.CheckBox_Mix.Name = "CheckBox_Mix"
        Me.CheckBox_Mix.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_Mix.TabIndex = 2
        Me.CheckBox_Mix.Text = "Mix input"
        Me.CheckBox_Mix.UseVisualStyleBackColor = True
        '
        'CheckBox_Microphone
        '
        Me.CheckBox_Microphone.AutoCheck = False
        Me.CheckBox_Microphone.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Microphone.Location = New System.Drawing.Point(13, 28)
        Me.CheckBox_Microphone.Name = "CheckBox_Microphone"
        Me.CheckBox_Microphone.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_Microphone.TabIndex = 1
        Me.CheckBox_Microphone.Text = "Microphone input"
        Me.CheckBox_Microphone.UseVisualStyleBackColor = True
        '
        'CheckBox_Independent
        '
        Me.CheckBox_Independent.AutoCheck = False
        Me.CheckBox_Independent.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Independent.Location = New System.Drawing.Point(13, 65)
        Me.CheckBox_Independent.Name = "CheckBox_Independent"
        Me.CheckBox_Independent.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_Independent.TabIndex = 0
        Me.CheckBox_Independent.Text = "Independent inputs"
        Me.CheckBox_Independent.UseVisualStyleBackColor = True
        '
        'MyPlayer
        '
        Me.MyPlayer.Enabled = True
        Me.MyPlayer.Location = New System.Drawing.Point(0, 392)
        Me.MyPlayer.Name = "MyPlayer"
        Me.MyPlayer.OcxState = CType(resources.GetObject("MyPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyPlayer.Size = New System.Drawing.Size(75, 23)
        Me.MyPlayer.TabIndex = 192
        Me.MyPlayer.Visible = False
        '
        'Panel_VolumeLevel
        '
        Me.Panel_VolumeLevel.Controls.Add(Me.Button_ScaleCover)
        Me.Panel_VolumeLevel.Controls.Add(Me.Button_Black)
        Me.Panel_VolumeLevel.Controls.Add(Me.Button_Scale3)
        Me.Panel_VolumeLevel.Controls.Add(Me.Button_Scale2)
        Me.Panel_VolumeLevel.Controls.Add(Me.Button_Scale1)
        Me.Panel_VolumeLevel.Controls.Add(Me.Label_Groove)
        Me.Panel_VolumeLevel.Location = New System.Drawing.Point(4, 208)
        Me.Panel_VolumeLevel.Name = "Panel_VolumeLevel"
        Me.Panel_VolumeLevel.Size = New System.Drawing.Size(626, 36)
        Me.Panel_VolumeLevel.TabIndex = 199
        Me.Panel_VolumeLevel.Visible = False
        '
        'Button_ScaleCover
        '
        Me.Button_ScaleCover.BackColor = System.Drawing.Color.MistyRose
        Me.Button_ScaleCover.Enabled = False
        Me.Button_ScaleCover.FlatAppearance.BorderSize = 0
        Me.Button_ScaleCover.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ScaleCover.Location = New System.Drawing.Point(315, 10)
        Me.Button_ScaleCover.Name = "Button_ScaleCover"
        Me.Button_ScaleCover.Size = New System.Drawing.Size(300, 16)
        Me.Button_ScaleCover.TabIndex = 89
        Me.Button_ScaleCover.UseVisualStyleBackColor = False
        '
        'Button_Black
        '
        Me.Button_Black.BackColor = System.Drawing.Color.Black
        Me.Button_Black.Enabled = False
        Me.Button_Black.FlatAppearance.BorderSize = 0
        Me.Button_Black.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Black.Location = New System.Drawing.Point(15, 12)
        Me.Button_Black.Name = "Button_Black"
        Me.Button_Black.Size = New System.Drawing.Size(300, 14)
        Me.Button_Black.TabIndex = 85
        Me.Button_Black.UseVisualStyleBackColor = False
        '
        'Button_Scale3
        '
        Me.Button_Scale3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Scale3.Enabled = False
        Me.Button_Scale3.FlatAppearance.BorderSize = 0
        Me.Button_Scale3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Scale3.Location = New System.Drawing.Point(215, 12)
        Me.Button_Scale3.Name = "Button_Scale3"
        Me.Button_Scale3.Size = New System.Drawing.Size(100, 14)
        Me.Button_Scale3.TabIndex = 88
        Me.Button_Scale3.UseVisualStyleBackColor = False
        '
        'Button_Scale2
        '
        Me.Button_Scale2.BackColor = System.Drawing.Color.Lime
        Me.Button_Scale2.Enabled = False
        Me.Button_Scale2.FlatAppearance.BorderSize = 0
        Me.Button_Scale2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Scale2.Location = New System.Drawing.Point(115, 12)
        Me.Button_Scale2.Name = "Button_Scale2"
        Me.Button_Scale2.Size = New System.Drawing.Size(100, 14)
        Me.Button_Scale2.TabIndex = 87
        Me.Button_Scale2.UseVisualStyleBackColor = False
        '
        'Button_Scale1
        '
        Me.Button_Scale1.BackColor = System.Drawing.Color.YellowGreen
        Me.Button_Scale1.Enabled = False
        Me.Button_Scale1.FlatAppearance.BorderSize = 0
        Me.Button_Scale1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Scale1.Location = New System.Drawing.Point(15, 12)
        Me.Button_Scale1.Name = "Button_Scale1"
        Me.Button_Scale1.Size = New System.Drawing.Size(100, 14)
        Me.Button_Scale1.TabIndex = 86
        Me.Button_Scale1.UseVisualStyleBackColor = False
        '
        'Label_Groove
        '
        Me.Label_Groove.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Groove.Location = New System.Drawing.Point(13, 10)
        Me.Label_Groove.Name = "Label_Groove"
        Me.Label_Groove.Size = New System.Drawing.Size(304, 17)
        Me.Label_Groove.TabIndex = 0
        '
        'Timer_UseProfile
        '
        '
        'Timer_StartPlayer
        '
        '
        'Label_ShowMessage_Shadow
        '
        Me.Label_ShowMessage_Shadow.BackColor = System.Drawing.Color.Black
        Me.Label_ShowMessage_Shadow.Enabled = False
        Me.Label_ShowMessage_Shadow.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Label_ShowMessage_Shadow.FlatAppearance.BorderSize = 0
        Me.Label_ShowMessage_Shadow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ShowMessage_Shadow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_ShowMessage_Shadow.Location = New System.Drawing.Point(405, 215)
        Me.Label_ShowMessage_Shadow.Name = "Label_ShowMessage_Shadow"
        Me.Label_ShowMessage_Shadow.Size = New System.Drawing.Size(177, 44)
        Me.Label_ShowMessage_Shadow.TabIndex = 200
        Me.Label_ShowMessage_Shadow.UseVisualStyleBackColor = False
        Me.Label_ShowMessage_Shadow.Visible = False
        '
        'Label_ShowMessage
        '
        Me.Label_ShowMessage.AutoSize = True
        Me.Label_ShowMessage.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_ShowMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ShowMessage.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label_ShowMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_ShowMessage.Location = New System.Drawing.Point(400, 210)
        Me.Label_ShowMessage.MaximumSize = New System.Drawing.Size(200, 1000)
        Me.Label_ShowMessage.Name = "Label_ShowMessage"
        Me.Label_ShowMessage.Size = New System.Drawing.Size(177, 44)
        Me.Label_ShowMessage.TabIndex = 201
        Me.Label_ShowMessage.Text = "Starting media player, please wait ..."
        Me.Label_ShowMessage.Visible = False
        '
        'TestWaveOut
        '
        Me.TestWaveOut.Enabled = True
        Me.TestWaveOut.Location = New System.Drawing.Point(91, 290)
        Me.TestWaveOut.Name = "TestWaveOut"
        Me.TestWaveOut.OcxState = CType(resources.GetObject("TestWaveOut.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TestWaveOut.Size = New System.Drawing.Size(218, 63)
        Me.TestWaveOut.TabIndex = 203
        Me.TestWaveOut.Visible = False
        '
        'Timer_VolumeLevel
        '
        '
        'BackgroundWorker_PlayRecord
        '
        '
        'Button_Skip
        '
        Me.Button_Skip.AutoSize = True
        Me.Button_Skip.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Skip.BackColor = System.Drawing.Color.IndianRed
        Me.Button_Skip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Skip.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Skip.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Skip.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Skip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Skip.Location = New System.Drawing.Point(158, 300)
        Me.Button_Skip.Name = "Button_Skip"
        Me.Button_Skip.Size = New System.Drawing.Size(176, 33)
        Me.Button_Skip.TabIndex = 242
        Me.Button_Skip.Text = "Skip Explanations"
        Me.Button_Skip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Skip.UseVisualStyleBackColor = False
        Me.Button_Skip.Visible = False
        '
        'LightOn
        '
        Me.LightOn.BackgroundImage = CType(resources.GetObject("LightOn.BackgroundImage"), System.Drawing.Image)
        Me.LightOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LightOn.Enabled = False
        Me.LightOn.FlatAppearance.BorderSize = 0
        Me.LightOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LightOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LightOn.Location = New System.Drawing.Point(6, 7)
        Me.LightOn.Name = "LightOn"
        Me.LightOn.Size = New System.Drawing.Size(94, 94)
        Me.LightOn.TabIndex = 233
        Me.LightOn.UseVisualStyleBackColor = True
        Me.LightOn.Visible = False
        '
        'LightOff
        '
        Me.LightOff.BackgroundImage = CType(resources.GetObject("LightOff.BackgroundImage"), System.Drawing.Image)
        Me.LightOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LightOff.Enabled = False
        Me.LightOff.FlatAppearance.BorderSize = 0
        Me.LightOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LightOff.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LightOff.Location = New System.Drawing.Point(5, 7)
        Me.LightOff.Name = "LightOff"
        Me.LightOff.Size = New System.Drawing.Size(94, 94)
        Me.LightOff.TabIndex = 234
        Me.LightOff.UseVisualStyleBackColor = True
        Me.LightOff.Visible = False
        '
        'Button_Picture
        '
        Me.Button_Picture.BackgroundImage = CType(resources.GetObject("Button_Picture.BackgroundImage"), System.Drawing.Image)
        Me.Button_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Picture.Enabled = False
        Me.Button_Picture.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Picture.FlatAppearance.BorderSize = 0
        Me.Button_Picture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Picture.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Picture.Location = New System.Drawing.Point(517, 36)
        Me.Button_Picture.Name = "Button_Picture"
        Me.Button_Picture.Size = New System.Drawing.Size(415, 381)
        Me.Button_Picture.TabIndex = 232
        Me.Button_Picture.TabStop = False
        Me.Button_Picture.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Picture.UseVisualStyleBackColor = False
        Me.Button_Picture.Visible = False
        '
        'LinkLabel_Video
        '
        Me.LinkLabel_Video.AutoSize = True
        Me.LinkLabel_Video.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_Video.Location = New System.Drawing.Point(349, 74)
        Me.LinkLabel_Video.Name = "LinkLabel_Video"
        Me.LinkLabel_Video.Size = New System.Drawing.Size(69, 60)
        Me.LinkLabel_Video.TabIndex = 247
        Me.LinkLabel_Video.TabStop = True
        Me.LinkLabel_Video.Text = "Internet " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VIDEO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F1"
        Me.LinkLabel_Video.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_RecordingInstructions
        '
        Me.TextBox_RecordingInstructions.BackColor = System.Drawing.Color.White
        Me.TextBox_RecordingInstructions.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RecordingInstructions.Location = New System.Drawing.Point(452, 4)
        Me.TextBox_RecordingInstructions.Multiline = True
        Me.TextBox_RecordingInstructions.Name = "TextBox_RecordingInstructions"
        Me.TextBox_RecordingInstructions.ReadOnly = True
        Me.TextBox_RecordingInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_RecordingInstructions.Size = New System.Drawing.Size(544, 292)
        Me.TextBox_RecordingInstructions.TabIndex = 202
        Me.TextBox_RecordingInstructions.Visible = False
        '
        'Button_USB_Drive
        '
        Me.Button_USB_Drive.BackColor = System.Drawing.Color.White
        Me.Button_USB_Drive.BackgroundImage = CType(resources.GetObject("Button_USB_Drive.BackgroundImage"), System.Drawing.Image)
        Me.Button_USB_Drive.FlatAppearance.BorderSize = 0
        Me.Button_USB_Drive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_USB_Drive.Location = New System.Drawing.Point(506, 96)
        Me.Button_USB_Drive.Name = "Button_USB_Drive"
        Me.Button_USB_Drive.Size = New System.Drawing.Size(435, 175)
        Me.Button_USB_Drive.TabIndex = 249
        Me.Button_USB_Drive.UseVisualStyleBackColor = False
        Me.Button_USB_Drive.Visible = False
        '
        'Process_Win7Play
        '
        Me.Process_Win7Play.StartInfo.Arguments = "shell32.dll,Control_RunDLL mmsys.cpl,,0"
        Me.Process_Win7Play.StartInfo.Domain = ""
        Me.Process_Win7Play.StartInfo.FileName = "rundll32.exe"
        Me.Process_Win7Play.StartInfo.LoadUserProfile = False
        Me.Process_Win7Play.StartInfo.Password = Nothing
        Me.Process_Win7Play.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_Win7Play.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_Win7Play.StartInfo.UserName = ""
        Me.Process_Win7Play.SynchronizingObject = Me
        '
        'Timer_StartTest
        '
        Me.Timer_StartTest.Interval = 500
        '
        'Volume_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(1008, 470)
        Me.Controls.Add(Me.Button_USB_Drive)
        Me.Controls.Add(Me.Label_Secondary)
        Me.Controls.Add(Me.Button_Skip)
        Me.Controls.Add(Me.LightOn)
        Me.Controls.Add(Me.LightOff)
        Me.Controls.Add(Me.Button_Picture)
        Me.Controls.Add(Me.TestWaveOut)
        Me.Controls.Add(Me.Label_ShowMessage)
        Me.Controls.Add(Me.Label_ShowMessage_Shadow)
        Me.Controls.Add(Me.Button_Examples)
        Me.Controls.Add(Me.Button_Fail)
        Me.Controls.Add(Me.Button_Play)
        Me.Controls.Add(Me.Button_Record)
        Me.Controls.Add(Me.Panel_Inputs)
        Me.Controls.Add(Me.TextBox_RecordingInstructions)
        Me.Controls.Add(Me.MyPlayer)
        Me.Controls.Add(Me.Panel_Analysis)
        Me.Controls.Add(Me.Label_TestMix)
        Me.Controls.Add(Me.TrackBar_TestMix)
        Me.Controls.Add(Me.Label_Test)
        Me.Controls.Add(Me.Button_RunSound)
        Me.Controls.Add(Me.Label_DeviceToSelect)
        Me.Controls.Add(Me.Label_Device)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Label_Instructions2)
        Me.Controls.Add(Me.Label_Selection)
        Me.Controls.Add(Me.Button_Continue)
        Me.Controls.Add(Me.Label_Instructions)
        Me.Controls.Add(Me.CheckBox_Test)
        Me.Controls.Add(Me.Label_Test_Instruction)
        Me.Controls.Add(Me.Label_Primary)
        Me.Controls.Add(Me.Button_Select)
        Me.Controls.Add(Me.Label_LS2)
        Me.Controls.Add(Me.Label_LS1)
        Me.Controls.Add(Me.VolumeControl)
        Me.Controls.Add(Me.TrackBar_Test)
        Me.Controls.Add(Me.Label_RecordingInstructions)
        Me.Controls.Add(Me.Label_Mute)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.ListBox_DestLines)
        Me.Controls.Add(Me.ListBox_Mixers)
        Me.Controls.Add(Me.Label_Box1)
        Me.Controls.Add(Me.Label_Box2)
        Me.Controls.Add(Me.Panel_VolumeLevel)
        Me.Controls.Add(Me.Panel_Components)
        Me.Controls.Add(Me.LinkLabel_Video)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Volume_Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Audio Setup"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Test, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Inputs.ResumeLayout(False)
        Me.Panel_Inputs.PerformLayout()
        CType(Me.VolumeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_TestMix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Components.ResumeLayout(False)
        CType(Me.WaveMixer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveMixer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveMixer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCXWaveIn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCXWaveIn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCXWaveInRiff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Analysis.ResumeLayout(False)
        Me.Panel_Analysis.PerformLayout()
        CType(Me.MyPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_VolumeLevel.ResumeLayout(False)
        CType(Me.TestWaveOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox_VoiceFromMixNo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_VoiceFromMix As System.Windows.Forms.CheckBox
    Friend WithEvents Timer_UseProfile As System.Windows.Forms.Timer
    Friend WithEvents Timer_StartPlayer As System.Windows.Forms.Timer
    Friend WithEvents Label_ShowMessage_Shadow As System.Windows.Forms.Button
    Friend WithEvents Label_ShowMessage As System.Windows.Forms.Label
    Friend WithEvents TestWaveOut As AxVCProX.AxvcproWaveOutDeviceX
    Friend WithEvents Timer_VolumeLevel As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker_PlayRecord As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button_Skip As System.Windows.Forms.Button
    Friend WithEvents LightOn As System.Windows.Forms.Button
    Friend WithEvents LightOff As System.Windows.Forms.Button
    Friend WithEvents Button_Picture As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_Video As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox_RecordingInstructions As System.Windows.Forms.TextBox
    Friend WithEvents Button_USB_Drive As System.Windows.Forms.Button
    Friend WithEvents Process_Win7Play As System.Diagnostics.Process
    Friend WithEvents Timer_StartTest As System.Windows.Forms.Timer
End Class
