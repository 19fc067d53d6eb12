<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Start_Form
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_VolSetup = New System.Windows.Forms.Label
        Me.TextBox_VolSetup = New System.Windows.Forms.TextBox
        Me.Label_Setup = New System.Windows.Forms.Label
        Me.TextBox_Setup = New System.Windows.Forms.TextBox
        Me.Button_VolSetup = New System.Windows.Forms.Button
        Me.Button_Info = New System.Windows.Forms.Button
        Me.Timer_UVNCSetup = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label_VolSetup
        '
        Me.Label_VolSetup.Location = New System.Drawing.Point(12, 15)
        Me.Label_VolSetup.Name = "Label_VolSetup"
        Me.Label_VolSetup.Size = New System.Drawing.Size(200, 20)
        Me.Label_VolSetup.Text = "Audio setup complete:"
        '
        'TextBox_VolSetup
        '
        Me.TextBox_VolSetup.Location = New System.Drawing.Point(218, 12)
        Me.TextBox_VolSetup.Name = "TextBox_VolSetup"
        Me.TextBox_VolSetup.ReadOnly = True
        Me.TextBox_VolSetup.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_VolSetup.TabStop = False
        '
        'Label_Setup
        '
        Me.Label_Setup.Location = New System.Drawing.Point(12, 45)
        Me.Label_Setup.Name = "Label_Setup"
        Me.Label_Setup.Size = New System.Drawing.Size(200, 20)
        Me.Label_Setup.Text = "Setup complete:"
        '
        'TextBox_Setup
        '
        Me.TextBox_Setup.Location = New System.Drawing.Point(218, 42)
        Me.TextBox_Setup.Name = "TextBox_Setup"
        Me.TextBox_Setup.ReadOnly = True
        Me.TextBox_Setup.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_Setup.TabStop = False
        '
        'Button_VolSetup
        '
        Me.Button_VolSetup.Location = New System.Drawing.Point(12, 80)
        Me.Button_VolSetup.Name = "Button_VolSetup"
        Me.Button_VolSetup.Size = New System.Drawing.Size(130, 30)
        Me.Button_VolSetup.TabIndex = 0
        Me.Button_VolSetup.Text = "Audio setup"
        '
        'Button_Info
        '
        Me.Button_Info.Location = New System.Drawing.Point(148, 80)
        Me.Button_Info.Name = "Button_Info"
        Me.Button_Info.Size = New System.Drawing.Size(130, 30)
        Me.Button_Info.TabIndex = 1
        Me.Button_Info.Text = "Information"
        '
        'Timer_UVNCSetup
        '
        Me.Timer_UVNCSetup.Interval = 500
        '
        'Start_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 124)
        Me.Controls.Add(Me.Label_VolSetup)
        Me.Controls.Add(Me.TextBox_VolSetup)
        Me.Controls.Add(Me.Label_Setup)
        Me.Controls.Add(Me.TextBox_Setup)
        Me.Controls.Add(Me.Button_VolSetup)
        Me.Controls.Add(Me.Button_Info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Start_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_VolSetup As System.Windows.Forms.Label
    Friend WithEvents TextBox_VolSetup As System.Windows.Forms.TextBox
    Friend WithEvents Label_Setup As System.Windows.Forms.Label
    Friend WithEvents TextBox_Setup As System.Windows.Forms.TextBox
    Friend WithEvents Button_VolSetup As System.Windows.Forms.Button
    Friend WithEvents Button_Info As System.Windows.Forms.Button
    Friend WithEvents Timer_UVNCSetup As System.Windows.Forms.Timer
End Class
