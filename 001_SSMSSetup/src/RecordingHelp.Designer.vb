<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordingHelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordingHelp))
        Me.Panel_Help = New System.Windows.Forms.Panel
        Me.Label_BackB = New System.Windows.Forms.Label
        Me.Button_BackB = New System.Windows.Forms.Button
        Me.Label_info2 = New System.Windows.Forms.Label
        Me.Button_Next11 = New System.Windows.Forms.Button
        Me.Label_Back10 = New System.Windows.Forms.Label
        Me.Button_Back10 = New System.Windows.Forms.Button
        Me.Label_Back9 = New System.Windows.Forms.Label
        Me.Button_Back9 = New System.Windows.Forms.Button
        Me.Label_Back8 = New System.Windows.Forms.Label
        Me.Button_Back8 = New System.Windows.Forms.Button
        Me.Label_Back7 = New System.Windows.Forms.Label
        Me.Button_Back7 = New System.Windows.Forms.Button
        Me.Label_Back6 = New System.Windows.Forms.Label
        Me.Button_Back6 = New System.Windows.Forms.Button
        Me.Label_Back5 = New System.Windows.Forms.Label
        Me.Button_Back5 = New System.Windows.Forms.Button
        Me.Label_Back4 = New System.Windows.Forms.Label
        Me.Button_Back4 = New System.Windows.Forms.Button
        Me.Label_Back3 = New System.Windows.Forms.Label
        Me.Button_Back3 = New System.Windows.Forms.Button
        Me.Label_Back2 = New System.Windows.Forms.Label
        Me.Button_Back2 = New System.Windows.Forms.Button
        Me.Label_Back1 = New System.Windows.Forms.Label
        Me.Button_Back1 = New System.Windows.Forms.Button
        Me.Label_Next11 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button_Next10 = New System.Windows.Forms.Button
        Me.Label_Next10 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button_Next9 = New System.Windows.Forms.Button
        Me.Label_Next9 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button_Next8 = New System.Windows.Forms.Button
        Me.Label_Next8 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button_Next7 = New System.Windows.Forms.Button
        Me.Label_Next7 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button_Next6 = New System.Windows.Forms.Button
        Me.Label_Next6 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button_Next5 = New System.Windows.Forms.Button
        Me.Label_Next5 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button_Next4 = New System.Windows.Forms.Button
        Me.Label_Next4 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button_Next3 = New System.Windows.Forms.Button
        Me.Label_Next3 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button_Next2 = New System.Windows.Forms.Button
        Me.Label_Next2 = New System.Windows.Forms.Label
        Me.Label_Next1 = New System.Windows.Forms.Label
        Me.Button_Next1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer_Position = New System.Windows.Forms.Timer(Me.components)
        Me.Label_XPNext1 = New System.Windows.Forms.Label
        Me.Label_XP2 = New System.Windows.Forms.Label
        Me.Label_XPNext2 = New System.Windows.Forms.Label
        Me.Label_XPBack1 = New System.Windows.Forms.Label
        Me.Label_XPBack2 = New System.Windows.Forms.Label
        Me.Label_XP3 = New System.Windows.Forms.Label
        Me.Label_XPNext3 = New System.Windows.Forms.Label
        Me.Label_XPBack3 = New System.Windows.Forms.Label
        Me.Label_XP4 = New System.Windows.Forms.Label
        Me.Label_XPNext4 = New System.Windows.Forms.Label
        Me.Label_XPBack4 = New System.Windows.Forms.Label
        Me.Label_XPNext5 = New System.Windows.Forms.Label
        Me.Label_XP5 = New System.Windows.Forms.Label
        Me.Label_XPBack5 = New System.Windows.Forms.Label
        Me.Label_XPNext6 = New System.Windows.Forms.Label
        Me.Label_XP6 = New System.Windows.Forms.Label
        Me.Label_XPGoStart = New System.Windows.Forms.Label
        Me.Label_XP7 = New System.Windows.Forms.Label
        Me.Label_XPNext7 = New System.Windows.Forms.Label
        Me.Panel_XPHelp1 = New System.Windows.Forms.Panel
        Me.Label_info3 = New System.Windows.Forms.Label
        Me.Label_XP1 = New System.Windows.Forms.Label
        Me.Button_XP1 = New System.Windows.Forms.Button
        Me.Button_XPNext7 = New System.Windows.Forms.Button
        Me.Button_XP7 = New System.Windows.Forms.Button
        Me.Button_XPGoStart = New System.Windows.Forms.Button
        Me.Button_XPNext6 = New System.Windows.Forms.Button
        Me.Button_XP6 = New System.Windows.Forms.Button
        Me.Button_XPBack5 = New System.Windows.Forms.Button
        Me.Button_XPNext5 = New System.Windows.Forms.Button
        Me.Button_XP5 = New System.Windows.Forms.Button
        Me.Button_XPBack4 = New System.Windows.Forms.Button
        Me.Button_XPNext4 = New System.Windows.Forms.Button
        Me.Button_XP4 = New System.Windows.Forms.Button
        Me.Button_XPBack3 = New System.Windows.Forms.Button
        Me.Button_XPNext3 = New System.Windows.Forms.Button
        Me.Button_XPBack2 = New System.Windows.Forms.Button
        Me.Button_XP3 = New System.Windows.Forms.Button
        Me.Button_XPNext2 = New System.Windows.Forms.Button
        Me.Button_XPBack1 = New System.Windows.Forms.Button
        Me.Button_XP2 = New System.Windows.Forms.Button
        Me.Button_XPNext1 = New System.Windows.Forms.Button
        Me.Panel_XPHelp2 = New System.Windows.Forms.Panel
        Me.Label_info = New System.Windows.Forms.Label
        Me.Label_XR1 = New System.Windows.Forms.Label
        Me.Label_XRNext7 = New System.Windows.Forms.Label
        Me.Button_XR1 = New System.Windows.Forms.Button
        Me.Button_XRNext7 = New System.Windows.Forms.Button
        Me.Label_XR7 = New System.Windows.Forms.Label
        Me.Button_XR7 = New System.Windows.Forms.Button
        Me.Label_XRGoStart = New System.Windows.Forms.Label
        Me.Button_XRGoStart = New System.Windows.Forms.Button
        Me.Label_XR6 = New System.Windows.Forms.Label
        Me.Label_XRNext6 = New System.Windows.Forms.Label
        Me.Button_XRNext6 = New System.Windows.Forms.Button
        Me.Button_XR6 = New System.Windows.Forms.Button
        Me.Label_XRBack5 = New System.Windows.Forms.Label
        Me.Button_XRBack5 = New System.Windows.Forms.Button
        Me.Label_XR5 = New System.Windows.Forms.Label
        Me.Label_XRNext5 = New System.Windows.Forms.Label
        Me.Button_XRNext5 = New System.Windows.Forms.Button
        Me.Button_XR5 = New System.Windows.Forms.Button
        Me.Label_XRBack4 = New System.Windows.Forms.Label
        Me.Button_XRBack4 = New System.Windows.Forms.Button
        Me.Label_XRNext4 = New System.Windows.Forms.Label
        Me.Button_XRNext4 = New System.Windows.Forms.Button
        Me.Label_XR4 = New System.Windows.Forms.Label
        Me.Button_XR4 = New System.Windows.Forms.Button
        Me.Label_XRBack3 = New System.Windows.Forms.Label
        Me.Label_XRNext3 = New System.Windows.Forms.Label
        Me.Button_XRBack3 = New System.Windows.Forms.Button
        Me.Button_XRNext3 = New System.Windows.Forms.Button
        Me.Label_XR3 = New System.Windows.Forms.Label
        Me.Label_XRBack2 = New System.Windows.Forms.Label
        Me.Button_XRBack2 = New System.Windows.Forms.Button
        Me.Button_XR3 = New System.Windows.Forms.Button
        Me.Label_XRBack1 = New System.Windows.Forms.Label
        Me.Label_XRNext2 = New System.Windows.Forms.Label
        Me.Button_XRNext2 = New System.Windows.Forms.Button
        Me.Label_XR2 = New System.Windows.Forms.Label
        Me.Button_XRBack1 = New System.Windows.Forms.Button
        Me.Label_XRNext1 = New System.Windows.Forms.Label
        Me.Button_XR2 = New System.Windows.Forms.Button
        Me.Button_XRNext1 = New System.Windows.Forms.Button
        Me.Panel_Unblock = New System.Windows.Forms.Panel
        Me.Button_RunApp = New System.Windows.Forms.Button
        Me.Label_Exceptions = New System.Windows.Forms.Label
        Me.Button_Exceptions = New System.Windows.Forms.Button
        Me.Label_Unblock = New System.Windows.Forms.Label
        Me.Button_FirewallBlocking = New System.Windows.Forms.Button
        Me.Panel_DefHelp = New System.Windows.Forms.Panel
        Me.Label_DefNext1 = New System.Windows.Forms.Label
        Me.Button_DefNext1 = New System.Windows.Forms.Button
        Me.Label_Def2 = New System.Windows.Forms.Label
        Me.Button_DefPic2 = New System.Windows.Forms.Button
        Me.Label_Def1 = New System.Windows.Forms.Label
        Me.Button_DefPic1 = New System.Windows.Forms.Button
        Me.Label_DefClose = New System.Windows.Forms.Label
        Me.Label_DefBack8 = New System.Windows.Forms.Label
        Me.Button_DefBack8 = New System.Windows.Forms.Button
        Me.Label_DefBack7 = New System.Windows.Forms.Label
        Me.Button_DefBack7 = New System.Windows.Forms.Button
        Me.Label_DefNext8 = New System.Windows.Forms.Label
        Me.Button_DefClose = New System.Windows.Forms.Button
        Me.Button_DefNext8 = New System.Windows.Forms.Button
        Me.Button_DefPic7 = New System.Windows.Forms.Button
        Me.Label_DefInfo = New System.Windows.Forms.Label
        Me.Label_DefBack6 = New System.Windows.Forms.Label
        Me.Button_DefBack6 = New System.Windows.Forms.Button
        Me.Label_DefBack5 = New System.Windows.Forms.Label
        Me.Button_DefBack5 = New System.Windows.Forms.Button
        Me.Label_DefBack4 = New System.Windows.Forms.Label
        Me.Button_DefBack4 = New System.Windows.Forms.Button
        Me.Label_DefBack3 = New System.Windows.Forms.Label
        Me.Button_DefBack3 = New System.Windows.Forms.Button
        Me.Label_DefBack2 = New System.Windows.Forms.Label
        Me.Button_DefBack2 = New System.Windows.Forms.Button
        Me.Label_DefBack1 = New System.Windows.Forms.Label
        Me.Button_DefBack1 = New System.Windows.Forms.Button
        Me.Button_DefNext7 = New System.Windows.Forms.Button
        Me.Label_DefNext7 = New System.Windows.Forms.Label
        Me.Label_Def9 = New System.Windows.Forms.Label
        Me.Button_DefPic9 = New System.Windows.Forms.Button
        Me.Button_DefNext6 = New System.Windows.Forms.Button
        Me.Label_DefNext6 = New System.Windows.Forms.Label
        Me.Label_Def8 = New System.Windows.Forms.Label
        Me.Button_DefPic8 = New System.Windows.Forms.Button
        Me.Button_DefNext5 = New System.Windows.Forms.Button
        Me.Label_DefNext5 = New System.Windows.Forms.Label
        Me.Label_Def7 = New System.Windows.Forms.Label
        Me.Button_DefNext4 = New System.Windows.Forms.Button
        Me.Label_DefNext4 = New System.Windows.Forms.Label
        Me.Label_Def6 = New System.Windows.Forms.Label
        Me.Button_DefPic6 = New System.Windows.Forms.Button
        Me.Button_DefNext3 = New System.Windows.Forms.Button
        Me.Label_DefNext3 = New System.Windows.Forms.Label
        Me.Label_Def5 = New System.Windows.Forms.Label
        Me.Button_DefPic5 = New System.Windows.Forms.Button
        Me.Button_DefNext2 = New System.Windows.Forms.Button
        Me.Label_DefNext2 = New System.Windows.Forms.Label
        Me.Label_Def4 = New System.Windows.Forms.Label
        Me.Button_DefPic4 = New System.Windows.Forms.Button
        Me.Label_Def3 = New System.Windows.Forms.Label
        Me.Button_DefPic3 = New System.Windows.Forms.Button
        Me.Panel_HideServer = New System.Windows.Forms.Panel
        Me.Label_Pic2 = New System.Windows.Forms.Label
        Me.Label_Pic1 = New System.Windows.Forms.Label
        Me.Button_HideServerPic2 = New System.Windows.Forms.Button
        Me.Button_HideServerClose = New System.Windows.Forms.Button
        Me.Label_HideServer = New System.Windows.Forms.Label
        Me.Button_HideServerPic1 = New System.Windows.Forms.Button
        Me.Panel_USB = New System.Windows.Forms.Panel
        Me.LabelCardInfo = New System.Windows.Forms.Label
        Me.ButtonCard = New System.Windows.Forms.Button
        Me.Button_USB2 = New System.Windows.Forms.Button
        Me.Button_USB1 = New System.Windows.Forms.Button
        Me.Button_USB_Close = New System.Windows.Forms.Button
        Me.Label_USB = New System.Windows.Forms.Label
        Me.Process_syswimap = New System.Diagnostics.Process
        Me.Panel_Help.SuspendLayout()
        Me.Panel_XPHelp1.SuspendLayout()
        Me.Panel_XPHelp2.SuspendLayout()
        Me.Panel_Unblock.SuspendLayout()
        Me.Panel_DefHelp.SuspendLayout()
        Me.Panel_HideServer.SuspendLayout()
        Me.Panel_USB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Help
        '
        Me.Panel_Help.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Help.Controls.Add(Me.Label_BackB)
        Me.Panel_Help.Controls.Add(Me.Button_BackB)
        Me.Panel_Help.Controls.Add(Me.Label_info2)
        Me.Panel_Help.Controls.Add(Me.Button_Next11)
        Me.Panel_Help.Controls.Add(Me.Label_Back10)
        Me.Panel_Help.Controls.Add(Me.Button_Back10)
        Me.Panel_Help.Controls.Add(Me.Label_Back9)
        Me.Panel_Help.Controls.Add(Me.Button_Back9)
        Me.Panel_Help.Controls.Add(Me.Label_Back8)
        Me.Panel_Help.Controls.Add(Me.Button_Back8)
        Me.Panel_Help.Controls.Add(Me.Label_Back7)
        Me.Panel_Help.Controls.Add(Me.Button_Back7)
        Me.Panel_Help.Controls.Add(Me.Label_Back6)
        Me.Panel_Help.Controls.Add(Me.Button_Back6)
        Me.Panel_Help.Controls.Add(Me.Label_Back5)
        Me.Panel_Help.Controls.Add(Me.Button_Back5)
        Me.Panel_Help.Controls.Add(Me.Label_Back4)
        Me.Panel_Help.Controls.Add(Me.Button_Back4)
        Me.Panel_Help.Controls.Add(Me.Label_Back3)
        Me.Panel_Help.Controls.Add(Me.Button_Back3)
        Me.Panel_Help.Controls.Add(Me.Label_Back2)
        Me.Panel_Help.Controls.Add(Me.Button_Back2)
        Me.Panel_Help.Controls.Add(Me.Label_Back1)
        Me.Panel_Help.Controls.Add(Me.Button_Back1)
        Me.Panel_Help.Controls.Add(Me.Label_Next11)
        Me.Panel_Help.Controls.Add(Me.Label11)
        Me.Panel_Help.Controls.Add(Me.Button11)
        Me.Panel_Help.Controls.Add(Me.Button_Next10)
        Me.Panel_Help.Controls.Add(Me.Label_Next10)
        Me.Panel_Help.Controls.Add(Me.Label10)
        Me.Panel_Help.Controls.Add(Me.Button10)
        Me.Panel_Help.Controls.Add(Me.Button_Next9)
        Me.Panel_Help.Controls.Add(Me.Label_Next9)
        Me.Panel_Help.Controls.Add(Me.Label9)
        Me.Panel_Help.Controls.Add(Me.Button9)
        Me.Panel_Help.Controls.Add(Me.Button_Next8)
        Me.Panel_Help.Controls.Add(Me.Label_Next8)
        Me.Panel_Help.Controls.Add(Me.Label8)
        Me.Panel_Help.Controls.Add(Me.Button8)
        Me.Panel_Help.Controls.Add(Me.Button_Next7)
        Me.Panel_Help.Controls.Add(Me.Label_Next7)
        Me.Panel_Help.Controls.Add(Me.Label7)
        Me.Panel_Help.Controls.Add(Me.Button7)
        Me.Panel_Help.Controls.Add(Me.Button_Next6)
        Me.Panel_Help.Controls.Add(Me.Label_Next6)
        Me.Panel_Help.Controls.Add(Me.Label6)
        Me.Panel_Help.Controls.Add(Me.Button6)
        Me.Panel_Help.Controls.Add(Me.Button_Next5)
        Me.Panel_Help.Controls.Add(Me.Label_Next5)
        Me.Panel_Help.Controls.Add(Me.Label5)
        Me.Panel_Help.Controls.Add(Me.Button5)
        Me.Panel_Help.Controls.Add(Me.Button_Next4)
        Me.Panel_Help.Controls.Add(Me.Label_Next4)
        Me.Panel_Help.Controls.Add(Me.Label4)
        Me.Panel_Help.Controls.Add(Me.Button4)
        Me.Panel_Help.Controls.Add(Me.Button_Next3)
        Me.Panel_Help.Controls.Add(Me.Label_Next3)
        Me.Panel_Help.Controls.Add(Me.Label3)
        Me.Panel_Help.Controls.Add(Me.Button3)
        Me.Panel_Help.Controls.Add(Me.Button_Next2)
        Me.Panel_Help.Controls.Add(Me.Label_Next2)
        Me.Panel_Help.Controls.Add(Me.Label_Next1)
        Me.Panel_Help.Controls.Add(Me.Button_Next1)
        Me.Panel_Help.Controls.Add(Me.Label2)
        Me.Panel_Help.Controls.Add(Me.Button2)
        Me.Panel_Help.Controls.Add(Me.Label1)
        Me.Panel_Help.Controls.Add(Me.Button1)
        Me.Panel_Help.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Help.Name = "Panel_Help"
        Me.Panel_Help.Size = New System.Drawing.Size(7000, 277)
        Me.Panel_Help.TabIndex = 0
        '
        'Label_BackB
        '
        Me.Label_BackB.AutoSize = True
        Me.Label_BackB.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BackB.Location = New System.Drawing.Point(306, 215)
        Me.Label_BackB.Name = "Label_BackB"
        Me.Label_BackB.Size = New System.Drawing.Size(77, 25)
        Me.Label_BackB.TabIndex = 121
        Me.Label_BackB.Text = "Retour"
        Me.Label_BackB.Visible = False
        '
        'Button_BackB
        '
        Me.Button_BackB.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_BackB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BackB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_BackB.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_BackB.Location = New System.Drawing.Point(256, 213)
        Me.Button_BackB.Name = "Button_BackB"
        Me.Button_BackB.Size = New System.Drawing.Size(40, 35)
        Me.Button_BackB.TabIndex = 120
        Me.Button_BackB.UseVisualStyleBackColor = False
        Me.Button_BackB.Visible = False
        '
        'Label_info2
        '
        Me.Label_info2.AutoSize = True
        Me.Label_info2.Location = New System.Drawing.Point(34, 260)
        Me.Label_info2.Name = "Label_info2"
        Me.Label_info2.Size = New System.Drawing.Size(365, 13)
        Me.Label_info2.TabIndex = 119
        Me.Label_info2.Text = "Ces images sont des exemples. Les outils de votre système seront différents."
        '
        'Button_Next11
        '
        Me.Button_Next11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next11.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next11.Location = New System.Drawing.Point(6905, 213)
        Me.Button_Next11.Name = "Button_Next11"
        Me.Button_Next11.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next11.TabIndex = 81
        Me.Button_Next11.UseVisualStyleBackColor = False
        '
        'Label_Back10
        '
        Me.Label_Back10.AutoSize = True
        Me.Label_Back10.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back10.Location = New System.Drawing.Point(6650, 215)
        Me.Label_Back10.Name = "Label_Back10"
        Me.Label_Back10.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back10.TabIndex = 80
        Me.Label_Back10.Text = "Retour"
        '
        'Button_Back10
        '
        Me.Button_Back10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back10.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back10.Location = New System.Drawing.Point(6600, 213)
        Me.Button_Back10.Name = "Button_Back10"
        Me.Button_Back10.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back10.TabIndex = 79
        Me.Button_Back10.UseVisualStyleBackColor = False
        '
        'Label_Back9
        '
        Me.Label_Back9.AutoSize = True
        Me.Label_Back9.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back9.Location = New System.Drawing.Point(6015, 215)
        Me.Label_Back9.Name = "Label_Back9"
        Me.Label_Back9.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back9.TabIndex = 78
        Me.Label_Back9.Text = "Retour"
        '
        'Button_Back9
        '
        Me.Button_Back9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back9.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back9.Location = New System.Drawing.Point(5965, 213)
        Me.Button_Back9.Name = "Button_Back9"
        Me.Button_Back9.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back9.TabIndex = 77
        Me.Button_Back9.UseVisualStyleBackColor = False
        '
        'Label_Back8
        '
        Me.Label_Back8.AutoSize = True
        Me.Label_Back8.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back8.Location = New System.Drawing.Point(5380, 215)
        Me.Label_Back8.Name = "Label_Back8"
        Me.Label_Back8.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back8.TabIndex = 76
        Me.Label_Back8.Text = "Retour"
        '
        'Button_Back8
        '
        Me.Button_Back8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back8.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back8.Location = New System.Drawing.Point(5330, 213)
        Me.Button_Back8.Name = "Button_Back8"
        Me.Button_Back8.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back8.TabIndex = 75
        Me.Button_Back8.UseVisualStyleBackColor = False
        '
        'Label_Back7
        '
        Me.Label_Back7.AutoSize = True
        Me.Label_Back7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back7.Location = New System.Drawing.Point(4745, 215)
        Me.Label_Back7.Name = "Label_Back7"
        Me.Label_Back7.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back7.TabIndex = 74
        Me.Label_Back7.Text = "Retour"
        '
        'Button_Back7
        '
        Me.Button_Back7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back7.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back7.Location = New System.Drawing.Point(4695, 213)
        Me.Button_Back7.Name = "Button_Back7"
        Me.Button_Back7.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back7.TabIndex = 73
        Me.Button_Back7.UseVisualStyleBackColor = False
        '
        'Label_Back6
        '
        Me.Label_Back6.AutoSize = True
        Me.Label_Back6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back6.Location = New System.Drawing.Point(4110, 215)
        Me.Label_Back6.Name = "Label_Back6"
        Me.Label_Back6.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back6.TabIndex = 72
        Me.Label_Back6.Text = "Retour"
        '
        'Button_Back6
        '
        Me.Button_Back6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back6.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back6.Location = New System.Drawing.Point(4060, 213)
        Me.Button_Back6.Name = "Button_Back6"
        Me.Button_Back6.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back6.TabIndex = 71
        Me.Button_Back6.UseVisualStyleBackColor = False
        '
        'Label_Back5
        '
        Me.Label_Back5.AutoSize = True
        Me.Label_Back5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back5.Location = New System.Drawing.Point(3475, 215)
        Me.Label_Back5.Name = "Label_Back5"
        Me.Label_Back5.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back5.TabIndex = 70
        Me.Label_Back5.Text = "Retour"
        '
        'Button_Back5
        '
        Me.Button_Back5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back5.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back5.Location = New System.Drawing.Point(3425, 213)
        Me.Button_Back5.Name = "Button_Back5"
        Me.Button_Back5.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back5.TabIndex = 69
        Me.Button_Back5.UseVisualStyleBackColor = False
        '
        'Label_Back4
        '
        Me.Label_Back4.AutoSize = True
        Me.Label_Back4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back4.Location = New System.Drawing.Point(2873, 215)
        Me.Label_Back4.Name = "Label_Back4"
        Me.Label_Back4.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back4.TabIndex = 68
        Me.Label_Back4.Text = "Retour"
        '
        'Button_Back4
        '
        Me.Button_Back4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back4.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back4.Location = New System.Drawing.Point(2820, 213)
        Me.Button_Back4.Name = "Button_Back4"
        Me.Button_Back4.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back4.TabIndex = 67
        Me.Button_Back4.UseVisualStyleBackColor = False
        '
        'Label_Back3
        '
        Me.Label_Back3.AutoSize = True
        Me.Label_Back3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back3.Location = New System.Drawing.Point(2236, 215)
        Me.Label_Back3.Name = "Label_Back3"
        Me.Label_Back3.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back3.TabIndex = 66
        Me.Label_Back3.Text = "Retour"
        '
        'Button_Back3
        '
        Me.Button_Back3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back3.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back3.Location = New System.Drawing.Point(2184, 213)
        Me.Button_Back3.Name = "Button_Back3"
        Me.Button_Back3.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back3.TabIndex = 65
        Me.Button_Back3.UseVisualStyleBackColor = False
        '
        'Label_Back2
        '
        Me.Label_Back2.AutoSize = True
        Me.Label_Back2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back2.Location = New System.Drawing.Point(1570, 215)
        Me.Label_Back2.Name = "Label_Back2"
        Me.Label_Back2.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back2.TabIndex = 64
        Me.Label_Back2.Text = "Retour"
        '
        'Button_Back2
        '
        Me.Button_Back2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back2.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back2.Location = New System.Drawing.Point(1520, 213)
        Me.Button_Back2.Name = "Button_Back2"
        Me.Button_Back2.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back2.TabIndex = 63
        Me.Button_Back2.UseVisualStyleBackColor = False
        '
        'Label_Back1
        '
        Me.Label_Back1.AutoSize = True
        Me.Label_Back1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back1.Location = New System.Drawing.Point(935, 215)
        Me.Label_Back1.Name = "Label_Back1"
        Me.Label_Back1.Size = New System.Drawing.Size(77, 25)
        Me.Label_Back1.TabIndex = 62
        Me.Label_Back1.Text = "Retour"
        '
        'Button_Back1
        '
        Me.Button_Back1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back1.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_Back1.Location = New System.Drawing.Point(885, 213)
        Me.Button_Back1.Name = "Button_Back1"
        Me.Button_Back1.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back1.TabIndex = 61
        Me.Button_Back1.UseVisualStyleBackColor = False
        '
        'Label_Next11
        '
        Me.Label_Next11.AutoSize = True
        Me.Label_Next11.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next11.Location = New System.Drawing.Point(6830, 215)
        Me.Label_Next11.Name = "Label_Next11"
        Me.Label_Next11.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next11.TabIndex = 60
        Me.Label_Next11.Text = "Suite"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6650, 28)
        Me.Label11.MaximumSize = New System.Drawing.Size(233, 10000)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(229, 78)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Le cas échéant, cliquez de nouveau sur 'Niveaux' pour afficher le contrôle de vol" & _
            "ume avant de cliquer sur 'Suite'."
        '
        'Button11
        '
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Enabled = False
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(6355, 20)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(185, 220)
        Me.Button11.TabIndex = 58
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button_Next10
        '
        Me.Button_Next10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next10.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next10.Location = New System.Drawing.Point(6270, 213)
        Me.Button_Next10.Name = "Button_Next10"
        Me.Button_Next10.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next10.TabIndex = 56
        Me.Button_Next10.UseVisualStyleBackColor = False
        '
        'Label_Next10
        '
        Me.Label_Next10.AutoSize = True
        Me.Label_Next10.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next10.Location = New System.Drawing.Point(6195, 215)
        Me.Label_Next10.Name = "Label_Next10"
        Me.Label_Next10.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next10.TabIndex = 55
        Me.Label_Next10.Text = "Suite"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5965, 11)
        Me.Label10.MaximumSize = New System.Drawing.Size(350, 10000)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(349, 154)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Button10
        '
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Enabled = False
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(5720, 20)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(185, 220)
        Me.Button10.TabIndex = 53
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button_Next9
        '
        Me.Button_Next9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next9.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next9.Location = New System.Drawing.Point(5635, 213)
        Me.Button_Next9.Name = "Button_Next9"
        Me.Button_Next9.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next9.TabIndex = 51
        Me.Button_Next9.UseVisualStyleBackColor = False
        '
        'Label_Next9
        '
        Me.Label_Next9.AutoSize = True
        Me.Label_Next9.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next9.Location = New System.Drawing.Point(5560, 215)
        Me.Label_Next9.Name = "Label_Next9"
        Me.Label_Next9.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next9.TabIndex = 50
        Me.Label_Next9.Text = "Suite"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5341, 28)
        Me.Label9.MaximumSize = New System.Drawing.Size(320, 10000)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(315, 135)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'Button9
        '
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Enabled = False
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(5085, 20)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(185, 220)
        Me.Button9.TabIndex = 48
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button_Next8
        '
        Me.Button_Next8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next8.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next8.Location = New System.Drawing.Point(5000, 213)
        Me.Button_Next8.Name = "Button_Next8"
        Me.Button_Next8.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next8.TabIndex = 46
        Me.Button_Next8.UseVisualStyleBackColor = False
        '
        'Label_Next8
        '
        Me.Label_Next8.AutoSize = True
        Me.Label_Next8.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next8.Location = New System.Drawing.Point(4925, 215)
        Me.Label_Next8.Name = "Label_Next8"
        Me.Label_Next8.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next8.TabIndex = 45
        Me.Label_Next8.Text = "Suite"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4711, 28)
        Me.Label8.MaximumSize = New System.Drawing.Size(312, 10000)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 116)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Button8
        '
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Enabled = False
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(4450, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(192, 220)
        Me.Button8.TabIndex = 43
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button_Next7
        '
        Me.Button_Next7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next7.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next7.Location = New System.Drawing.Point(4365, 213)
        Me.Button_Next7.Name = "Button_Next7"
        Me.Button_Next7.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next7.TabIndex = 41
        Me.Button_Next7.UseVisualStyleBackColor = False
        '
        'Label_Next7
        '
        Me.Label_Next7.AutoSize = True
        Me.Label_Next7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next7.Location = New System.Drawing.Point(4290, 215)
        Me.Label_Next7.Name = "Label_Next7"
        Me.Label_Next7.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next7.TabIndex = 40
        Me.Label_Next7.Text = "Suite"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4136, 28)
        Me.Label7.MaximumSize = New System.Drawing.Size(182, 10000)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 40)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Un contrôle de volume" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s'affichera."
        '
        'Button7
        '
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(3815, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(197, 220)
        Me.Button7.TabIndex = 38
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button_Next6
        '
        Me.Button_Next6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next6.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next6.Location = New System.Drawing.Point(3730, 213)
        Me.Button_Next6.Name = "Button_Next6"
        Me.Button_Next6.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next6.TabIndex = 37
        Me.Button_Next6.UseVisualStyleBackColor = False
        '
        'Label_Next6
        '
        Me.Label_Next6.AutoSize = True
        Me.Label_Next6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next6.Location = New System.Drawing.Point(3655, 215)
        Me.Label_Next6.Name = "Label_Next6"
        Me.Label_Next6.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next6.TabIndex = 36
        Me.Label_Next6.Text = "Suite"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3504, 28)
        Me.Label6.MaximumSize = New System.Drawing.Size(174, 10000)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 21)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Cliquez sur 'Niveaux'."
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(3180, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(197, 220)
        Me.Button6.TabIndex = 33
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button_Next5
        '
        Me.Button_Next5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next5.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next5.Location = New System.Drawing.Point(3095, 213)
        Me.Button_Next5.Name = "Button_Next5"
        Me.Button_Next5.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next5.TabIndex = 32
        Me.Button_Next5.UseVisualStyleBackColor = False
        '
        'Label_Next5
        '
        Me.Label_Next5.AutoSize = True
        Me.Label_Next5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next5.Location = New System.Drawing.Point(3020, 215)
        Me.Label_Next5.Name = "Label_Next5"
        Me.Label_Next5.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next5.TabIndex = 31
        Me.Label_Next5.Text = "Suite"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2836, 28)
        Me.Label5.MaximumSize = New System.Drawing.Size(290, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 40)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Cliquez sur 'Propriétés' (ou double-cliquez sur le périphérique)."
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(2545, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(263, 254)
        Me.Button5.TabIndex = 28
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button_Next4
        '
        Me.Button_Next4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next4.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next4.Location = New System.Drawing.Point(2460, 213)
        Me.Button_Next4.Name = "Button_Next4"
        Me.Button_Next4.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next4.TabIndex = 26
        Me.Button_Next4.UseVisualStyleBackColor = False
        '
        'Label_Next4
        '
        Me.Label_Next4.AutoSize = True
        Me.Label_Next4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next4.Location = New System.Drawing.Point(2385, 215)
        Me.Label_Next4.Name = "Label_Next4"
        Me.Label_Next4.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next4.TabIndex = 25
        Me.Label_Next4.Text = "Suite"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2200, 28)
        Me.Label4.MaximumSize = New System.Drawing.Size(283, 10000)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(282, 78)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Cliquez sur le microphone que vous voulez utiliser. S'il n'est pas défini en tant " & _
            "que périphérique par défaut, cliquez sur le bouton 'Par défaut'."
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Enabled = False
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(1910, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(263, 254)
        Me.Button4.TabIndex = 22
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button_Next3
        '
        Me.Button_Next3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next3.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next3.Location = New System.Drawing.Point(1826, 213)
        Me.Button_Next3.Name = "Button_Next3"
        Me.Button_Next3.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next3.TabIndex = 21
        Me.Button_Next3.UseVisualStyleBackColor = False
        '
        'Label_Next3
        '
        Me.Label_Next3.AutoSize = True
        Me.Label_Next3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next3.Location = New System.Drawing.Point(1750, 215)
        Me.Label_Next3.Name = "Label_Next3"
        Me.Label_Next3.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next3.TabIndex = 20
        Me.Label_Next3.Text = "Suite"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1562, 28)
        Me.Label3.MaximumSize = New System.Drawing.Size(244, 10000)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(242, 59)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Le cas échéant, vous devez cliquer sur 'Activer' après avoir cliqué sur le périphé" & _
            "rique que vous voulez utiliser."
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(1275, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(226, 254)
        Me.Button3.TabIndex = 17
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button_Next2
        '
        Me.Button_Next2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next2.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next2.Location = New System.Drawing.Point(1190, 213)
        Me.Button_Next2.Name = "Button_Next2"
        Me.Button_Next2.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next2.TabIndex = 16
        Me.Button_Next2.UseVisualStyleBackColor = False
        '
        'Label_Next2
        '
        Me.Label_Next2.AutoSize = True
        Me.Label_Next2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next2.Location = New System.Drawing.Point(1115, 215)
        Me.Label_Next2.Name = "Label_Next2"
        Me.Label_Next2.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next2.TabIndex = 15
        Me.Label_Next2.Text = "Suite"
        '
        'Label_Next1
        '
        Me.Label_Next1.AutoSize = True
        Me.Label_Next1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next1.Location = New System.Drawing.Point(480, 215)
        Me.Label_Next1.Name = "Label_Next1"
        Me.Label_Next1.Size = New System.Drawing.Size(59, 25)
        Me.Label_Next1.TabIndex = 13
        Me.Label_Next1.Text = "Suite"
        '
        'Button_Next1
        '
        Me.Button_Next1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next1.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_Next1.Location = New System.Drawing.Point(555, 213)
        Me.Button_Next1.Name = "Button_Next1"
        Me.Button_Next1.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next1.TabIndex = 12
        Me.Button_Next1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(914, 28)
        Me.Label2.MaximumSize = New System.Drawing.Size(300, 10000)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(286, 97)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(640, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(226, 254)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 8)
        Me.Label1.MaximumSize = New System.Drawing.Size(360, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 173)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.SSMS_Setup.My.Resources.Resources.Select_Speakers
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(7, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(226, 252)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer_Position
        '
        Me.Timer_Position.Enabled = True
        '
        'Label_XPNext1
        '
        Me.Label_XPNext1.AutoSize = True
        Me.Label_XPNext1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext1.Location = New System.Drawing.Point(480, 215)
        Me.Label_XPNext1.Name = "Label_XPNext1"
        Me.Label_XPNext1.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext1.TabIndex = 16
        Me.Label_XPNext1.Text = "Suite"
        '
        'Label_XP2
        '
        Me.Label_XP2.AutoSize = True
        Me.Label_XP2.BackColor = System.Drawing.Color.White
        Me.Label_XP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP2.Location = New System.Drawing.Point(1033, 36)
        Me.Label_XP2.MaximumSize = New System.Drawing.Size(189, 10000)
        Me.Label_XP2.Name = "Label_XP2"
        Me.Label_XP2.Size = New System.Drawing.Size(189, 135)
        Me.Label_XP2.TabIndex = 63
        Me.Label_XP2.Text = "Si vous ne voyez pas le contrôle de volume principal, le contrôle du volume wave " & _
            "ou le contrôle du volume microphone, cliquez sur 'Propriétés' dans le menu 'Opti" & _
            "ons'."
        '
        'Label_XPNext2
        '
        Me.Label_XPNext2.AutoSize = True
        Me.Label_XPNext2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext2.Location = New System.Drawing.Point(1115, 215)
        Me.Label_XPNext2.Name = "Label_XPNext2"
        Me.Label_XPNext2.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext2.TabIndex = 65
        Me.Label_XPNext2.Text = "Suite"
        '
        'Label_XPBack1
        '
        Me.Label_XPBack1.AutoSize = True
        Me.Label_XPBack1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack1.Location = New System.Drawing.Point(793, 215)
        Me.Label_XPBack1.Name = "Label_XPBack1"
        Me.Label_XPBack1.Size = New System.Drawing.Size(77, 25)
        Me.Label_XPBack1.TabIndex = 83
        Me.Label_XPBack1.Text = "Retour"
        '
        'Label_XPBack2
        '
        Me.Label_XPBack2.AutoSize = True
        Me.Label_XPBack2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack2.Location = New System.Drawing.Point(1584, 213)
        Me.Label_XPBack2.Name = "Label_XPBack2"
        Me.Label_XPBack2.Size = New System.Drawing.Size(77, 25)
        Me.Label_XPBack2.TabIndex = 86
        Me.Label_XPBack2.Text = "Retour"
        '
        'Label_XP3
        '
        Me.Label_XP3.AutoSize = True
        Me.Label_XP3.BackColor = System.Drawing.Color.White
        Me.Label_XP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP3.Location = New System.Drawing.Point(1576, 36)
        Me.Label_XP3.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XP3.Name = "Label_XP3"
        Me.Label_XP3.Size = New System.Drawing.Size(250, 116)
        Me.Label_XP3.TabIndex = 87
        Me.Label_XP3.Text = resources.GetString("Label_XP3.Text")
        '
        'Label_XPNext3
        '
        Me.Label_XPNext3.AutoSize = True
        Me.Label_XPNext3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext3.Location = New System.Drawing.Point(1750, 215)
        Me.Label_XPNext3.Name = "Label_XPNext3"
        Me.Label_XPNext3.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext3.TabIndex = 90
        Me.Label_XPNext3.Text = "Suite"
        '
        'Label_XPBack3
        '
        Me.Label_XPBack3.AutoSize = True
        Me.Label_XPBack3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack3.Location = New System.Drawing.Point(2236, 215)
        Me.Label_XPBack3.Name = "Label_XPBack3"
        Me.Label_XPBack3.Size = New System.Drawing.Size(77, 25)
        Me.Label_XPBack3.TabIndex = 91
        Me.Label_XPBack3.Text = "Retour"
        '
        'Label_XP4
        '
        Me.Label_XP4.AutoSize = True
        Me.Label_XP4.BackColor = System.Drawing.Color.White
        Me.Label_XP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP4.Location = New System.Drawing.Point(2215, 0)
        Me.Label_XP4.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XP4.Name = "Label_XP4"
        Me.Label_XP4.Size = New System.Drawing.Size(242, 135)
        Me.Label_XP4.TabIndex = 93
        Me.Label_XP4.Text = resources.GetString("Label_XP4.Text")
        '
        'Label_XPNext4
        '
        Me.Label_XPNext4.AutoSize = True
        Me.Label_XPNext4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext4.Location = New System.Drawing.Point(2385, 215)
        Me.Label_XPNext4.Name = "Label_XPNext4"
        Me.Label_XPNext4.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext4.TabIndex = 95
        Me.Label_XPNext4.Text = "Suite"
        '
        'Label_XPBack4
        '
        Me.Label_XPBack4.AutoSize = True
        Me.Label_XPBack4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack4.Location = New System.Drawing.Point(2730, 215)
        Me.Label_XPBack4.Name = "Label_XPBack4"
        Me.Label_XPBack4.Size = New System.Drawing.Size(77, 25)
        Me.Label_XPBack4.TabIndex = 97
        Me.Label_XPBack4.Text = "Retour"
        '
        'Label_XPNext5
        '
        Me.Label_XPNext5.AutoSize = True
        Me.Label_XPNext5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext5.Location = New System.Drawing.Point(3020, 215)
        Me.Label_XPNext5.Name = "Label_XPNext5"
        Me.Label_XPNext5.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext5.TabIndex = 100
        Me.Label_XPNext5.Text = "Suite"
        '
        'Label_XP5
        '
        Me.Label_XP5.AutoSize = True
        Me.Label_XP5.BackColor = System.Drawing.Color.White
        Me.Label_XP5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP5.Location = New System.Drawing.Point(2929, 28)
        Me.Label_XP5.MaximumSize = New System.Drawing.Size(220, 10000)
        Me.Label_XP5.Name = "Label_XP5"
        Me.Label_XP5.Size = New System.Drawing.Size(220, 154)
        Me.Label_XP5.TabIndex = 101
        Me.Label_XP5.Text = resources.GetString("Label_XP5.Text")
        '
        'Label_XPBack5
        '
        Me.Label_XPBack5.AutoSize = True
        Me.Label_XPBack5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack5.Location = New System.Drawing.Point(3475, 215)
        Me.Label_XPBack5.Name = "Label_XPBack5"
        Me.Label_XPBack5.Size = New System.Drawing.Size(77, 25)
        Me.Label_XPBack5.TabIndex = 103
        Me.Label_XPBack5.Text = "Retour"
        '
        'Label_XPNext6
        '
        Me.Label_XPNext6.AutoSize = True
        Me.Label_XPNext6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext6.Location = New System.Drawing.Point(3665, 215)
        Me.Label_XPNext6.Name = "Label_XPNext6"
        Me.Label_XPNext6.Size = New System.Drawing.Size(59, 25)
        Me.Label_XPNext6.TabIndex = 106
        Me.Label_XPNext6.Text = "Suite"
        '
        'Label_XP6
        '
        Me.Label_XP6.AutoSize = True
        Me.Label_XP6.BackColor = System.Drawing.Color.White
        Me.Label_XP6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP6.Location = New System.Drawing.Point(3559, 0)
        Me.Label_XP6.MaximumSize = New System.Drawing.Size(220, 10000)
        Me.Label_XP6.Name = "Label_XP6"
        Me.Label_XP6.Size = New System.Drawing.Size(220, 154)
        Me.Label_XP6.TabIndex = 107
        Me.Label_XP6.Text = resources.GetString("Label_XP6.Text")
        '
        'Label_XPGoStart
        '
        Me.Label_XPGoStart.AutoSize = True
        Me.Label_XPGoStart.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPGoStart.Location = New System.Drawing.Point(4117, 215)
        Me.Label_XPGoStart.Name = "Label_XPGoStart"
        Me.Label_XPGoStart.Size = New System.Drawing.Size(92, 25)
        Me.Label_XPGoStart.TabIndex = 109
        Me.Label_XPGoStart.Text = "Otra vez"
        '
        'Label_XP7
        '
        Me.Label_XP7.AutoSize = True
        Me.Label_XP7.BackColor = System.Drawing.Color.White
        Me.Label_XP7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP7.Location = New System.Drawing.Point(4119, 9)
        Me.Label_XP7.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XP7.Name = "Label_XP7"
        Me.Label_XP7.Size = New System.Drawing.Size(236, 97)
        Me.Label_XP7.TabIndex = 111
        Me.Label_XP7.Text = "(Amplification du microphone - suite)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquez sur 'Ampli mic'" & _
            " ou 'Amplification' et ensuite sur 'Fermer' pour activer l'amplification du micr" & _
            "ophone."
        '
        'Label_XPNext7
        '
        Me.Label_XPNext7.AutoSize = True
        Me.Label_XPNext7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext7.Location = New System.Drawing.Point(4264, 215)
        Me.Label_XPNext7.Name = "Label_XPNext7"
        Me.Label_XPNext7.Size = New System.Drawing.Size(99, 25)
        Me.Label_XPNext7.TabIndex = 113
        Me.Label_XPNext7.Text = "Siguiente"
        '
        'Panel_XPHelp1
        '
        Me.Panel_XPHelp1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_XPHelp1.Controls.Add(Me.Label_info3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP1)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext7)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext7)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP7)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP7)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPGoStart)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPGoStart)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP6)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext6)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext6)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP6)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext3)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack3)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext2)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext1)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext1)
        Me.Panel_XPHelp1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_XPHelp1.Name = "Panel_XPHelp1"
        Me.Panel_XPHelp1.Size = New System.Drawing.Size(4459, 279)
        Me.Panel_XPHelp1.TabIndex = 1
        Me.Panel_XPHelp1.Visible = False
        '
        'Label_info3
        '
        Me.Label_info3.AutoSize = True
        Me.Label_info3.Location = New System.Drawing.Point(34, 236)
        Me.Label_info3.Name = "Label_info3"
        Me.Label_info3.Size = New System.Drawing.Size(365, 13)
        Me.Label_info3.TabIndex = 119
        Me.Label_info3.Text = "Ces images sont des exemples. Les outils de votre système seront différents."
        '
        'Label_XP1
        '
        Me.Label_XP1.AutoSize = True
        Me.Label_XP1.BackColor = System.Drawing.Color.White
        Me.Label_XP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XP1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP1.Location = New System.Drawing.Point(404, 36)
        Me.Label_XP1.MaximumSize = New System.Drawing.Size(189, 10000)
        Me.Label_XP1.Name = "Label_XP1"
        Me.Label_XP1.Size = New System.Drawing.Size(186, 40)
        Me.Label_XP1.TabIndex = 117
        Me.Label_XP1.Text = "Voici les contrôles du volume de lecture Windows XP ®."
        '
        'Button_XP1
        '
        Me.Button_XP1.BackgroundImage = CType(resources.GetObject("Button_XP1.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP1.FlatAppearance.BorderSize = 0
        Me.Button_XP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP1.Location = New System.Drawing.Point(4, 4)
        Me.Button_XP1.Name = "Button_XP1"
        Me.Button_XP1.Size = New System.Drawing.Size(370, 200)
        Me.Button_XP1.TabIndex = 114
        Me.Button_XP1.UseVisualStyleBackColor = True
        '
        'Button_XPNext7
        '
        Me.Button_XPNext7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext7.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext7.Location = New System.Drawing.Point(4365, 213)
        Me.Button_XPNext7.Name = "Button_XPNext7"
        Me.Button_XPNext7.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext7.TabIndex = 112
        Me.Button_XPNext7.UseVisualStyleBackColor = False
        '
        'Button_XP7
        '
        Me.Button_XP7.BackgroundImage = CType(resources.GetObject("Button_XP7.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP7.FlatAppearance.BorderSize = 0
        Me.Button_XP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP7.Location = New System.Drawing.Point(3813, 14)
        Me.Button_XP7.Name = "Button_XP7"
        Me.Button_XP7.Size = New System.Drawing.Size(258, 250)
        Me.Button_XP7.TabIndex = 110
        Me.Button_XP7.UseVisualStyleBackColor = True
        '
        'Button_XPGoStart
        '
        Me.Button_XPGoStart.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPGoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPGoStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPGoStart.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPGoStart.Location = New System.Drawing.Point(4074, 213)
        Me.Button_XPGoStart.Name = "Button_XPGoStart"
        Me.Button_XPGoStart.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPGoStart.TabIndex = 108
        Me.Button_XPGoStart.UseVisualStyleBackColor = False
        '
        'Button_XPNext6
        '
        Me.Button_XPNext6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext6.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext6.Location = New System.Drawing.Point(3730, 213)
        Me.Button_XPNext6.Name = "Button_XPNext6"
        Me.Button_XPNext6.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext6.TabIndex = 105
        Me.Button_XPNext6.UseVisualStyleBackColor = False
        '
        'Button_XP6
        '
        Me.Button_XP6.BackgroundImage = CType(resources.GetObject("Button_XP6.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP6.FlatAppearance.BorderSize = 0
        Me.Button_XP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP6.Location = New System.Drawing.Point(3181, 9)
        Me.Button_XP6.Name = "Button_XP6"
        Me.Button_XP6.Size = New System.Drawing.Size(370, 184)
        Me.Button_XP6.TabIndex = 104
        Me.Button_XP6.UseVisualStyleBackColor = True
        '
        'Button_XPBack5
        '
        Me.Button_XPBack5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack5.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPBack5.Location = New System.Drawing.Point(3425, 213)
        Me.Button_XPBack5.Name = "Button_XPBack5"
        Me.Button_XPBack5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack5.TabIndex = 102
        Me.Button_XPBack5.UseVisualStyleBackColor = False
        '
        'Button_XPNext5
        '
        Me.Button_XPNext5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext5.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext5.Location = New System.Drawing.Point(3095, 213)
        Me.Button_XPNext5.Name = "Button_XPNext5"
        Me.Button_XPNext5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext5.TabIndex = 99
        Me.Button_XPNext5.UseVisualStyleBackColor = False
        '
        'Button_XP5
        '
        Me.Button_XP5.BackgroundImage = CType(resources.GetObject("Button_XP5.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP5.FlatAppearance.BorderSize = 0
        Me.Button_XP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP5.Location = New System.Drawing.Point(2544, 9)
        Me.Button_XP5.Name = "Button_XP5"
        Me.Button_XP5.Size = New System.Drawing.Size(370, 183)
        Me.Button_XP5.TabIndex = 98
        Me.Button_XP5.UseVisualStyleBackColor = True
        '
        'Button_XPBack4
        '
        Me.Button_XPBack4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack4.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPBack4.Location = New System.Drawing.Point(2820, 213)
        Me.Button_XPBack4.Name = "Button_XPBack4"
        Me.Button_XPBack4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack4.TabIndex = 96
        Me.Button_XPBack4.UseVisualStyleBackColor = False
        '
        'Button_XPNext4
        '
        Me.Button_XPNext4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext4.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext4.Location = New System.Drawing.Point(2460, 213)
        Me.Button_XPNext4.Name = "Button_XPNext4"
        Me.Button_XPNext4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext4.TabIndex = 94
        Me.Button_XPNext4.UseVisualStyleBackColor = False
        '
        'Button_XP4
        '
        Me.Button_XP4.BackgroundImage = CType(resources.GetObject("Button_XP4.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP4.FlatAppearance.BorderSize = 0
        Me.Button_XP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP4.Location = New System.Drawing.Point(1907, 0)
        Me.Button_XP4.Name = "Button_XP4"
        Me.Button_XP4.Size = New System.Drawing.Size(218, 279)
        Me.Button_XP4.TabIndex = 92
        Me.Button_XP4.UseVisualStyleBackColor = True
        '
        'Button_XPBack3
        '
        Me.Button_XPBack3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack3.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPBack3.Location = New System.Drawing.Point(2184, 213)
        Me.Button_XPBack3.Name = "Button_XPBack3"
        Me.Button_XPBack3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack3.TabIndex = 89
        Me.Button_XPBack3.UseVisualStyleBackColor = False
        '
        'Button_XPNext3
        '
        Me.Button_XPNext3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext3.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext3.Location = New System.Drawing.Point(1826, 213)
        Me.Button_XPNext3.Name = "Button_XPNext3"
        Me.Button_XPNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext3.TabIndex = 88
        Me.Button_XPNext3.UseVisualStyleBackColor = False
        '
        'Button_XPBack2
        '
        Me.Button_XPBack2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack2.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPBack2.Location = New System.Drawing.Point(1520, 213)
        Me.Button_XPBack2.Name = "Button_XPBack2"
        Me.Button_XPBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack2.TabIndex = 85
        Me.Button_XPBack2.UseVisualStyleBackColor = False
        '
        'Button_XP3
        '
        Me.Button_XP3.BackgroundImage = CType(resources.GetObject("Button_XP3.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP3.FlatAppearance.BorderSize = 0
        Me.Button_XP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP3.Location = New System.Drawing.Point(1275, 0)
        Me.Button_XP3.Name = "Button_XP3"
        Me.Button_XP3.Size = New System.Drawing.Size(215, 279)
        Me.Button_XP3.TabIndex = 84
        Me.Button_XP3.UseVisualStyleBackColor = True
        '
        'Button_XPNext2
        '
        Me.Button_XPNext2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext2.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext2.Location = New System.Drawing.Point(1190, 213)
        Me.Button_XPNext2.Name = "Button_XPNext2"
        Me.Button_XPNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext2.TabIndex = 64
        Me.Button_XPNext2.UseVisualStyleBackColor = False
        '
        'Button_XPBack1
        '
        Me.Button_XPBack1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack1.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XPBack1.Location = New System.Drawing.Point(885, 213)
        Me.Button_XPBack1.Name = "Button_XPBack1"
        Me.Button_XPBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack1.TabIndex = 62
        Me.Button_XPBack1.UseVisualStyleBackColor = False
        '
        'Button_XP2
        '
        Me.Button_XP2.BackgroundImage = CType(resources.GetObject("Button_XP2.BackgroundImage"), System.Drawing.Image)
        Me.Button_XP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP2.FlatAppearance.BorderSize = 0
        Me.Button_XP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP2.Location = New System.Drawing.Point(639, 4)
        Me.Button_XP2.Name = "Button_XP2"
        Me.Button_XP2.Size = New System.Drawing.Size(370, 200)
        Me.Button_XP2.TabIndex = 14
        Me.Button_XP2.UseVisualStyleBackColor = True
        '
        'Button_XPNext1
        '
        Me.Button_XPNext1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext1.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XPNext1.Location = New System.Drawing.Point(555, 213)
        Me.Button_XPNext1.Name = "Button_XPNext1"
        Me.Button_XPNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext1.TabIndex = 13
        Me.Button_XPNext1.UseVisualStyleBackColor = False
        '
        'Panel_XPHelp2
        '
        Me.Panel_XPHelp2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_XPHelp2.Controls.Add(Me.Label_info)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext7)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR1)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext7)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR7)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR7)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRGoStart)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRGoStart)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR6)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext6)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext6)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR6)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext3)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack3)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext2)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext1)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext1)
        Me.Panel_XPHelp2.Location = New System.Drawing.Point(0, 0)
        Me.Panel_XPHelp2.Name = "Panel_XPHelp2"
        Me.Panel_XPHelp2.Size = New System.Drawing.Size(4459, 279)
        Me.Panel_XPHelp2.TabIndex = 115
        Me.Panel_XPHelp2.Visible = False
        '
        'Label_info
        '
        Me.Label_info.AutoSize = True
        Me.Label_info.Location = New System.Drawing.Point(34, 236)
        Me.Label_info.Name = "Label_info"
        Me.Label_info.Size = New System.Drawing.Size(365, 13)
        Me.Label_info.TabIndex = 118
        Me.Label_info.Text = "Ces images sont des exemples. Les outils de votre système seront différents."
        '
        'Label_XR1
        '
        Me.Label_XR1.AutoSize = True
        Me.Label_XR1.BackColor = System.Drawing.Color.White
        Me.Label_XR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR1.Location = New System.Drawing.Point(364, 36)
        Me.Label_XR1.MaximumSize = New System.Drawing.Size(189, 10000)
        Me.Label_XR1.Name = "Label_XR1"
        Me.Label_XR1.Size = New System.Drawing.Size(186, 59)
        Me.Label_XR1.TabIndex = 116
        Me.Label_XR1.Text = "Voici les contrôles du volume d'enregistrement Windows XP ®."
        '
        'Label_XRNext7
        '
        Me.Label_XRNext7.AutoSize = True
        Me.Label_XRNext7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext7.Location = New System.Drawing.Point(4263, 215)
        Me.Label_XRNext7.Name = "Label_XRNext7"
        Me.Label_XRNext7.Size = New System.Drawing.Size(99, 25)
        Me.Label_XRNext7.TabIndex = 113
        Me.Label_XRNext7.Text = "Siguiente"
        '
        'Button_XR1
        '
        Me.Button_XR1.BackgroundImage = CType(resources.GetObject("Button_XR1.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR1.FlatAppearance.BorderSize = 0
        Me.Button_XR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR1.Location = New System.Drawing.Point(5, 4)
        Me.Button_XR1.Name = "Button_XR1"
        Me.Button_XR1.Size = New System.Drawing.Size(282, 219)
        Me.Button_XR1.TabIndex = 115
        Me.Button_XR1.UseVisualStyleBackColor = True
        '
        'Button_XRNext7
        '
        Me.Button_XRNext7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext7.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext7.Location = New System.Drawing.Point(4365, 213)
        Me.Button_XRNext7.Name = "Button_XRNext7"
        Me.Button_XRNext7.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext7.TabIndex = 112
        Me.Button_XRNext7.UseVisualStyleBackColor = False
        '
        'Label_XR7
        '
        Me.Label_XR7.AutoSize = True
        Me.Label_XR7.BackColor = System.Drawing.Color.White
        Me.Label_XR7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR7.Location = New System.Drawing.Point(4124, 29)
        Me.Label_XR7.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XR7.Name = "Label_XR7"
        Me.Label_XR7.Size = New System.Drawing.Size(236, 97)
        Me.Label_XR7.TabIndex = 111
        Me.Label_XR7.Text = "(Amplification du microphone - suite)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquez sur 'Ampli mic'" & _
            " ou 'Amplification' et ensuite sur 'Fermer' pour activer l'amplification du micr" & _
            "ophone."
        '
        'Button_XR7
        '
        Me.Button_XR7.BackgroundImage = CType(resources.GetObject("Button_XR7.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR7.FlatAppearance.BorderSize = 0
        Me.Button_XR7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR7.Location = New System.Drawing.Point(3813, 14)
        Me.Button_XR7.Name = "Button_XR7"
        Me.Button_XR7.Size = New System.Drawing.Size(258, 250)
        Me.Button_XR7.TabIndex = 110
        Me.Button_XR7.UseVisualStyleBackColor = True
        '
        'Label_XRGoStart
        '
        Me.Label_XRGoStart.AutoSize = True
        Me.Label_XRGoStart.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRGoStart.Location = New System.Drawing.Point(4117, 215)
        Me.Label_XRGoStart.Name = "Label_XRGoStart"
        Me.Label_XRGoStart.Size = New System.Drawing.Size(92, 25)
        Me.Label_XRGoStart.TabIndex = 109
        Me.Label_XRGoStart.Text = "Otra vez"
        '
        'Button_XRGoStart
        '
        Me.Button_XRGoStart.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRGoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRGoStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRGoStart.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRGoStart.Location = New System.Drawing.Point(4074, 213)
        Me.Button_XRGoStart.Name = "Button_XRGoStart"
        Me.Button_XRGoStart.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRGoStart.TabIndex = 108
        Me.Button_XRGoStart.UseVisualStyleBackColor = False
        '
        'Label_XR6
        '
        Me.Label_XR6.AutoSize = True
        Me.Label_XR6.BackColor = System.Drawing.Color.White
        Me.Label_XR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR6.Location = New System.Drawing.Point(3479, 15)
        Me.Label_XR6.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XR6.Name = "Label_XR6"
        Me.Label_XR6.Size = New System.Drawing.Size(249, 135)
        Me.Label_XR6.TabIndex = 107
        Me.Label_XR6.Text = resources.GetString("Label_XR6.Text")
        '
        'Label_XRNext6
        '
        Me.Label_XRNext6.AutoSize = True
        Me.Label_XRNext6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext6.Location = New System.Drawing.Point(3665, 215)
        Me.Label_XRNext6.Name = "Label_XRNext6"
        Me.Label_XRNext6.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext6.TabIndex = 106
        Me.Label_XRNext6.Text = "Suite"
        '
        'Button_XRNext6
        '
        Me.Button_XRNext6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext6.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext6.Location = New System.Drawing.Point(3730, 213)
        Me.Button_XRNext6.Name = "Button_XRNext6"
        Me.Button_XRNext6.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext6.TabIndex = 105
        Me.Button_XRNext6.UseVisualStyleBackColor = False
        '
        'Button_XR6
        '
        Me.Button_XR6.BackgroundImage = CType(resources.GetObject("Button_XR6.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR6.FlatAppearance.BorderSize = 0
        Me.Button_XR6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR6.Location = New System.Drawing.Point(3179, 9)
        Me.Button_XR6.Name = "Button_XR6"
        Me.Button_XR6.Size = New System.Drawing.Size(258, 200)
        Me.Button_XR6.TabIndex = 104
        Me.Button_XR6.UseVisualStyleBackColor = True
        '
        'Label_XRBack5
        '
        Me.Label_XRBack5.AutoSize = True
        Me.Label_XRBack5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack5.Location = New System.Drawing.Point(3475, 215)
        Me.Label_XRBack5.Name = "Label_XRBack5"
        Me.Label_XRBack5.Size = New System.Drawing.Size(77, 25)
        Me.Label_XRBack5.TabIndex = 103
        Me.Label_XRBack5.Text = "Retour"
        '
        'Button_XRBack5
        '
        Me.Button_XRBack5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack5.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRBack5.Location = New System.Drawing.Point(3425, 213)
        Me.Button_XRBack5.Name = "Button_XRBack5"
        Me.Button_XRBack5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack5.TabIndex = 102
        Me.Button_XRBack5.UseVisualStyleBackColor = False
        '
        'Label_XR5
        '
        Me.Label_XR5.AutoSize = True
        Me.Label_XR5.BackColor = System.Drawing.Color.White
        Me.Label_XR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR5.Location = New System.Drawing.Point(2836, 28)
        Me.Label_XR5.MaximumSize = New System.Drawing.Size(300, 10000)
        Me.Label_XR5.Name = "Label_XR5"
        Me.Label_XR5.Size = New System.Drawing.Size(299, 135)
        Me.Label_XR5.TabIndex = 101
        Me.Label_XR5.Text = resources.GetString("Label_XR5.Text")
        '
        'Label_XRNext5
        '
        Me.Label_XRNext5.AutoSize = True
        Me.Label_XRNext5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext5.Location = New System.Drawing.Point(3020, 215)
        Me.Label_XRNext5.Name = "Label_XRNext5"
        Me.Label_XRNext5.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext5.TabIndex = 100
        Me.Label_XRNext5.Text = "Suite"
        '
        'Button_XRNext5
        '
        Me.Button_XRNext5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext5.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext5.Location = New System.Drawing.Point(3095, 213)
        Me.Button_XRNext5.Name = "Button_XRNext5"
        Me.Button_XRNext5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext5.TabIndex = 99
        Me.Button_XRNext5.UseVisualStyleBackColor = False
        '
        'Button_XR5
        '
        Me.Button_XR5.BackgroundImage = CType(resources.GetObject("Button_XR5.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR5.FlatAppearance.BorderSize = 0
        Me.Button_XR5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR5.Location = New System.Drawing.Point(2546, 9)
        Me.Button_XR5.Name = "Button_XR5"
        Me.Button_XR5.Size = New System.Drawing.Size(258, 200)
        Me.Button_XR5.TabIndex = 98
        Me.Button_XR5.UseVisualStyleBackColor = True
        '
        'Label_XRBack4
        '
        Me.Label_XRBack4.AutoSize = True
        Me.Label_XRBack4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack4.Location = New System.Drawing.Point(2730, 215)
        Me.Label_XRBack4.Name = "Label_XRBack4"
        Me.Label_XRBack4.Size = New System.Drawing.Size(77, 25)
        Me.Label_XRBack4.TabIndex = 97
        Me.Label_XRBack4.Text = "Retour"
        '
        'Button_XRBack4
        '
        Me.Button_XRBack4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack4.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRBack4.Location = New System.Drawing.Point(2820, 213)
        Me.Button_XRBack4.Name = "Button_XRBack4"
        Me.Button_XRBack4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack4.TabIndex = 96
        Me.Button_XRBack4.UseVisualStyleBackColor = False
        '
        'Label_XRNext4
        '
        Me.Label_XRNext4.AutoSize = True
        Me.Label_XRNext4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext4.Location = New System.Drawing.Point(2385, 215)
        Me.Label_XRNext4.Name = "Label_XRNext4"
        Me.Label_XRNext4.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext4.TabIndex = 95
        Me.Label_XRNext4.Text = "Suite"
        '
        'Button_XRNext4
        '
        Me.Button_XRNext4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext4.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext4.Location = New System.Drawing.Point(2460, 213)
        Me.Button_XRNext4.Name = "Button_XRNext4"
        Me.Button_XRNext4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext4.TabIndex = 94
        Me.Button_XRNext4.UseVisualStyleBackColor = False
        '
        'Label_XR4
        '
        Me.Label_XR4.AutoSize = True
        Me.Label_XR4.BackColor = System.Drawing.Color.White
        Me.Label_XR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR4.Location = New System.Drawing.Point(2215, 36)
        Me.Label_XR4.MaximumSize = New System.Drawing.Size(250, 10000)
        Me.Label_XR4.Name = "Label_XR4"
        Me.Label_XR4.Size = New System.Drawing.Size(243, 135)
        Me.Label_XR4.TabIndex = 93
        Me.Label_XR4.Text = resources.GetString("Label_XR4.Text")
        '
        'Button_XR4
        '
        Me.Button_XR4.BackgroundImage = CType(resources.GetObject("Button_XR4.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR4.FlatAppearance.BorderSize = 0
        Me.Button_XR4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR4.Location = New System.Drawing.Point(1907, 0)
        Me.Button_XR4.Name = "Button_XR4"
        Me.Button_XR4.Size = New System.Drawing.Size(218, 279)
        Me.Button_XR4.TabIndex = 92
        Me.Button_XR4.UseVisualStyleBackColor = True
        '
        'Label_XRBack3
        '
        Me.Label_XRBack3.AutoSize = True
        Me.Label_XRBack3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack3.Location = New System.Drawing.Point(2236, 215)
        Me.Label_XRBack3.Name = "Label_XRBack3"
        Me.Label_XRBack3.Size = New System.Drawing.Size(77, 25)
        Me.Label_XRBack3.TabIndex = 91
        Me.Label_XRBack3.Text = "Retour"
        '
        'Label_XRNext3
        '
        Me.Label_XRNext3.AutoSize = True
        Me.Label_XRNext3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext3.Location = New System.Drawing.Point(1750, 215)
        Me.Label_XRNext3.Name = "Label_XRNext3"
        Me.Label_XRNext3.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext3.TabIndex = 90
        Me.Label_XRNext3.Text = "Suite"
        '
        'Button_XRBack3
        '
        Me.Button_XRBack3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack3.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRBack3.Location = New System.Drawing.Point(2184, 213)
        Me.Button_XRBack3.Name = "Button_XRBack3"
        Me.Button_XRBack3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack3.TabIndex = 89
        Me.Button_XRBack3.UseVisualStyleBackColor = False
        '
        'Button_XRNext3
        '
        Me.Button_XRNext3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext3.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext3.Location = New System.Drawing.Point(1826, 213)
        Me.Button_XRNext3.Name = "Button_XRNext3"
        Me.Button_XRNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext3.TabIndex = 88
        Me.Button_XRNext3.UseVisualStyleBackColor = False
        '
        'Label_XR3
        '
        Me.Label_XR3.AutoSize = True
        Me.Label_XR3.BackColor = System.Drawing.Color.White
        Me.Label_XR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR3.Location = New System.Drawing.Point(1554, 9)
        Me.Label_XR3.MaximumSize = New System.Drawing.Size(280, 10000)
        Me.Label_XR3.Name = "Label_XR3"
        Me.Label_XR3.Size = New System.Drawing.Size(280, 173)
        Me.Label_XR3.TabIndex = 87
        Me.Label_XR3.Text = resources.GetString("Label_XR3.Text")
        '
        'Label_XRBack2
        '
        Me.Label_XRBack2.AutoSize = True
        Me.Label_XRBack2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack2.Location = New System.Drawing.Point(1584, 213)
        Me.Label_XRBack2.Name = "Label_XRBack2"
        Me.Label_XRBack2.Size = New System.Drawing.Size(77, 25)
        Me.Label_XRBack2.TabIndex = 86
        Me.Label_XRBack2.Text = "Retour"
        '
        'Button_XRBack2
        '
        Me.Button_XRBack2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack2.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRBack2.Location = New System.Drawing.Point(1520, 213)
        Me.Button_XRBack2.Name = "Button_XRBack2"
        Me.Button_XRBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack2.TabIndex = 85
        Me.Button_XRBack2.UseVisualStyleBackColor = False
        '
        'Button_XR3
        '
        Me.Button_XR3.BackgroundImage = CType(resources.GetObject("Button_XR3.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR3.FlatAppearance.BorderSize = 0
        Me.Button_XR3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR3.Location = New System.Drawing.Point(1275, 0)
        Me.Button_XR3.Name = "Button_XR3"
        Me.Button_XR3.Size = New System.Drawing.Size(218, 279)
        Me.Button_XR3.TabIndex = 84
        Me.Button_XR3.UseVisualStyleBackColor = True
        '
        'Label_XRBack1
        '
        Me.Label_XRBack1.AutoSize = True
        Me.Label_XRBack1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack1.Location = New System.Drawing.Point(793, 215)
        Me.Label_XRBack1.Name = "Label_XRBack1"
        Me.Label_XRBack1.Size = New System.Drawing.Size(77, 25)
        Me.Label_XRBack1.TabIndex = 83
        Me.Label_XRBack1.Text = "Retour"
        '
        'Label_XRNext2
        '
        Me.Label_XRNext2.AutoSize = True
        Me.Label_XRNext2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext2.Location = New System.Drawing.Point(1115, 215)
        Me.Label_XRNext2.Name = "Label_XRNext2"
        Me.Label_XRNext2.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext2.TabIndex = 65
        Me.Label_XRNext2.Text = "Suite"
        '
        'Button_XRNext2
        '
        Me.Button_XRNext2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext2.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext2.Location = New System.Drawing.Point(1190, 213)
        Me.Button_XRNext2.Name = "Button_XRNext2"
        Me.Button_XRNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext2.TabIndex = 64
        Me.Button_XRNext2.UseVisualStyleBackColor = False
        '
        'Label_XR2
        '
        Me.Label_XR2.AutoSize = True
        Me.Label_XR2.BackColor = System.Drawing.Color.White
        Me.Label_XR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_XR2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR2.Location = New System.Drawing.Point(969, 36)
        Me.Label_XR2.MaximumSize = New System.Drawing.Size(189, 10000)
        Me.Label_XR2.Name = "Label_XR2"
        Me.Label_XR2.Size = New System.Drawing.Size(166, 97)
        Me.Label_XR2.TabIndex = 63
        Me.Label_XR2.Text = "Si vous ne voyez pas le contrôle de volume 'Microphone', cliquez sur 'Propriétés'" & _
            " dans le menu 'Options'."
        '
        'Button_XRBack1
        '
        Me.Button_XRBack1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack1.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_XRBack1.Location = New System.Drawing.Point(885, 213)
        Me.Button_XRBack1.Name = "Button_XRBack1"
        Me.Button_XRBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack1.TabIndex = 62
        Me.Button_XRBack1.UseVisualStyleBackColor = False
        '
        'Label_XRNext1
        '
        Me.Label_XRNext1.AutoSize = True
        Me.Label_XRNext1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext1.Location = New System.Drawing.Point(480, 215)
        Me.Label_XRNext1.Name = "Label_XRNext1"
        Me.Label_XRNext1.Size = New System.Drawing.Size(59, 25)
        Me.Label_XRNext1.TabIndex = 16
        Me.Label_XRNext1.Text = "Suite"
        '
        'Button_XR2
        '
        Me.Button_XR2.BackgroundImage = CType(resources.GetObject("Button_XR2.BackgroundImage"), System.Drawing.Image)
        Me.Button_XR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR2.FlatAppearance.BorderSize = 0
        Me.Button_XR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR2.Location = New System.Drawing.Point(636, 4)
        Me.Button_XR2.Name = "Button_XR2"
        Me.Button_XR2.Size = New System.Drawing.Size(258, 200)
        Me.Button_XR2.TabIndex = 14
        Me.Button_XR2.UseVisualStyleBackColor = True
        '
        'Button_XRNext1
        '
        Me.Button_XRNext1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext1.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_XRNext1.Location = New System.Drawing.Point(555, 213)
        Me.Button_XRNext1.Name = "Button_XRNext1"
        Me.Button_XRNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext1.TabIndex = 13
        Me.Button_XRNext1.UseVisualStyleBackColor = False
        '
        'Panel_Unblock
        '
        Me.Panel_Unblock.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Unblock.Controls.Add(Me.Button_RunApp)
        Me.Panel_Unblock.Controls.Add(Me.Label_Exceptions)
        Me.Panel_Unblock.Controls.Add(Me.Button_Exceptions)
        Me.Panel_Unblock.Controls.Add(Me.Label_Unblock)
        Me.Panel_Unblock.Controls.Add(Me.Button_FirewallBlocking)
        Me.Panel_Unblock.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Unblock.Name = "Panel_Unblock"
        Me.Panel_Unblock.Size = New System.Drawing.Size(1024, 298)
        Me.Panel_Unblock.TabIndex = 116
        Me.Panel_Unblock.Visible = False
        '
        'Button_RunApp
        '
        Me.Button_RunApp.AutoSize = True
        Me.Button_RunApp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_RunApp.BackColor = System.Drawing.Color.IndianRed
        Me.Button_RunApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_RunApp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_RunApp.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_RunApp.Location = New System.Drawing.Point(364, 264)
        Me.Button_RunApp.Name = "Button_RunApp"
        Me.Button_RunApp.Size = New System.Drawing.Size(245, 26)
        Me.Button_RunApp.TabIndex = 3
        Me.Button_RunApp.Text = "Executar syswimap.exe, winvnc.exe"
        Me.Button_RunApp.UseVisualStyleBackColor = False
        '
        'Label_Exceptions
        '
        Me.Label_Exceptions.AutoSize = True
        Me.Label_Exceptions.BackColor = System.Drawing.Color.White
        Me.Label_Exceptions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Exceptions.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Exceptions.Location = New System.Drawing.Point(577, 208)
        Me.Label_Exceptions.MaximumSize = New System.Drawing.Size(434, 0)
        Me.Label_Exceptions.Name = "Label_Exceptions"
        Me.Label_Exceptions.Size = New System.Drawing.Size(326, 21)
        Me.Label_Exceptions.TabIndex = 5
        Me.Label_Exceptions.Text = "Control Panel => Security => Firewall => Authorize"
        '
        'Button_Exceptions
        '
        Me.Button_Exceptions.BackgroundImage = Global.SSMS_Setup.My.Resources.Resources.Exceptions
        Me.Button_Exceptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Exceptions.Enabled = False
        Me.Button_Exceptions.FlatAppearance.BorderSize = 0
        Me.Button_Exceptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Exceptions.Location = New System.Drawing.Point(577, 9)
        Me.Button_Exceptions.Name = "Button_Exceptions"
        Me.Button_Exceptions.Size = New System.Drawing.Size(434, 193)
        Me.Button_Exceptions.TabIndex = 4
        Me.Button_Exceptions.UseVisualStyleBackColor = True
        '
        'Label_Unblock
        '
        Me.Label_Unblock.AutoSize = True
        Me.Label_Unblock.BackColor = System.Drawing.Color.White
        Me.Label_Unblock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Unblock.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unblock.Location = New System.Drawing.Point(369, 7)
        Me.Label_Unblock.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label_Unblock.Name = "Label_Unblock"
        Me.Label_Unblock.Size = New System.Drawing.Size(197, 211)
        Me.Label_Unblock.TabIndex = 2
        Me.Label_Unblock.Text = resources.GetString("Label_Unblock.Text")
        '
        'Button_FirewallBlocking
        '
        Me.Button_FirewallBlocking.BackgroundImage = Global.SSMS_Setup.My.Resources.Resources.Blocked7
        Me.Button_FirewallBlocking.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_FirewallBlocking.Enabled = False
        Me.Button_FirewallBlocking.FlatAppearance.BorderSize = 0
        Me.Button_FirewallBlocking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FirewallBlocking.Location = New System.Drawing.Point(9, 11)
        Me.Button_FirewallBlocking.Name = "Button_FirewallBlocking"
        Me.Button_FirewallBlocking.Size = New System.Drawing.Size(352, 254)
        Me.Button_FirewallBlocking.TabIndex = 1
        Me.Button_FirewallBlocking.UseVisualStyleBackColor = True
        '
        'Panel_DefHelp
        '
        Me.Panel_DefHelp.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext1)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext1)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def2)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic2)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def1)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic1)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefClose)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack8)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack8)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack7)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack7)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext8)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefClose)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext8)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic7)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefInfo)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack6)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack6)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack5)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack5)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack4)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack4)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack3)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack3)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack2)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack2)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefBack1)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefBack1)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext7)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext7)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def9)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic9)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext6)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext6)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def8)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic8)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext5)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext5)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def7)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext4)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext4)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def6)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic6)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext3)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext3)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def5)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic5)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefNext2)
        Me.Panel_DefHelp.Controls.Add(Me.Label_DefNext2)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def4)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic4)
        Me.Panel_DefHelp.Controls.Add(Me.Label_Def3)
        Me.Panel_DefHelp.Controls.Add(Me.Button_DefPic3)
        Me.Panel_DefHelp.Location = New System.Drawing.Point(0, 0)
        Me.Panel_DefHelp.Name = "Panel_DefHelp"
        Me.Panel_DefHelp.Size = New System.Drawing.Size(6000, 277)
        Me.Panel_DefHelp.TabIndex = 117
        Me.Panel_DefHelp.Visible = False
        '
        'Label_DefNext1
        '
        Me.Label_DefNext1.AutoSize = True
        Me.Label_DefNext1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext1.Location = New System.Drawing.Point(445, 235)
        Me.Label_DefNext1.Name = "Label_DefNext1"
        Me.Label_DefNext1.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext1.TabIndex = 13
        Me.Label_DefNext1.Text = "Siguiente"
        '
        'Button_DefNext1
        '
        Me.Button_DefNext1.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext1.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext1.Location = New System.Drawing.Point(555, 235)
        Me.Button_DefNext1.Name = "Button_DefNext1"
        Me.Button_DefNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext1.TabIndex = 12
        Me.Button_DefNext1.UseVisualStyleBackColor = False
        '
        'Label_Def2
        '
        Me.Label_Def2.AutoSize = True
        Me.Label_Def2.BackColor = System.Drawing.Color.White
        Me.Label_Def2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def2.Location = New System.Drawing.Point(1089, 11)
        Me.Label_Def2.MaximumSize = New System.Drawing.Size(160, 10000)
        Me.Label_Def2.Name = "Label_Def2"
        Me.Label_Def2.Size = New System.Drawing.Size(160, 154)
        Me.Label_Def2.TabIndex = 132
        Me.Label_Def2.Text = "Add the address of Ultra VNC server, generally this will be C:\Program Files\Stude" & _
            "nt-Screen-Monitor_Student\ winvnc.exe, to the list of exclusions."
        '
        'Button_DefPic2
        '
        Me.Button_DefPic2.BackgroundImage = CType(resources.GetObject("Button_DefPic2.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic2.Enabled = False
        Me.Button_DefPic2.FlatAppearance.BorderSize = 0
        Me.Button_DefPic2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic2.Location = New System.Drawing.Point(728, 9)
        Me.Button_DefPic2.Name = "Button_DefPic2"
        Me.Button_DefPic2.Size = New System.Drawing.Size(340, 247)
        Me.Button_DefPic2.TabIndex = 131
        Me.Button_DefPic2.UseVisualStyleBackColor = True
        '
        'Label_Def1
        '
        Me.Label_Def1.AutoSize = True
        Me.Label_Def1.BackColor = System.Drawing.Color.White
        Me.Label_Def1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def1.Location = New System.Drawing.Point(355, 9)
        Me.Label_Def1.MaximumSize = New System.Drawing.Size(270, 10000)
        Me.Label_Def1.Name = "Label_Def1"
        Me.Label_Def1.Size = New System.Drawing.Size(259, 154)
        Me.Label_Def1.TabIndex = 130
        Me.Label_Def1.Text = resources.GetString("Label_Def1.Text")
        '
        'Button_DefPic1
        '
        Me.Button_DefPic1.BackgroundImage = CType(resources.GetObject("Button_DefPic1.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic1.Enabled = False
        Me.Button_DefPic1.FlatAppearance.BorderSize = 0
        Me.Button_DefPic1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic1.Location = New System.Drawing.Point(5, 12)
        Me.Button_DefPic1.Name = "Button_DefPic1"
        Me.Button_DefPic1.Size = New System.Drawing.Size(340, 247)
        Me.Button_DefPic1.TabIndex = 129
        Me.Button_DefPic1.UseVisualStyleBackColor = True
        '
        'Label_DefClose
        '
        Me.Label_DefClose.AutoSize = True
        Me.Label_DefClose.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefClose.Location = New System.Drawing.Point(5530, 235)
        Me.Label_DefClose.Name = "Label_DefClose"
        Me.Label_DefClose.Size = New System.Drawing.Size(61, 25)
        Me.Label_DefClose.TabIndex = 128
        Me.Label_DefClose.Text = "Close"
        '
        'Label_DefBack8
        '
        Me.Label_DefBack8.AutoSize = True
        Me.Label_DefBack8.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack8.Location = New System.Drawing.Point(5138, 235)
        Me.Label_DefBack8.Name = "Label_DefBack8"
        Me.Label_DefBack8.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack8.TabIndex = 127
        Me.Label_DefBack8.Text = "Back"
        '
        'Button_DefBack8
        '
        Me.Button_DefBack8.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack8.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack8.Location = New System.Drawing.Point(5088, 235)
        Me.Button_DefBack8.Name = "Button_DefBack8"
        Me.Button_DefBack8.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack8.TabIndex = 126
        Me.Button_DefBack8.UseVisualStyleBackColor = False
        '
        'Label_DefBack7
        '
        Me.Label_DefBack7.AutoSize = True
        Me.Label_DefBack7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack7.Location = New System.Drawing.Point(4503, 235)
        Me.Label_DefBack7.Name = "Label_DefBack7"
        Me.Label_DefBack7.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack7.TabIndex = 125
        Me.Label_DefBack7.Text = "Back"
        '
        'Button_DefBack7
        '
        Me.Button_DefBack7.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack7.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack7.Location = New System.Drawing.Point(4453, 235)
        Me.Button_DefBack7.Name = "Button_DefBack7"
        Me.Button_DefBack7.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack7.TabIndex = 124
        Me.Button_DefBack7.UseVisualStyleBackColor = False
        '
        'Label_DefNext8
        '
        Me.Label_DefNext8.AutoSize = True
        Me.Label_DefNext8.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext8.Location = New System.Drawing.Point(4894, 235)
        Me.Label_DefNext8.Name = "Label_DefNext8"
        Me.Label_DefNext8.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext8.TabIndex = 123
        Me.Label_DefNext8.Text = "Siguiente"
        '
        'Button_DefClose
        '
        Me.Button_DefClose.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefClose.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefClose.Location = New System.Drawing.Point(5635, 235)
        Me.Button_DefClose.Name = "Button_DefClose"
        Me.Button_DefClose.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefClose.TabIndex = 122
        Me.Button_DefClose.UseVisualStyleBackColor = False
        '
        'Button_DefNext8
        '
        Me.Button_DefNext8.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext8.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext8.Location = New System.Drawing.Point(5000, 235)
        Me.Button_DefNext8.Name = "Button_DefNext8"
        Me.Button_DefNext8.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext8.TabIndex = 121
        Me.Button_DefNext8.UseVisualStyleBackColor = False
        '
        'Button_DefPic7
        '
        Me.Button_DefPic7.BackgroundImage = CType(resources.GetObject("Button_DefPic7.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic7.Enabled = False
        Me.Button_DefPic7.FlatAppearance.BorderSize = 0
        Me.Button_DefPic7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic7.Location = New System.Drawing.Point(3890, 7)
        Me.Button_DefPic7.Name = "Button_DefPic7"
        Me.Button_DefPic7.Size = New System.Drawing.Size(343, 200)
        Me.Button_DefPic7.TabIndex = 120
        Me.Button_DefPic7.UseVisualStyleBackColor = True
        '
        'Label_DefInfo
        '
        Me.Label_DefInfo.AutoSize = True
        Me.Label_DefInfo.Location = New System.Drawing.Point(5, 261)
        Me.Label_DefInfo.Name = "Label_DefInfo"
        Me.Label_DefInfo.Size = New System.Drawing.Size(383, 13)
        Me.Label_DefInfo.TabIndex = 119
        Me.Label_DefInfo.Text = "These pictures are examples. The dialog boxes on your system may be different."
        '
        'Label_DefBack6
        '
        Me.Label_DefBack6.AutoSize = True
        Me.Label_DefBack6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack6.Location = New System.Drawing.Point(3868, 235)
        Me.Label_DefBack6.Name = "Label_DefBack6"
        Me.Label_DefBack6.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack6.TabIndex = 72
        Me.Label_DefBack6.Text = "Back"
        '
        'Button_DefBack6
        '
        Me.Button_DefBack6.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack6.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack6.Location = New System.Drawing.Point(3818, 235)
        Me.Button_DefBack6.Name = "Button_DefBack6"
        Me.Button_DefBack6.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack6.TabIndex = 71
        Me.Button_DefBack6.UseVisualStyleBackColor = False
        '
        'Label_DefBack5
        '
        Me.Label_DefBack5.AutoSize = True
        Me.Label_DefBack5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack5.Location = New System.Drawing.Point(3252, 235)
        Me.Label_DefBack5.Name = "Label_DefBack5"
        Me.Label_DefBack5.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack5.TabIndex = 70
        Me.Label_DefBack5.Text = "Back"
        '
        'Button_DefBack5
        '
        Me.Button_DefBack5.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack5.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack5.Location = New System.Drawing.Point(3202, 235)
        Me.Button_DefBack5.Name = "Button_DefBack5"
        Me.Button_DefBack5.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack5.TabIndex = 69
        Me.Button_DefBack5.UseVisualStyleBackColor = False
        '
        'Label_DefBack4
        '
        Me.Label_DefBack4.AutoSize = True
        Me.Label_DefBack4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack4.Location = New System.Drawing.Point(2620, 235)
        Me.Label_DefBack4.Name = "Label_DefBack4"
        Me.Label_DefBack4.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack4.TabIndex = 68
        Me.Label_DefBack4.Text = "Back"
        '
        'Button_DefBack4
        '
        Me.Button_DefBack4.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack4.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack4.Location = New System.Drawing.Point(2567, 235)
        Me.Button_DefBack4.Name = "Button_DefBack4"
        Me.Button_DefBack4.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack4.TabIndex = 67
        Me.Button_DefBack4.UseVisualStyleBackColor = False
        '
        'Label_DefBack3
        '
        Me.Label_DefBack3.AutoSize = True
        Me.Label_DefBack3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack3.Location = New System.Drawing.Point(1998, 235)
        Me.Label_DefBack3.Name = "Label_DefBack3"
        Me.Label_DefBack3.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack3.TabIndex = 66
        Me.Label_DefBack3.Text = "Back"
        '
        'Button_DefBack3
        '
        Me.Button_DefBack3.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack3.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack3.Location = New System.Drawing.Point(1946, 235)
        Me.Button_DefBack3.Name = "Button_DefBack3"
        Me.Button_DefBack3.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack3.TabIndex = 65
        Me.Button_DefBack3.UseVisualStyleBackColor = False
        '
        'Label_DefBack2
        '
        Me.Label_DefBack2.AutoSize = True
        Me.Label_DefBack2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack2.Location = New System.Drawing.Point(1364, 235)
        Me.Label_DefBack2.Name = "Label_DefBack2"
        Me.Label_DefBack2.Size = New System.Drawing.Size(59, 25)
        Me.Label_DefBack2.TabIndex = 64
        Me.Label_DefBack2.Text = "Back"
        '
        'Button_DefBack2
        '
        Me.Button_DefBack2.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack2.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack2.Location = New System.Drawing.Point(1314, 235)
        Me.Button_DefBack2.Name = "Button_DefBack2"
        Me.Button_DefBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack2.TabIndex = 63
        Me.Button_DefBack2.UseVisualStyleBackColor = False
        '
        'Label_DefBack1
        '
        Me.Label_DefBack1.AutoSize = True
        Me.Label_DefBack1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefBack1.Location = New System.Drawing.Point(642, 200)
        Me.Label_DefBack1.Name = "Label_DefBack1"
        Me.Label_DefBack1.Size = New System.Drawing.Size(88, 25)
        Me.Label_DefBack1.TabIndex = 62
        Me.Label_DefBack1.Text = "Indietro"
        '
        'Button_DefBack1
        '
        Me.Button_DefBack1.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefBack1.Image = Global.SSMS_Setup.My.Resources.Resources.Left
        Me.Button_DefBack1.Location = New System.Drawing.Point(646, 235)
        Me.Button_DefBack1.Name = "Button_DefBack1"
        Me.Button_DefBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefBack1.TabIndex = 61
        Me.Button_DefBack1.UseVisualStyleBackColor = False
        '
        'Button_DefNext7
        '
        Me.Button_DefNext7.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext7.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext7.Location = New System.Drawing.Point(4365, 235)
        Me.Button_DefNext7.Name = "Button_DefNext7"
        Me.Button_DefNext7.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext7.TabIndex = 41
        Me.Button_DefNext7.UseVisualStyleBackColor = False
        '
        'Label_DefNext7
        '
        Me.Label_DefNext7.AutoSize = True
        Me.Label_DefNext7.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext7.Location = New System.Drawing.Point(4256, 235)
        Me.Label_DefNext7.Name = "Label_DefNext7"
        Me.Label_DefNext7.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext7.TabIndex = 40
        Me.Label_DefNext7.Text = "Siguiente"
        '
        'Label_Def9
        '
        Me.Label_Def9.AutoSize = True
        Me.Label_Def9.BackColor = System.Drawing.Color.White
        Me.Label_Def9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def9.Location = New System.Drawing.Point(5587, 54)
        Me.Label_Def9.MaximumSize = New System.Drawing.Size(110, 10000)
        Me.Label_Def9.Name = "Label_Def9"
        Me.Label_Def9.Size = New System.Drawing.Size(108, 135)
        Me.Label_Def9.TabIndex = 39
        Me.Label_Def9.Text = "Extract from Microsoft ® 'Threat Encyclopedia'. (In case you are needing reassura" & _
            "nce!)"
        '
        'Button_DefPic9
        '
        Me.Button_DefPic9.BackgroundImage = CType(resources.GetObject("Button_DefPic9.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic9.Enabled = False
        Me.Button_DefPic9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_DefPic9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic9.Location = New System.Drawing.Point(5093, 10)
        Me.Button_DefPic9.Name = "Button_DefPic9"
        Me.Button_DefPic9.Size = New System.Drawing.Size(483, 193)
        Me.Button_DefPic9.TabIndex = 38
        Me.Button_DefPic9.UseVisualStyleBackColor = True
        '
        'Button_DefNext6
        '
        Me.Button_DefNext6.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext6.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext6.Location = New System.Drawing.Point(3730, 235)
        Me.Button_DefNext6.Name = "Button_DefNext6"
        Me.Button_DefNext6.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext6.TabIndex = 37
        Me.Button_DefNext6.UseVisualStyleBackColor = False
        '
        'Label_DefNext6
        '
        Me.Label_DefNext6.AutoSize = True
        Me.Label_DefNext6.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext6.Location = New System.Drawing.Point(3623, 235)
        Me.Label_DefNext6.Name = "Label_DefNext6"
        Me.Label_DefNext6.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext6.TabIndex = 36
        Me.Label_DefNext6.Text = "Siguiente"
        '
        'Label_Def8
        '
        Me.Label_Def8.AutoSize = True
        Me.Label_Def8.BackColor = System.Drawing.Color.White
        Me.Label_Def8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def8.Location = New System.Drawing.Point(4848, 41)
        Me.Label_Def8.MaximumSize = New System.Drawing.Size(174, 10000)
        Me.Label_Def8.Name = "Label_Def8"
        Me.Label_Def8.Size = New System.Drawing.Size(156, 59)
        Me.Label_Def8.TabIndex = 34
        Me.Label_Def8.Text = "When this message appears, the dialog box should be closed."
        '
        'Button_DefPic8
        '
        Me.Button_DefPic8.BackgroundImage = CType(resources.GetObject("Button_DefPic8.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic8.Enabled = False
        Me.Button_DefPic8.FlatAppearance.BorderSize = 0
        Me.Button_DefPic8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic8.Location = New System.Drawing.Point(4489, 3)
        Me.Button_DefPic8.Name = "Button_DefPic8"
        Me.Button_DefPic8.Size = New System.Drawing.Size(339, 200)
        Me.Button_DefPic8.TabIndex = 33
        Me.Button_DefPic8.UseVisualStyleBackColor = True
        '
        'Button_DefNext5
        '
        Me.Button_DefNext5.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext5.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext5.Location = New System.Drawing.Point(3095, 235)
        Me.Button_DefNext5.Name = "Button_DefNext5"
        Me.Button_DefNext5.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext5.TabIndex = 32
        Me.Button_DefNext5.UseVisualStyleBackColor = False
        '
        'Label_DefNext5
        '
        Me.Label_DefNext5.AutoSize = True
        Me.Label_DefNext5.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext5.Location = New System.Drawing.Point(2983, 235)
        Me.Label_DefNext5.Name = "Label_DefNext5"
        Me.Label_DefNext5.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext5.TabIndex = 31
        Me.Label_DefNext5.Text = "Siguiente"
        '
        'Label_Def7
        '
        Me.Label_Def7.AutoSize = True
        Me.Label_Def7.BackColor = System.Drawing.Color.White
        Me.Label_Def7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def7.Location = New System.Drawing.Point(4251, 54)
        Me.Label_Def7.MaximumSize = New System.Drawing.Size(150, 10000)
        Me.Label_Def7.Name = "Label_Def7"
        Me.Label_Def7.Size = New System.Drawing.Size(96, 40)
        Me.Label_Def7.TabIndex = 29
        Me.Label_Def7.Text = "Then click on 'Authorize'."
        '
        'Button_DefNext4
        '
        Me.Button_DefNext4.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext4.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext4.Location = New System.Drawing.Point(2460, 235)
        Me.Button_DefNext4.Name = "Button_DefNext4"
        Me.Button_DefNext4.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext4.TabIndex = 26
        Me.Button_DefNext4.UseVisualStyleBackColor = False
        '
        'Label_DefNext4
        '
        Me.Label_DefNext4.AutoSize = True
        Me.Label_DefNext4.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext4.Location = New System.Drawing.Point(2349, 235)
        Me.Label_DefNext4.Name = "Label_DefNext4"
        Me.Label_DefNext4.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext4.TabIndex = 25
        Me.Label_DefNext4.Text = "Siguiente"
        '
        'Label_Def6
        '
        Me.Label_Def6.AutoSize = True
        Me.Label_Def6.BackColor = System.Drawing.Color.White
        Me.Label_Def6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def6.Location = New System.Drawing.Point(3617, 22)
        Me.Label_Def6.MaximumSize = New System.Drawing.Size(150, 10000)
        Me.Label_Def6.Name = "Label_Def6"
        Me.Label_Def6.Size = New System.Drawing.Size(149, 173)
        Me.Label_Def6.TabIndex = 24
        Me.Label_Def6.Text = "Users or (more probably) the administrator must click on 'Select an action'. The " & _
            "process is the same for both Microsoft Security Essentials ® and Windows Defende" & _
            "r ®."
        '
        'Button_DefPic6
        '
        Me.Button_DefPic6.BackgroundImage = CType(resources.GetObject("Button_DefPic6.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic6.Enabled = False
        Me.Button_DefPic6.FlatAppearance.BorderSize = 0
        Me.Button_DefPic6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic6.Location = New System.Drawing.Point(3235, 11)
        Me.Button_DefPic6.Name = "Button_DefPic6"
        Me.Button_DefPic6.Size = New System.Drawing.Size(372, 199)
        Me.Button_DefPic6.TabIndex = 22
        Me.Button_DefPic6.UseVisualStyleBackColor = True
        '
        'Button_DefNext3
        '
        Me.Button_DefNext3.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext3.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext3.Location = New System.Drawing.Point(1826, 235)
        Me.Button_DefNext3.Name = "Button_DefNext3"
        Me.Button_DefNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext3.TabIndex = 21
        Me.Button_DefNext3.UseVisualStyleBackColor = False
        '
        'Label_DefNext3
        '
        Me.Label_DefNext3.AutoSize = True
        Me.Label_DefNext3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext3.Location = New System.Drawing.Point(1716, 235)
        Me.Label_DefNext3.Name = "Label_DefNext3"
        Me.Label_DefNext3.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext3.TabIndex = 20
        Me.Label_DefNext3.Text = "Siguiente"
        '
        'Label_Def5
        '
        Me.Label_Def5.AutoSize = True
        Me.Label_Def5.BackColor = System.Drawing.Color.White
        Me.Label_Def5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def5.Location = New System.Drawing.Point(2900, 54)
        Me.Label_Def5.MaximumSize = New System.Drawing.Size(150, 10000)
        Me.Label_Def5.Name = "Label_Def5"
        Me.Label_Def5.Size = New System.Drawing.Size(142, 21)
        Me.Label_Def5.TabIndex = 19
        Me.Label_Def5.Text = "Or messages like this."
        '
        'Button_DefPic5
        '
        Me.Button_DefPic5.BackgroundImage = CType(resources.GetObject("Button_DefPic5.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic5.Enabled = False
        Me.Button_DefPic5.FlatAppearance.BorderSize = 0
        Me.Button_DefPic5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic5.Location = New System.Drawing.Point(2650, 33)
        Me.Button_DefPic5.Name = "Button_DefPic5"
        Me.Button_DefPic5.Size = New System.Drawing.Size(230, 153)
        Me.Button_DefPic5.TabIndex = 17
        Me.Button_DefPic5.UseVisualStyleBackColor = True
        '
        'Button_DefNext2
        '
        Me.Button_DefNext2.BackColor = System.Drawing.Color.RosyBrown
        Me.Button_DefNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DefNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DefNext2.Image = Global.SSMS_Setup.My.Resources.Resources.Right
        Me.Button_DefNext2.Location = New System.Drawing.Point(1190, 235)
        Me.Button_DefNext2.Name = "Button_DefNext2"
        Me.Button_DefNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_DefNext2.TabIndex = 16
        Me.Button_DefNext2.UseVisualStyleBackColor = False
        '
        'Label_DefNext2
        '
        Me.Label_DefNext2.AutoSize = True
        Me.Label_DefNext2.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DefNext2.Location = New System.Drawing.Point(1083, 240)
        Me.Label_DefNext2.Name = "Label_DefNext2"
        Me.Label_DefNext2.Size = New System.Drawing.Size(99, 25)
        Me.Label_DefNext2.TabIndex = 15
        Me.Label_DefNext2.Text = "Siguiente"
        '
        'Label_Def4
        '
        Me.Label_Def4.AutoSize = True
        Me.Label_Def4.BackColor = System.Drawing.Color.White
        Me.Label_Def4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def4.Location = New System.Drawing.Point(2338, 54)
        Me.Label_Def4.MaximumSize = New System.Drawing.Size(150, 10000)
        Me.Label_Def4.Name = "Label_Def4"
        Me.Label_Def4.Size = New System.Drawing.Size(148, 78)
        Me.Label_Def4.TabIndex = 3
        Me.Label_Def4.Text = "Messages like this  may appear beside the taskbar, sent by Windows Defender ®."
        '
        'Button_DefPic4
        '
        Me.Button_DefPic4.BackgroundImage = CType(resources.GetObject("Button_DefPic4.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic4.Enabled = False
        Me.Button_DefPic4.FlatAppearance.BorderSize = 0
        Me.Button_DefPic4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic4.Location = New System.Drawing.Point(1940, 86)
        Me.Button_DefPic4.Name = "Button_DefPic4"
        Me.Button_DefPic4.Size = New System.Drawing.Size(372, 80)
        Me.Button_DefPic4.TabIndex = 2
        Me.Button_DefPic4.UseVisualStyleBackColor = True
        '
        'Label_Def3
        '
        Me.Label_Def3.AutoSize = True
        Me.Label_Def3.BackColor = System.Drawing.Color.White
        Me.Label_Def3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Def3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Def3.Location = New System.Drawing.Point(1711, 11)
        Me.Label_Def3.MaximumSize = New System.Drawing.Size(150, 10000)
        Me.Label_Def3.Name = "Label_Def3"
        Me.Label_Def3.Size = New System.Drawing.Size(143, 173)
        Me.Label_Def3.TabIndex = 1
        Me.Label_Def3.Text = "If winvnc.exe is not added to the list of exclusions or is inadvertently deleted," & _
            " users will receive warning messages. They must NOT immediately click on 'Clean " & _
            "computer'!"
        '
        'Button_DefPic3
        '
        Me.Button_DefPic3.BackgroundImage = CType(resources.GetObject("Button_DefPic3.BackgroundImage"), System.Drawing.Image)
        Me.Button_DefPic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DefPic3.Enabled = False
        Me.Button_DefPic3.FlatAppearance.BorderSize = 0
        Me.Button_DefPic3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DefPic3.Location = New System.Drawing.Point(1308, 33)
        Me.Button_DefPic3.Name = "Button_DefPic3"
        Me.Button_DefPic3.Size = New System.Drawing.Size(371, 167)
        Me.Button_DefPic3.TabIndex = 0
        Me.Button_DefPic3.UseVisualStyleBackColor = True
        '
        'Panel_HideServer
        '
        Me.Panel_HideServer.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_HideServer.Controls.Add(Me.Label_Pic2)
        Me.Panel_HideServer.Controls.Add(Me.Label_Pic1)
        Me.Panel_HideServer.Controls.Add(Me.Button_HideServerPic2)
        Me.Panel_HideServer.Controls.Add(Me.Button_HideServerClose)
        Me.Panel_HideServer.Controls.Add(Me.Label_HideServer)
        Me.Panel_HideServer.Controls.Add(Me.Button_HideServerPic1)
        Me.Panel_HideServer.Location = New System.Drawing.Point(0, 0)
        Me.Panel_HideServer.Name = "Panel_HideServer"
        Me.Panel_HideServer.Size = New System.Drawing.Size(635, 295)
        Me.Panel_HideServer.TabIndex = 125
        Me.Panel_HideServer.Visible = False
        '
        'Label_Pic2
        '
        Me.Label_Pic2.AutoSize = True
        Me.Label_Pic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pic2.Location = New System.Drawing.Point(5, 147)
        Me.Label_Pic2.Name = "Label_Pic2"
        Me.Label_Pic2.Size = New System.Drawing.Size(26, 24)
        Me.Label_Pic2.TabIndex = 7
        Me.Label_Pic2.Text = "2)"
        '
        'Label_Pic1
        '
        Me.Label_Pic1.AutoSize = True
        Me.Label_Pic1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pic1.Location = New System.Drawing.Point(5, 12)
        Me.Label_Pic1.Name = "Label_Pic1"
        Me.Label_Pic1.Size = New System.Drawing.Size(26, 24)
        Me.Label_Pic1.TabIndex = 6
        Me.Label_Pic1.Text = "1)"
        '
        'Button_HideServerPic2
        '
        Me.Button_HideServerPic2.BackgroundImage = CType(resources.GetObject("Button_HideServerPic2.BackgroundImage"), System.Drawing.Image)
        Me.Button_HideServerPic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HideServerPic2.Enabled = False
        Me.Button_HideServerPic2.FlatAppearance.BorderSize = 0
        Me.Button_HideServerPic2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HideServerPic2.Location = New System.Drawing.Point(39, 147)
        Me.Button_HideServerPic2.Name = "Button_HideServerPic2"
        Me.Button_HideServerPic2.Size = New System.Drawing.Size(350, 115)
        Me.Button_HideServerPic2.TabIndex = 5
        Me.Button_HideServerPic2.UseVisualStyleBackColor = True
        '
        'Button_HideServerClose
        '
        Me.Button_HideServerClose.BackColor = System.Drawing.Color.IndianRed
        Me.Button_HideServerClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HideServerClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_HideServerClose.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HideServerClose.Location = New System.Drawing.Point(463, 241)
        Me.Button_HideServerClose.Name = "Button_HideServerClose"
        Me.Button_HideServerClose.Size = New System.Drawing.Size(91, 32)
        Me.Button_HideServerClose.TabIndex = 4
        Me.Button_HideServerClose.Text = "Close"
        Me.Button_HideServerClose.UseVisualStyleBackColor = False
        '
        'Label_HideServer
        '
        Me.Label_HideServer.AutoSize = True
        Me.Label_HideServer.BackColor = System.Drawing.Color.White
        Me.Label_HideServer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_HideServer.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HideServer.Location = New System.Drawing.Point(398, 10)
        Me.Label_HideServer.MaximumSize = New System.Drawing.Size(225, 10000)
        Me.Label_HideServer.Name = "Label_HideServer"
        Me.Label_HideServer.Size = New System.Drawing.Size(224, 192)
        Me.Label_HideServer.TabIndex = 2
        Me.Label_HideServer.Text = resources.GetString("Label_HideServer.Text")
        '
        'Button_HideServerPic1
        '
        Me.Button_HideServerPic1.BackgroundImage = CType(resources.GetObject("Button_HideServerPic1.BackgroundImage"), System.Drawing.Image)
        Me.Button_HideServerPic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HideServerPic1.Enabled = False
        Me.Button_HideServerPic1.FlatAppearance.BorderSize = 0
        Me.Button_HideServerPic1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HideServerPic1.Location = New System.Drawing.Point(37, 11)
        Me.Button_HideServerPic1.Name = "Button_HideServerPic1"
        Me.Button_HideServerPic1.Size = New System.Drawing.Size(350, 115)
        Me.Button_HideServerPic1.TabIndex = 1
        Me.Button_HideServerPic1.UseVisualStyleBackColor = True
        '
        'Panel_USB
        '
        Me.Panel_USB.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_USB.Controls.Add(Me.LabelCardInfo)
        Me.Panel_USB.Controls.Add(Me.ButtonCard)
        Me.Panel_USB.Controls.Add(Me.Button_USB2)
        Me.Panel_USB.Controls.Add(Me.Button_USB1)
        Me.Panel_USB.Controls.Add(Me.Button_USB_Close)
        Me.Panel_USB.Controls.Add(Me.Label_USB)
        Me.Panel_USB.Location = New System.Drawing.Point(0, 0)
        Me.Panel_USB.Name = "Panel_USB"
        Me.Panel_USB.Size = New System.Drawing.Size(635, 295)
        Me.Panel_USB.TabIndex = 127
        Me.Panel_USB.Visible = False
        '
        'LabelCardInfo
        '
        Me.LabelCardInfo.AutoSize = True
        Me.LabelCardInfo.BackColor = System.Drawing.Color.White
        Me.LabelCardInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCardInfo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCardInfo.Location = New System.Drawing.Point(891, 8)
        Me.LabelCardInfo.MaximumSize = New System.Drawing.Size(120, 10000)
        Me.LabelCardInfo.Name = "LabelCardInfo"
        Me.LabelCardInfo.Size = New System.Drawing.Size(120, 249)
        Me.LabelCardInfo.TabIndex = 8
        Me.LabelCardInfo.Text = "Wichtig: um das Mikrofon auf dem USB-Soundkarte zu verwenden, auf 'Hören' markiere" & _
            "n Sie dieses Kästchen. Wenn es existiert nicht, wahrscheinlich kann man die USB " & _
            "Karte mit SSM nicht verwenden."
        '
        'ButtonCard
        '
        Me.ButtonCard.BackgroundImage = CType(resources.GetObject("ButtonCard.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCard.Enabled = False
        Me.ButtonCard.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCard.Location = New System.Drawing.Point(635, 9)
        Me.ButtonCard.Name = "ButtonCard"
        Me.ButtonCard.Size = New System.Drawing.Size(247, 260)
        Me.ButtonCard.TabIndex = 7
        Me.ButtonCard.UseVisualStyleBackColor = True
        '
        'Button_USB2
        '
        Me.Button_USB2.BackgroundImage = CType(resources.GetObject("Button_USB2.BackgroundImage"), System.Drawing.Image)
        Me.Button_USB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_USB2.Enabled = False
        Me.Button_USB2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_USB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_USB2.Location = New System.Drawing.Point(254, 9)
        Me.Button_USB2.Name = "Button_USB2"
        Me.Button_USB2.Size = New System.Drawing.Size(247, 260)
        Me.Button_USB2.TabIndex = 6
        Me.Button_USB2.UseVisualStyleBackColor = True
        '
        'Button_USB1
        '
        Me.Button_USB1.BackgroundImage = CType(resources.GetObject("Button_USB1.BackgroundImage"), System.Drawing.Image)
        Me.Button_USB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_USB1.Enabled = False
        Me.Button_USB1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_USB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_USB1.Location = New System.Drawing.Point(7, 10)
        Me.Button_USB1.Name = "Button_USB1"
        Me.Button_USB1.Size = New System.Drawing.Size(239, 260)
        Me.Button_USB1.TabIndex = 5
        Me.Button_USB1.UseVisualStyleBackColor = True
        '
        'Button_USB_Close
        '
        Me.Button_USB_Close.AutoSize = True
        Me.Button_USB_Close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_USB_Close.BackColor = System.Drawing.Color.IndianRed
        Me.Button_USB_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_USB_Close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_USB_Close.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_USB_Close.Location = New System.Drawing.Point(525, 244)
        Me.Button_USB_Close.Name = "Button_USB_Close"
        Me.Button_USB_Close.Size = New System.Drawing.Size(64, 33)
        Me.Button_USB_Close.TabIndex = 4
        Me.Button_USB_Close.Text = "Close"
        Me.Button_USB_Close.UseVisualStyleBackColor = False
        '
        'Label_USB
        '
        Me.Label_USB.AutoSize = True
        Me.Label_USB.BackColor = System.Drawing.Color.White
        Me.Label_USB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_USB.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_USB.Location = New System.Drawing.Point(507, 8)
        Me.Label_USB.MaximumSize = New System.Drawing.Size(117, 10000)
        Me.Label_USB.Name = "Label_USB"
        Me.Label_USB.Size = New System.Drawing.Size(117, 230)
        Me.Label_USB.TabIndex = 2
        Me.Label_USB.Text = "Important : ne pas utiliser l'entrée casque de la carte externe, seulement l'entré" & _
            "e microphone. Attention : l'entrée microphone de cette carte est verte !"
        '
        'Process_syswimap
        '
        Me.Process_syswimap.StartInfo.Domain = ""
        Me.Process_syswimap.StartInfo.FileName = "syswimap.exe"
        Me.Process_syswimap.StartInfo.LoadUserProfile = False
        Me.Process_syswimap.StartInfo.Password = Nothing
        Me.Process_syswimap.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_syswimap.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_syswimap.StartInfo.UserName = ""
        Me.Process_syswimap.SynchronizingObject = Me
        '
        'RecordingHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(631, 332)
        Me.Controls.Add(Me.Panel_USB)
        Me.Controls.Add(Me.Panel_XPHelp2)
        Me.Controls.Add(Me.Panel_XPHelp1)
        Me.Controls.Add(Me.Panel_Unblock)
        Me.Controls.Add(Me.Panel_DefHelp)
        Me.Controls.Add(Me.Panel_HideServer)
        Me.Controls.Add(Me.Panel_Help)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 400)
        Me.MaximizeBox = False
        Me.Name = "RecordingHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Aide"
        Me.TopMost = True
        Me.Panel_Help.ResumeLayout(False)
        Me.Panel_Help.PerformLayout()
        Me.Panel_XPHelp1.ResumeLayout(False)
        Me.Panel_XPHelp1.PerformLayout()
        Me.Panel_XPHelp2.ResumeLayout(False)
        Me.Panel_XPHelp2.PerformLayout()
        Me.Panel_Unblock.ResumeLayout(False)
        Me.Panel_Unblock.PerformLayout()
        Me.Panel_DefHelp.ResumeLayout(False)
        Me.Panel_DefHelp.PerformLayout()
        Me.Panel_HideServer.ResumeLayout(False)
        Me.Panel_HideServer.PerformLayout()
        Me.Panel_USB.ResumeLayout(False)
        Me.Panel_USB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_BackB As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext1 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext8 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic7 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack6 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack5 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack4 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack3 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack2 As System.Windows.Forms.Button
    Friend WithEvents Button_DefBack1 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext7 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic9 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext6 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic8 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext5 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext4 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic6 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext3 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic5 As System.Windows.Forms.Button
    Friend WithEvents Button_DefNext2 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic4 As System.Windows.Forms.Button
    Friend WithEvents Button_DefPic3 As System.Windows.Forms.Button
    Friend WithEvents Panel_HideServer As System.Windows.Forms.Panel
    Friend WithEvents Label_Pic2 As System.Windows.Forms.Label
    Friend WithEvents Label_Pic1 As System.Windows.Forms.Label
    Friend WithEvents Button_HideServerPic2 As System.Windows.Forms.Button
    Friend WithEvents Button_HideServerClose As System.Windows.Forms.Button
    Friend WithEvents Label_HideServer As System.Windows.Forms.Label
    Friend WithEvents Button_HideServerPic1 As System.Windows.Forms.Button
    Friend WithEvents Panel_USB As System.Windows.Forms.Panel
    Friend WithEvents ButtonCard As System.Windows.Forms.Button
    Friend WithEvents Button_USB2 As System.Windows.Forms.Button
    Friend WithEvents Button_USB1 As System.Windows.Forms.Button
    Friend WithEvents Button_USB_Close As System.Windows.Forms.Button
End Class
