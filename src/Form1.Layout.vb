Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'form layout
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.R1S1 = New System.Windows.Forms.TextBox
        Me.R1S2 = New System.Windows.Forms.TextBox
        Me.R1S3 = New System.Windows.Forms.TextBox
        Me.R1S4 = New System.Windows.Forms.TextBox
        Me.R1S5 = New System.Windows.Forms.TextBox
        Me.R1S6 = New System.Windows.Forms.TextBox
        Me.R1S7 = New System.Windows.Forms.TextBox
        Me.R1S8 = New System.Windows.Forms.TextBox
        Me.R1S9 = New System.Windows.Forms.TextBox
        Me.R1S10 = New System.Windows.Forms.TextBox
        Me.R1S11 = New System.Windows.Forms.TextBox
        Me.H1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.R1Mode = New System.Windows.Forms.TextBox
        Me.R1SFscore = New System.Windows.Forms.TextBox
        Me.R1S18 = New System.Windows.Forms.TextBox
        Me.R1S17 = New System.Windows.Forms.TextBox
        Me.R1S16 = New System.Windows.Forms.TextBox
        Me.R1S15 = New System.Windows.Forms.TextBox
        Me.R1S14 = New System.Windows.Forms.TextBox
        Me.R1S13 = New System.Windows.Forms.TextBox
        Me.R1S12 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.R1RoundDate = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.R2RoundDate = New System.Windows.Forms.TextBox
        Me.ToolTipForm = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.R2S18 = New System.Windows.Forms.TextBox
        Me.R2S17 = New System.Windows.Forms.TextBox
        Me.R2S16 = New System.Windows.Forms.TextBox
        Me.R2S15 = New System.Windows.Forms.TextBox
        Me.R2S14 = New System.Windows.Forms.TextBox
        Me.R2S13 = New System.Windows.Forms.TextBox
        Me.R2S12 = New System.Windows.Forms.TextBox
        Me.R2SFscore = New System.Windows.Forms.TextBox
        Me.R2Mode = New System.Windows.Forms.TextBox
        Me.R2S11 = New System.Windows.Forms.TextBox
        Me.R2S10 = New System.Windows.Forms.TextBox
        Me.R2S9 = New System.Windows.Forms.TextBox
        Me.R2S8 = New System.Windows.Forms.TextBox
        Me.R2S7 = New System.Windows.Forms.TextBox
        Me.R2S6 = New System.Windows.Forms.TextBox
        Me.R2S5 = New System.Windows.Forms.TextBox
        Me.R2S4 = New System.Windows.Forms.TextBox
        Me.R2S3 = New System.Windows.Forms.TextBox
        Me.R2S2 = New System.Windows.Forms.TextBox
        Me.R2S1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbShowR1 = New System.Windows.Forms.ComboBox
        Me.cmbShowR2 = New System.Windows.Forms.ComboBox
        Me.cmbShowR4 = New System.Windows.Forms.ComboBox
        Me.cmbShowR3 = New System.Windows.Forms.ComboBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.R4RoundDate = New System.Windows.Forms.TextBox
        Me.R4S18 = New System.Windows.Forms.TextBox
        Me.R4S17 = New System.Windows.Forms.TextBox
        Me.R4S16 = New System.Windows.Forms.TextBox
        Me.R4S15 = New System.Windows.Forms.TextBox
        Me.R4S14 = New System.Windows.Forms.TextBox
        Me.R4S13 = New System.Windows.Forms.TextBox
        Me.R4S12 = New System.Windows.Forms.TextBox
        Me.R4SFscore = New System.Windows.Forms.TextBox
        Me.R4Mode = New System.Windows.Forms.TextBox
        Me.R4S11 = New System.Windows.Forms.TextBox
        Me.R4S10 = New System.Windows.Forms.TextBox
        Me.R4S9 = New System.Windows.Forms.TextBox
        Me.R4S8 = New System.Windows.Forms.TextBox
        Me.R4S7 = New System.Windows.Forms.TextBox
        Me.R4S6 = New System.Windows.Forms.TextBox
        Me.R4S5 = New System.Windows.Forms.TextBox
        Me.R4S4 = New System.Windows.Forms.TextBox
        Me.R4S3 = New System.Windows.Forms.TextBox
        Me.R4S2 = New System.Windows.Forms.TextBox
        Me.R4S1 = New System.Windows.Forms.TextBox
        Me.R3RoundDate = New System.Windows.Forms.TextBox
        Me.R3S18 = New System.Windows.Forms.TextBox
        Me.R3S17 = New System.Windows.Forms.TextBox
        Me.R3S16 = New System.Windows.Forms.TextBox
        Me.R3S15 = New System.Windows.Forms.TextBox
        Me.R3S14 = New System.Windows.Forms.TextBox
        Me.R3S13 = New System.Windows.Forms.TextBox
        Me.R3S12 = New System.Windows.Forms.TextBox
        Me.R3SFscore = New System.Windows.Forms.TextBox
        Me.R3Mode = New System.Windows.Forms.TextBox
        Me.R3S11 = New System.Windows.Forms.TextBox
        Me.R3S10 = New System.Windows.Forms.TextBox
        Me.R3S9 = New System.Windows.Forms.TextBox
        Me.R3S8 = New System.Windows.Forms.TextBox
        Me.R3S7 = New System.Windows.Forms.TextBox
        Me.R3S6 = New System.Windows.Forms.TextBox
        Me.R3S5 = New System.Windows.Forms.TextBox
        Me.R3S4 = New System.Windows.Forms.TextBox
        Me.R3S3 = New System.Windows.Forms.TextBox
        Me.R3S2 = New System.Windows.Forms.TextBox
        Me.R3S1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.cmbShowR6 = New System.Windows.Forms.ComboBox
        Me.cmbShowR5 = New System.Windows.Forms.ComboBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.R6RoundDate = New System.Windows.Forms.TextBox
        Me.R6S18 = New System.Windows.Forms.TextBox
        Me.R6S17 = New System.Windows.Forms.TextBox
        Me.R6S16 = New System.Windows.Forms.TextBox
        Me.R6S15 = New System.Windows.Forms.TextBox
        Me.R6S14 = New System.Windows.Forms.TextBox
        Me.R6S13 = New System.Windows.Forms.TextBox
        Me.R6S12 = New System.Windows.Forms.TextBox
        Me.R6SFscore = New System.Windows.Forms.TextBox
        Me.R6Mode = New System.Windows.Forms.TextBox
        Me.R6S11 = New System.Windows.Forms.TextBox
        Me.R6S10 = New System.Windows.Forms.TextBox
        Me.R6S9 = New System.Windows.Forms.TextBox
        Me.R6S8 = New System.Windows.Forms.TextBox
        Me.R6S7 = New System.Windows.Forms.TextBox
        Me.R6S6 = New System.Windows.Forms.TextBox
        Me.R6S5 = New System.Windows.Forms.TextBox
        Me.R6S4 = New System.Windows.Forms.TextBox
        Me.R6S3 = New System.Windows.Forms.TextBox
        Me.R6S2 = New System.Windows.Forms.TextBox
        Me.R6S1 = New System.Windows.Forms.TextBox
        Me.R5RoundDate = New System.Windows.Forms.TextBox
        Me.R5S18 = New System.Windows.Forms.TextBox
        Me.R5S17 = New System.Windows.Forms.TextBox
        Me.R5S16 = New System.Windows.Forms.TextBox
        Me.R5S15 = New System.Windows.Forms.TextBox
        Me.R5S14 = New System.Windows.Forms.TextBox
        Me.R5S13 = New System.Windows.Forms.TextBox
        Me.R5S12 = New System.Windows.Forms.TextBox
        Me.R5SFscore = New System.Windows.Forms.TextBox
        Me.R5Mode = New System.Windows.Forms.TextBox
        Me.R5S11 = New System.Windows.Forms.TextBox
        Me.R5S10 = New System.Windows.Forms.TextBox
        Me.R5S9 = New System.Windows.Forms.TextBox
        Me.R5S8 = New System.Windows.Forms.TextBox
        Me.R5S7 = New System.Windows.Forms.TextBox
        Me.R5S6 = New System.Windows.Forms.TextBox
        Me.R5S5 = New System.Windows.Forms.TextBox
        Me.R5S4 = New System.Windows.Forms.TextBox
        Me.R5S3 = New System.Windows.Forms.TextBox
        Me.R5S2 = New System.Windows.Forms.TextBox
        Me.R5S1 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.cmbShowR8 = New System.Windows.Forms.ComboBox
        Me.cmbShowR7 = New System.Windows.Forms.ComboBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.R8RoundDate = New System.Windows.Forms.TextBox
        Me.R8S18 = New System.Windows.Forms.TextBox
        Me.R8S17 = New System.Windows.Forms.TextBox
        Me.R8S16 = New System.Windows.Forms.TextBox
        Me.R8S15 = New System.Windows.Forms.TextBox
        Me.R8S14 = New System.Windows.Forms.TextBox
        Me.R8S13 = New System.Windows.Forms.TextBox
        Me.R8S12 = New System.Windows.Forms.TextBox
        Me.R8SFscore = New System.Windows.Forms.TextBox
        Me.R8Mode = New System.Windows.Forms.TextBox
        Me.R8S11 = New System.Windows.Forms.TextBox
        Me.R8S10 = New System.Windows.Forms.TextBox
        Me.R8S9 = New System.Windows.Forms.TextBox
        Me.R8S8 = New System.Windows.Forms.TextBox
        Me.R8S7 = New System.Windows.Forms.TextBox
        Me.R8S6 = New System.Windows.Forms.TextBox
        Me.R8S5 = New System.Windows.Forms.TextBox
        Me.R8S4 = New System.Windows.Forms.TextBox
        Me.R8S3 = New System.Windows.Forms.TextBox
        Me.R8S2 = New System.Windows.Forms.TextBox
        Me.R8S1 = New System.Windows.Forms.TextBox
        Me.R7RoundDate = New System.Windows.Forms.TextBox
        Me.R7S18 = New System.Windows.Forms.TextBox
        Me.R7S17 = New System.Windows.Forms.TextBox
        Me.R7S16 = New System.Windows.Forms.TextBox
        Me.R7S15 = New System.Windows.Forms.TextBox
        Me.R7S14 = New System.Windows.Forms.TextBox
        Me.R7S13 = New System.Windows.Forms.TextBox
        Me.R7S12 = New System.Windows.Forms.TextBox
        Me.R7SFscore = New System.Windows.Forms.TextBox
        Me.R7Mode = New System.Windows.Forms.TextBox
        Me.R7S11 = New System.Windows.Forms.TextBox
        Me.R7S10 = New System.Windows.Forms.TextBox
        Me.R7S9 = New System.Windows.Forms.TextBox
        Me.R7S8 = New System.Windows.Forms.TextBox
        Me.R7S7 = New System.Windows.Forms.TextBox
        Me.R7S6 = New System.Windows.Forms.TextBox
        Me.R7S5 = New System.Windows.Forms.TextBox
        Me.R7S4 = New System.Windows.Forms.TextBox
        Me.R7S3 = New System.Windows.Forms.TextBox
        Me.R7S2 = New System.Windows.Forms.TextBox
        Me.R7S1 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.cmbShowR10 = New System.Windows.Forms.ComboBox
        Me.cmbShowR9 = New System.Windows.Forms.ComboBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.R10RoundDate = New System.Windows.Forms.TextBox
        Me.R10S18 = New System.Windows.Forms.TextBox
        Me.R10S17 = New System.Windows.Forms.TextBox
        Me.R10S16 = New System.Windows.Forms.TextBox
        Me.R10S15 = New System.Windows.Forms.TextBox
        Me.R10S14 = New System.Windows.Forms.TextBox
        Me.R10S13 = New System.Windows.Forms.TextBox
        Me.R10S12 = New System.Windows.Forms.TextBox
        Me.R10SFscore = New System.Windows.Forms.TextBox
        Me.R10Mode = New System.Windows.Forms.TextBox
        Me.R10S11 = New System.Windows.Forms.TextBox
        Me.R10S10 = New System.Windows.Forms.TextBox
        Me.R10S9 = New System.Windows.Forms.TextBox
        Me.R10S8 = New System.Windows.Forms.TextBox
        Me.R10S7 = New System.Windows.Forms.TextBox
        Me.R10S6 = New System.Windows.Forms.TextBox
        Me.R10S5 = New System.Windows.Forms.TextBox
        Me.R10S4 = New System.Windows.Forms.TextBox
        Me.R10S3 = New System.Windows.Forms.TextBox
        Me.R10S2 = New System.Windows.Forms.TextBox
        Me.R10S1 = New System.Windows.Forms.TextBox
        Me.R9RoundDate = New System.Windows.Forms.TextBox
        Me.R9S18 = New System.Windows.Forms.TextBox
        Me.R9S17 = New System.Windows.Forms.TextBox
        Me.R9S16 = New System.Windows.Forms.TextBox
        Me.R9S15 = New System.Windows.Forms.TextBox
        Me.R9S14 = New System.Windows.Forms.TextBox
        Me.R9S13 = New System.Windows.Forms.TextBox
        Me.R9S12 = New System.Windows.Forms.TextBox
        Me.R9SFscore = New System.Windows.Forms.TextBox
        Me.R9Mode = New System.Windows.Forms.TextBox
        Me.R9S11 = New System.Windows.Forms.TextBox
        Me.R9S10 = New System.Windows.Forms.TextBox
        Me.R9S9 = New System.Windows.Forms.TextBox
        Me.R9S8 = New System.Windows.Forms.TextBox
        Me.R9S7 = New System.Windows.Forms.TextBox
        Me.R9S6 = New System.Windows.Forms.TextBox
        Me.R9S5 = New System.Windows.Forms.TextBox
        Me.R9S4 = New System.Windows.Forms.TextBox
        Me.R9S3 = New System.Windows.Forms.TextBox
        Me.R9S2 = New System.Windows.Forms.TextBox
        Me.R9S1 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.OpenFD3 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD4 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD5 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD6 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD7 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD8 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD9 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFD10 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip7 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip8 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip9 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip10 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.About = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(763, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Open File 1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'R1S1
        '
        Me.R1S1.Location = New System.Drawing.Point(262, 99)
        Me.R1S1.Name = "R1S1"
        Me.R1S1.Size = New System.Drawing.Size(19, 20)
        Me.R1S1.TabIndex = 2
        Me.R1S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S2
        '
        Me.R1S2.Location = New System.Drawing.Point(290, 99)
        Me.R1S2.Name = "R1S2"
        Me.R1S2.Size = New System.Drawing.Size(19, 20)
        Me.R1S2.TabIndex = 3
        Me.R1S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S3
        '
        Me.R1S3.Location = New System.Drawing.Point(318, 99)
        Me.R1S3.Name = "R1S3"
        Me.R1S3.Size = New System.Drawing.Size(19, 20)
        Me.R1S3.TabIndex = 4
        Me.R1S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S4
        '
        Me.R1S4.Location = New System.Drawing.Point(346, 99)
        Me.R1S4.Name = "R1S4"
        Me.R1S4.Size = New System.Drawing.Size(19, 20)
        Me.R1S4.TabIndex = 5
        Me.R1S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S5
        '
        Me.R1S5.Location = New System.Drawing.Point(374, 99)
        Me.R1S5.Name = "R1S5"
        Me.R1S5.Size = New System.Drawing.Size(19, 20)
        Me.R1S5.TabIndex = 6
        Me.R1S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S6
        '
        Me.R1S6.Location = New System.Drawing.Point(402, 99)
        Me.R1S6.Name = "R1S6"
        Me.R1S6.Size = New System.Drawing.Size(19, 20)
        Me.R1S6.TabIndex = 7
        Me.R1S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S7
        '
        Me.R1S7.Location = New System.Drawing.Point(430, 99)
        Me.R1S7.Name = "R1S7"
        Me.R1S7.Size = New System.Drawing.Size(19, 20)
        Me.R1S7.TabIndex = 8
        Me.R1S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S8
        '
        Me.R1S8.Location = New System.Drawing.Point(458, 99)
        Me.R1S8.Name = "R1S8"
        Me.R1S8.Size = New System.Drawing.Size(19, 20)
        Me.R1S8.TabIndex = 9
        Me.R1S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S9
        '
        Me.R1S9.Location = New System.Drawing.Point(486, 99)
        Me.R1S9.Name = "R1S9"
        Me.R1S9.Size = New System.Drawing.Size(19, 20)
        Me.R1S9.TabIndex = 10
        Me.R1S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S10
        '
        Me.R1S10.Location = New System.Drawing.Point(514, 99)
        Me.R1S10.Name = "R1S10"
        Me.R1S10.Size = New System.Drawing.Size(19, 20)
        Me.R1S10.TabIndex = 11
        Me.R1S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S11
        '
        Me.R1S11.Location = New System.Drawing.Point(542, 99)
        Me.R1S11.Name = "R1S11"
        Me.R1S11.Size = New System.Drawing.Size(19, 20)
        Me.R1S11.TabIndex = 12
        Me.R1S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H1
        '
        Me.H1.AutoSize = True
        Me.H1.Location = New System.Drawing.Point(265, 83)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(13, 13)
        Me.H1.TabIndex = 13
        Me.H1.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(293, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(321, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(349, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(405, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(377, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "5"
        '
        'R1Mode
        '
        Me.R1Mode.Location = New System.Drawing.Point(116, 99)
        Me.R1Mode.Name = "R1Mode"
        Me.R1Mode.Size = New System.Drawing.Size(30, 20)
        Me.R1Mode.TabIndex = 20
        '
        'R1SFscore
        '
        Me.R1SFscore.Location = New System.Drawing.Point(152, 99)
        Me.R1SFscore.Name = "R1SFscore"
        Me.R1SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R1SFscore.TabIndex = 27
        '
        'R1S18
        '
        Me.R1S18.Location = New System.Drawing.Point(738, 99)
        Me.R1S18.Name = "R1S18"
        Me.R1S18.Size = New System.Drawing.Size(19, 20)
        Me.R1S18.TabIndex = 34
        Me.R1S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S17
        '
        Me.R1S17.Location = New System.Drawing.Point(710, 99)
        Me.R1S17.Name = "R1S17"
        Me.R1S17.Size = New System.Drawing.Size(19, 20)
        Me.R1S17.TabIndex = 33
        Me.R1S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S16
        '
        Me.R1S16.Location = New System.Drawing.Point(682, 99)
        Me.R1S16.Name = "R1S16"
        Me.R1S16.Size = New System.Drawing.Size(19, 20)
        Me.R1S16.TabIndex = 32
        Me.R1S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S15
        '
        Me.R1S15.Location = New System.Drawing.Point(654, 99)
        Me.R1S15.Name = "R1S15"
        Me.R1S15.Size = New System.Drawing.Size(19, 20)
        Me.R1S15.TabIndex = 31
        Me.R1S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S14
        '
        Me.R1S14.Location = New System.Drawing.Point(626, 99)
        Me.R1S14.Name = "R1S14"
        Me.R1S14.Size = New System.Drawing.Size(19, 20)
        Me.R1S14.TabIndex = 30
        Me.R1S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S13
        '
        Me.R1S13.Location = New System.Drawing.Point(598, 99)
        Me.R1S13.Name = "R1S13"
        Me.R1S13.Size = New System.Drawing.Size(19, 20)
        Me.R1S13.TabIndex = 29
        Me.R1S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R1S12
        '
        Me.R1S12.Location = New System.Drawing.Point(570, 99)
        Me.R1S12.Name = "R1S12"
        Me.R1S12.Size = New System.Drawing.Size(19, 20)
        Me.R1S12.TabIndex = 28
        Me.R1S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(542, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "11"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(567, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "12"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(514, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(489, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(461, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "8"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(433, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "7"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(710, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "17"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(738, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "18"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(682, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "16"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(654, 83)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(626, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "14"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(595, 83)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "13"
        '
        'R1RoundDate
        '
        Me.R1RoundDate.Location = New System.Drawing.Point(38, 99)
        Me.R1RoundDate.Name = "R1RoundDate"
        Me.R1RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R1RoundDate.TabIndex = 47
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 20
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Round #1 Data"
        '
        'R2RoundDate
        '
        Me.R2RoundDate.Location = New System.Drawing.Point(38, 125)
        Me.R2RoundDate.Name = "R2RoundDate"
        Me.R2RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R2RoundDate.TabIndex = 71
        '
        'ToolTipForm
        '
        Me.ToolTipForm.Active = False
        Me.ToolTipForm.UseAnimation = False
        Me.ToolTipForm.UseFading = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(52, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Date"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(113, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Mode"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(153, 83)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Result"
        '
        'R2S18
        '
        Me.R2S18.Location = New System.Drawing.Point(738, 125)
        Me.R2S18.Name = "R2S18"
        Me.R2S18.Size = New System.Drawing.Size(19, 20)
        Me.R2S18.TabIndex = 70
        Me.R2S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S17
        '
        Me.R2S17.Location = New System.Drawing.Point(710, 125)
        Me.R2S17.Name = "R2S17"
        Me.R2S17.Size = New System.Drawing.Size(19, 20)
        Me.R2S17.TabIndex = 69
        Me.R2S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S16
        '
        Me.R2S16.Location = New System.Drawing.Point(682, 125)
        Me.R2S16.Name = "R2S16"
        Me.R2S16.Size = New System.Drawing.Size(19, 20)
        Me.R2S16.TabIndex = 68
        Me.R2S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S15
        '
        Me.R2S15.Location = New System.Drawing.Point(654, 125)
        Me.R2S15.Name = "R2S15"
        Me.R2S15.Size = New System.Drawing.Size(19, 20)
        Me.R2S15.TabIndex = 67
        Me.R2S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S14
        '
        Me.R2S14.Location = New System.Drawing.Point(626, 125)
        Me.R2S14.Name = "R2S14"
        Me.R2S14.Size = New System.Drawing.Size(19, 20)
        Me.R2S14.TabIndex = 66
        Me.R2S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S13
        '
        Me.R2S13.Location = New System.Drawing.Point(598, 125)
        Me.R2S13.Name = "R2S13"
        Me.R2S13.Size = New System.Drawing.Size(19, 20)
        Me.R2S13.TabIndex = 65
        Me.R2S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S12
        '
        Me.R2S12.Location = New System.Drawing.Point(570, 125)
        Me.R2S12.Name = "R2S12"
        Me.R2S12.Size = New System.Drawing.Size(19, 20)
        Me.R2S12.TabIndex = 64
        Me.R2S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2SFscore
        '
        Me.R2SFscore.Location = New System.Drawing.Point(152, 125)
        Me.R2SFscore.Name = "R2SFscore"
        Me.R2SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R2SFscore.TabIndex = 63
        '
        'R2Mode
        '
        Me.R2Mode.Location = New System.Drawing.Point(116, 125)
        Me.R2Mode.Name = "R2Mode"
        Me.R2Mode.Size = New System.Drawing.Size(30, 20)
        Me.R2Mode.TabIndex = 62
        '
        'R2S11
        '
        Me.R2S11.Location = New System.Drawing.Point(542, 125)
        Me.R2S11.Name = "R2S11"
        Me.R2S11.Size = New System.Drawing.Size(19, 20)
        Me.R2S11.TabIndex = 61
        Me.R2S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S10
        '
        Me.R2S10.Location = New System.Drawing.Point(514, 125)
        Me.R2S10.Name = "R2S10"
        Me.R2S10.Size = New System.Drawing.Size(19, 20)
        Me.R2S10.TabIndex = 60
        Me.R2S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S9
        '
        Me.R2S9.Location = New System.Drawing.Point(486, 125)
        Me.R2S9.Name = "R2S9"
        Me.R2S9.Size = New System.Drawing.Size(19, 20)
        Me.R2S9.TabIndex = 59
        Me.R2S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S8
        '
        Me.R2S8.Location = New System.Drawing.Point(458, 125)
        Me.R2S8.Name = "R2S8"
        Me.R2S8.Size = New System.Drawing.Size(19, 20)
        Me.R2S8.TabIndex = 58
        Me.R2S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S7
        '
        Me.R2S7.Location = New System.Drawing.Point(430, 125)
        Me.R2S7.Name = "R2S7"
        Me.R2S7.Size = New System.Drawing.Size(19, 20)
        Me.R2S7.TabIndex = 57
        Me.R2S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S6
        '
        Me.R2S6.Location = New System.Drawing.Point(402, 125)
        Me.R2S6.Name = "R2S6"
        Me.R2S6.Size = New System.Drawing.Size(19, 20)
        Me.R2S6.TabIndex = 56
        Me.R2S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S5
        '
        Me.R2S5.Location = New System.Drawing.Point(374, 125)
        Me.R2S5.Name = "R2S5"
        Me.R2S5.Size = New System.Drawing.Size(19, 20)
        Me.R2S5.TabIndex = 55
        Me.R2S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S4
        '
        Me.R2S4.Location = New System.Drawing.Point(346, 125)
        Me.R2S4.Name = "R2S4"
        Me.R2S4.Size = New System.Drawing.Size(19, 20)
        Me.R2S4.TabIndex = 54
        Me.R2S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S3
        '
        Me.R2S3.Location = New System.Drawing.Point(318, 125)
        Me.R2S3.Name = "R2S3"
        Me.R2S3.Size = New System.Drawing.Size(19, 20)
        Me.R2S3.TabIndex = 53
        Me.R2S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S2
        '
        Me.R2S2.Location = New System.Drawing.Point(290, 125)
        Me.R2S2.Name = "R2S2"
        Me.R2S2.Size = New System.Drawing.Size(19, 20)
        Me.R2S2.TabIndex = 52
        Me.R2S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R2S1
        '
        Me.R2S1.Location = New System.Drawing.Point(262, 125)
        Me.R2S1.Name = "R2S1"
        Me.R2S1.Size = New System.Drawing.Size(19, 20)
        Me.R2S1.TabIndex = 51
        Me.R2S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(763, 124)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(46, 20)
        Me.Button2.TabIndex = 72
        Me.Button2.Text = "Open File 1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFD2
        '
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 100
        Me.ToolTip2.AutoPopDelay = 5000
        Me.ToolTip2.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip2.InitialDelay = 100
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 20
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Round #2 Data"
        '
        'cmbShowR1
        '
        Me.cmbShowR1.FormattingEnabled = True
        Me.cmbShowR1.Location = New System.Drawing.Point(197, 98)
        Me.cmbShowR1.Name = "cmbShowR1"
        Me.cmbShowR1.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR1.TabIndex = 118
        '
        'cmbShowR2
        '
        Me.cmbShowR2.FormattingEnabled = True
        Me.cmbShowR2.Location = New System.Drawing.Point(197, 124)
        Me.cmbShowR2.Name = "cmbShowR2"
        Me.cmbShowR2.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR2.TabIndex = 119
        '
        'cmbShowR4
        '
        Me.cmbShowR4.FormattingEnabled = True
        Me.cmbShowR4.Location = New System.Drawing.Point(197, 177)
        Me.cmbShowR4.Name = "cmbShowR4"
        Me.cmbShowR4.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR4.TabIndex = 165
        '
        'cmbShowR3
        '
        Me.cmbShowR3.FormattingEnabled = True
        Me.cmbShowR3.Location = New System.Drawing.Point(197, 151)
        Me.cmbShowR3.Name = "cmbShowR3"
        Me.cmbShowR3.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR3.TabIndex = 164
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(763, 177)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(46, 20)
        Me.Button4.TabIndex = 163
        Me.Button4.Text = "Open File 1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'R4RoundDate
        '
        Me.R4RoundDate.Location = New System.Drawing.Point(38, 178)
        Me.R4RoundDate.Name = "R4RoundDate"
        Me.R4RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R4RoundDate.TabIndex = 162
        '
        'R4S18
        '
        Me.R4S18.Location = New System.Drawing.Point(738, 178)
        Me.R4S18.Name = "R4S18"
        Me.R4S18.Size = New System.Drawing.Size(19, 20)
        Me.R4S18.TabIndex = 161
        Me.R4S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S17
        '
        Me.R4S17.Location = New System.Drawing.Point(710, 178)
        Me.R4S17.Name = "R4S17"
        Me.R4S17.Size = New System.Drawing.Size(19, 20)
        Me.R4S17.TabIndex = 160
        Me.R4S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S16
        '
        Me.R4S16.Location = New System.Drawing.Point(682, 178)
        Me.R4S16.Name = "R4S16"
        Me.R4S16.Size = New System.Drawing.Size(19, 20)
        Me.R4S16.TabIndex = 159
        Me.R4S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S15
        '
        Me.R4S15.Location = New System.Drawing.Point(654, 178)
        Me.R4S15.Name = "R4S15"
        Me.R4S15.Size = New System.Drawing.Size(19, 20)
        Me.R4S15.TabIndex = 158
        Me.R4S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S14
        '
        Me.R4S14.Location = New System.Drawing.Point(626, 178)
        Me.R4S14.Name = "R4S14"
        Me.R4S14.Size = New System.Drawing.Size(19, 20)
        Me.R4S14.TabIndex = 157
        Me.R4S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S13
        '
        Me.R4S13.Location = New System.Drawing.Point(598, 178)
        Me.R4S13.Name = "R4S13"
        Me.R4S13.Size = New System.Drawing.Size(19, 20)
        Me.R4S13.TabIndex = 156
        Me.R4S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S12
        '
        Me.R4S12.Location = New System.Drawing.Point(570, 178)
        Me.R4S12.Name = "R4S12"
        Me.R4S12.Size = New System.Drawing.Size(19, 20)
        Me.R4S12.TabIndex = 155
        Me.R4S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4SFscore
        '
        Me.R4SFscore.Location = New System.Drawing.Point(152, 178)
        Me.R4SFscore.Name = "R4SFscore"
        Me.R4SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R4SFscore.TabIndex = 154
        '
        'R4Mode
        '
        Me.R4Mode.Location = New System.Drawing.Point(116, 178)
        Me.R4Mode.Name = "R4Mode"
        Me.R4Mode.Size = New System.Drawing.Size(30, 20)
        Me.R4Mode.TabIndex = 153
        '
        'R4S11
        '
        Me.R4S11.Location = New System.Drawing.Point(542, 178)
        Me.R4S11.Name = "R4S11"
        Me.R4S11.Size = New System.Drawing.Size(19, 20)
        Me.R4S11.TabIndex = 152
        Me.R4S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S10
        '
        Me.R4S10.Location = New System.Drawing.Point(514, 178)
        Me.R4S10.Name = "R4S10"
        Me.R4S10.Size = New System.Drawing.Size(19, 20)
        Me.R4S10.TabIndex = 151
        Me.R4S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S9
        '
        Me.R4S9.Location = New System.Drawing.Point(486, 178)
        Me.R4S9.Name = "R4S9"
        Me.R4S9.Size = New System.Drawing.Size(19, 20)
        Me.R4S9.TabIndex = 150
        Me.R4S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S8
        '
        Me.R4S8.Location = New System.Drawing.Point(458, 178)
        Me.R4S8.Name = "R4S8"
        Me.R4S8.Size = New System.Drawing.Size(19, 20)
        Me.R4S8.TabIndex = 149
        Me.R4S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S7
        '
        Me.R4S7.Location = New System.Drawing.Point(430, 178)
        Me.R4S7.Name = "R4S7"
        Me.R4S7.Size = New System.Drawing.Size(19, 20)
        Me.R4S7.TabIndex = 148
        Me.R4S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S6
        '
        Me.R4S6.Location = New System.Drawing.Point(402, 178)
        Me.R4S6.Name = "R4S6"
        Me.R4S6.Size = New System.Drawing.Size(19, 20)
        Me.R4S6.TabIndex = 147
        Me.R4S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S5
        '
        Me.R4S5.Location = New System.Drawing.Point(374, 178)
        Me.R4S5.Name = "R4S5"
        Me.R4S5.Size = New System.Drawing.Size(19, 20)
        Me.R4S5.TabIndex = 146
        Me.R4S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S4
        '
        Me.R4S4.Location = New System.Drawing.Point(346, 178)
        Me.R4S4.Name = "R4S4"
        Me.R4S4.Size = New System.Drawing.Size(19, 20)
        Me.R4S4.TabIndex = 145
        Me.R4S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S3
        '
        Me.R4S3.Location = New System.Drawing.Point(318, 178)
        Me.R4S3.Name = "R4S3"
        Me.R4S3.Size = New System.Drawing.Size(19, 20)
        Me.R4S3.TabIndex = 144
        Me.R4S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S2
        '
        Me.R4S2.Location = New System.Drawing.Point(290, 178)
        Me.R4S2.Name = "R4S2"
        Me.R4S2.Size = New System.Drawing.Size(19, 20)
        Me.R4S2.TabIndex = 143
        Me.R4S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R4S1
        '
        Me.R4S1.Location = New System.Drawing.Point(262, 178)
        Me.R4S1.Name = "R4S1"
        Me.R4S1.Size = New System.Drawing.Size(19, 20)
        Me.R4S1.TabIndex = 142
        Me.R4S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3RoundDate
        '
        Me.R3RoundDate.Location = New System.Drawing.Point(38, 152)
        Me.R3RoundDate.Name = "R3RoundDate"
        Me.R3RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R3RoundDate.TabIndex = 141
        '
        'R3S18
        '
        Me.R3S18.Location = New System.Drawing.Point(738, 152)
        Me.R3S18.Name = "R3S18"
        Me.R3S18.Size = New System.Drawing.Size(19, 20)
        Me.R3S18.TabIndex = 140
        Me.R3S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S17
        '
        Me.R3S17.Location = New System.Drawing.Point(710, 152)
        Me.R3S17.Name = "R3S17"
        Me.R3S17.Size = New System.Drawing.Size(19, 20)
        Me.R3S17.TabIndex = 139
        Me.R3S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S16
        '
        Me.R3S16.Location = New System.Drawing.Point(682, 152)
        Me.R3S16.Name = "R3S16"
        Me.R3S16.Size = New System.Drawing.Size(19, 20)
        Me.R3S16.TabIndex = 138
        Me.R3S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S15
        '
        Me.R3S15.Location = New System.Drawing.Point(654, 152)
        Me.R3S15.Name = "R3S15"
        Me.R3S15.Size = New System.Drawing.Size(19, 20)
        Me.R3S15.TabIndex = 137
        Me.R3S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S14
        '
        Me.R3S14.Location = New System.Drawing.Point(626, 152)
        Me.R3S14.Name = "R3S14"
        Me.R3S14.Size = New System.Drawing.Size(19, 20)
        Me.R3S14.TabIndex = 136
        Me.R3S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S13
        '
        Me.R3S13.Location = New System.Drawing.Point(598, 152)
        Me.R3S13.Name = "R3S13"
        Me.R3S13.Size = New System.Drawing.Size(19, 20)
        Me.R3S13.TabIndex = 135
        Me.R3S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S12
        '
        Me.R3S12.Location = New System.Drawing.Point(570, 152)
        Me.R3S12.Name = "R3S12"
        Me.R3S12.Size = New System.Drawing.Size(19, 20)
        Me.R3S12.TabIndex = 134
        Me.R3S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3SFscore
        '
        Me.R3SFscore.Location = New System.Drawing.Point(152, 152)
        Me.R3SFscore.Name = "R3SFscore"
        Me.R3SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R3SFscore.TabIndex = 133
        '
        'R3Mode
        '
        Me.R3Mode.Location = New System.Drawing.Point(116, 152)
        Me.R3Mode.Name = "R3Mode"
        Me.R3Mode.Size = New System.Drawing.Size(30, 20)
        Me.R3Mode.TabIndex = 132
        '
        'R3S11
        '
        Me.R3S11.Location = New System.Drawing.Point(542, 152)
        Me.R3S11.Name = "R3S11"
        Me.R3S11.Size = New System.Drawing.Size(19, 20)
        Me.R3S11.TabIndex = 131
        Me.R3S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S10
        '
        Me.R3S10.Location = New System.Drawing.Point(514, 152)
        Me.R3S10.Name = "R3S10"
        Me.R3S10.Size = New System.Drawing.Size(19, 20)
        Me.R3S10.TabIndex = 130
        Me.R3S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S9
        '
        Me.R3S9.Location = New System.Drawing.Point(486, 152)
        Me.R3S9.Name = "R3S9"
        Me.R3S9.Size = New System.Drawing.Size(19, 20)
        Me.R3S9.TabIndex = 129
        Me.R3S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S8
        '
        Me.R3S8.Location = New System.Drawing.Point(458, 152)
        Me.R3S8.Name = "R3S8"
        Me.R3S8.Size = New System.Drawing.Size(19, 20)
        Me.R3S8.TabIndex = 128
        Me.R3S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S7
        '
        Me.R3S7.Location = New System.Drawing.Point(430, 152)
        Me.R3S7.Name = "R3S7"
        Me.R3S7.Size = New System.Drawing.Size(19, 20)
        Me.R3S7.TabIndex = 127
        Me.R3S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S6
        '
        Me.R3S6.Location = New System.Drawing.Point(402, 152)
        Me.R3S6.Name = "R3S6"
        Me.R3S6.Size = New System.Drawing.Size(19, 20)
        Me.R3S6.TabIndex = 126
        Me.R3S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S5
        '
        Me.R3S5.Location = New System.Drawing.Point(374, 152)
        Me.R3S5.Name = "R3S5"
        Me.R3S5.Size = New System.Drawing.Size(19, 20)
        Me.R3S5.TabIndex = 125
        Me.R3S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S4
        '
        Me.R3S4.Location = New System.Drawing.Point(346, 152)
        Me.R3S4.Name = "R3S4"
        Me.R3S4.Size = New System.Drawing.Size(19, 20)
        Me.R3S4.TabIndex = 124
        Me.R3S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S3
        '
        Me.R3S3.Location = New System.Drawing.Point(318, 152)
        Me.R3S3.Name = "R3S3"
        Me.R3S3.Size = New System.Drawing.Size(19, 20)
        Me.R3S3.TabIndex = 123
        Me.R3S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S2
        '
        Me.R3S2.Location = New System.Drawing.Point(290, 152)
        Me.R3S2.Name = "R3S2"
        Me.R3S2.Size = New System.Drawing.Size(19, 20)
        Me.R3S2.TabIndex = 122
        Me.R3S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R3S1
        '
        Me.R3S1.Location = New System.Drawing.Point(262, 152)
        Me.R3S1.Name = "R3S1"
        Me.R3S1.Size = New System.Drawing.Size(19, 20)
        Me.R3S1.TabIndex = 121
        Me.R3S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(763, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(46, 20)
        Me.Button3.TabIndex = 120
        Me.Button3.Text = "Open File 1"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmbShowR6
        '
        Me.cmbShowR6.FormattingEnabled = True
        Me.cmbShowR6.Location = New System.Drawing.Point(197, 229)
        Me.cmbShowR6.Name = "cmbShowR6"
        Me.cmbShowR6.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR6.TabIndex = 211
        '
        'cmbShowR5
        '
        Me.cmbShowR5.FormattingEnabled = True
        Me.cmbShowR5.Location = New System.Drawing.Point(197, 203)
        Me.cmbShowR5.Name = "cmbShowR5"
        Me.cmbShowR5.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR5.TabIndex = 210
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(763, 229)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 20)
        Me.Button6.TabIndex = 209
        Me.Button6.Text = "Open File 1"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'R6RoundDate
        '
        Me.R6RoundDate.Location = New System.Drawing.Point(38, 230)
        Me.R6RoundDate.Name = "R6RoundDate"
        Me.R6RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R6RoundDate.TabIndex = 208
        '
        'R6S18
        '
        Me.R6S18.Location = New System.Drawing.Point(738, 230)
        Me.R6S18.Name = "R6S18"
        Me.R6S18.Size = New System.Drawing.Size(19, 20)
        Me.R6S18.TabIndex = 207
        Me.R6S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S17
        '
        Me.R6S17.Location = New System.Drawing.Point(710, 230)
        Me.R6S17.Name = "R6S17"
        Me.R6S17.Size = New System.Drawing.Size(19, 20)
        Me.R6S17.TabIndex = 206
        Me.R6S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S16
        '
        Me.R6S16.Location = New System.Drawing.Point(682, 230)
        Me.R6S16.Name = "R6S16"
        Me.R6S16.Size = New System.Drawing.Size(19, 20)
        Me.R6S16.TabIndex = 205
        Me.R6S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S15
        '
        Me.R6S15.Location = New System.Drawing.Point(654, 230)
        Me.R6S15.Name = "R6S15"
        Me.R6S15.Size = New System.Drawing.Size(19, 20)
        Me.R6S15.TabIndex = 204
        Me.R6S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S14
        '
        Me.R6S14.Location = New System.Drawing.Point(626, 230)
        Me.R6S14.Name = "R6S14"
        Me.R6S14.Size = New System.Drawing.Size(19, 20)
        Me.R6S14.TabIndex = 203
        Me.R6S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S13
        '
        Me.R6S13.Location = New System.Drawing.Point(598, 230)
        Me.R6S13.Name = "R6S13"
        Me.R6S13.Size = New System.Drawing.Size(19, 20)
        Me.R6S13.TabIndex = 202
        Me.R6S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S12
        '
        Me.R6S12.Location = New System.Drawing.Point(570, 230)
        Me.R6S12.Name = "R6S12"
        Me.R6S12.Size = New System.Drawing.Size(19, 20)
        Me.R6S12.TabIndex = 201
        Me.R6S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6SFscore
        '
        Me.R6SFscore.Location = New System.Drawing.Point(152, 230)
        Me.R6SFscore.Name = "R6SFscore"
        Me.R6SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R6SFscore.TabIndex = 200
        '
        'R6Mode
        '
        Me.R6Mode.Location = New System.Drawing.Point(116, 230)
        Me.R6Mode.Name = "R6Mode"
        Me.R6Mode.Size = New System.Drawing.Size(30, 20)
        Me.R6Mode.TabIndex = 199
        '
        'R6S11
        '
        Me.R6S11.Location = New System.Drawing.Point(542, 230)
        Me.R6S11.Name = "R6S11"
        Me.R6S11.Size = New System.Drawing.Size(19, 20)
        Me.R6S11.TabIndex = 198
        Me.R6S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S10
        '
        Me.R6S10.Location = New System.Drawing.Point(514, 230)
        Me.R6S10.Name = "R6S10"
        Me.R6S10.Size = New System.Drawing.Size(19, 20)
        Me.R6S10.TabIndex = 197
        Me.R6S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S9
        '
        Me.R6S9.Location = New System.Drawing.Point(486, 230)
        Me.R6S9.Name = "R6S9"
        Me.R6S9.Size = New System.Drawing.Size(19, 20)
        Me.R6S9.TabIndex = 196
        Me.R6S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S8
        '
        Me.R6S8.Location = New System.Drawing.Point(458, 230)
        Me.R6S8.Name = "R6S8"
        Me.R6S8.Size = New System.Drawing.Size(19, 20)
        Me.R6S8.TabIndex = 195
        Me.R6S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S7
        '
        Me.R6S7.Location = New System.Drawing.Point(430, 230)
        Me.R6S7.Name = "R6S7"
        Me.R6S7.Size = New System.Drawing.Size(19, 20)
        Me.R6S7.TabIndex = 194
        Me.R6S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S6
        '
        Me.R6S6.Location = New System.Drawing.Point(402, 230)
        Me.R6S6.Name = "R6S6"
        Me.R6S6.Size = New System.Drawing.Size(19, 20)
        Me.R6S6.TabIndex = 193
        Me.R6S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S5
        '
        Me.R6S5.Location = New System.Drawing.Point(374, 230)
        Me.R6S5.Name = "R6S5"
        Me.R6S5.Size = New System.Drawing.Size(19, 20)
        Me.R6S5.TabIndex = 192
        Me.R6S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S4
        '
        Me.R6S4.Location = New System.Drawing.Point(346, 230)
        Me.R6S4.Name = "R6S4"
        Me.R6S4.Size = New System.Drawing.Size(19, 20)
        Me.R6S4.TabIndex = 191
        Me.R6S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S3
        '
        Me.R6S3.Location = New System.Drawing.Point(318, 230)
        Me.R6S3.Name = "R6S3"
        Me.R6S3.Size = New System.Drawing.Size(19, 20)
        Me.R6S3.TabIndex = 190
        Me.R6S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S2
        '
        Me.R6S2.Location = New System.Drawing.Point(290, 230)
        Me.R6S2.Name = "R6S2"
        Me.R6S2.Size = New System.Drawing.Size(19, 20)
        Me.R6S2.TabIndex = 189
        Me.R6S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R6S1
        '
        Me.R6S1.Location = New System.Drawing.Point(262, 230)
        Me.R6S1.Name = "R6S1"
        Me.R6S1.Size = New System.Drawing.Size(19, 20)
        Me.R6S1.TabIndex = 188
        Me.R6S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5RoundDate
        '
        Me.R5RoundDate.Location = New System.Drawing.Point(38, 204)
        Me.R5RoundDate.Name = "R5RoundDate"
        Me.R5RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R5RoundDate.TabIndex = 187
        '
        'R5S18
        '
        Me.R5S18.Location = New System.Drawing.Point(738, 204)
        Me.R5S18.Name = "R5S18"
        Me.R5S18.Size = New System.Drawing.Size(19, 20)
        Me.R5S18.TabIndex = 186
        Me.R5S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S17
        '
        Me.R5S17.Location = New System.Drawing.Point(710, 204)
        Me.R5S17.Name = "R5S17"
        Me.R5S17.Size = New System.Drawing.Size(19, 20)
        Me.R5S17.TabIndex = 185
        Me.R5S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S16
        '
        Me.R5S16.Location = New System.Drawing.Point(682, 204)
        Me.R5S16.Name = "R5S16"
        Me.R5S16.Size = New System.Drawing.Size(19, 20)
        Me.R5S16.TabIndex = 184
        Me.R5S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S15
        '
        Me.R5S15.Location = New System.Drawing.Point(654, 204)
        Me.R5S15.Name = "R5S15"
        Me.R5S15.Size = New System.Drawing.Size(19, 20)
        Me.R5S15.TabIndex = 183
        Me.R5S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S14
        '
        Me.R5S14.Location = New System.Drawing.Point(626, 204)
        Me.R5S14.Name = "R5S14"
        Me.R5S14.Size = New System.Drawing.Size(19, 20)
        Me.R5S14.TabIndex = 182
        Me.R5S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S13
        '
        Me.R5S13.Location = New System.Drawing.Point(598, 204)
        Me.R5S13.Name = "R5S13"
        Me.R5S13.Size = New System.Drawing.Size(19, 20)
        Me.R5S13.TabIndex = 181
        Me.R5S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S12
        '
        Me.R5S12.Location = New System.Drawing.Point(570, 204)
        Me.R5S12.Name = "R5S12"
        Me.R5S12.Size = New System.Drawing.Size(19, 20)
        Me.R5S12.TabIndex = 180
        Me.R5S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5SFscore
        '
        Me.R5SFscore.Location = New System.Drawing.Point(152, 204)
        Me.R5SFscore.Name = "R5SFscore"
        Me.R5SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R5SFscore.TabIndex = 179
        '
        'R5Mode
        '
        Me.R5Mode.Location = New System.Drawing.Point(116, 204)
        Me.R5Mode.Name = "R5Mode"
        Me.R5Mode.Size = New System.Drawing.Size(30, 20)
        Me.R5Mode.TabIndex = 178
        '
        'R5S11
        '
        Me.R5S11.Location = New System.Drawing.Point(542, 204)
        Me.R5S11.Name = "R5S11"
        Me.R5S11.Size = New System.Drawing.Size(19, 20)
        Me.R5S11.TabIndex = 177
        Me.R5S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S10
        '
        Me.R5S10.Location = New System.Drawing.Point(514, 204)
        Me.R5S10.Name = "R5S10"
        Me.R5S10.Size = New System.Drawing.Size(19, 20)
        Me.R5S10.TabIndex = 176
        Me.R5S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S9
        '
        Me.R5S9.Location = New System.Drawing.Point(486, 204)
        Me.R5S9.Name = "R5S9"
        Me.R5S9.Size = New System.Drawing.Size(19, 20)
        Me.R5S9.TabIndex = 175
        Me.R5S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S8
        '
        Me.R5S8.Location = New System.Drawing.Point(458, 204)
        Me.R5S8.Name = "R5S8"
        Me.R5S8.Size = New System.Drawing.Size(19, 20)
        Me.R5S8.TabIndex = 174
        Me.R5S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S7
        '
        Me.R5S7.Location = New System.Drawing.Point(430, 204)
        Me.R5S7.Name = "R5S7"
        Me.R5S7.Size = New System.Drawing.Size(19, 20)
        Me.R5S7.TabIndex = 173
        Me.R5S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S6
        '
        Me.R5S6.Location = New System.Drawing.Point(402, 204)
        Me.R5S6.Name = "R5S6"
        Me.R5S6.Size = New System.Drawing.Size(19, 20)
        Me.R5S6.TabIndex = 172
        Me.R5S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S5
        '
        Me.R5S5.Location = New System.Drawing.Point(374, 204)
        Me.R5S5.Name = "R5S5"
        Me.R5S5.Size = New System.Drawing.Size(19, 20)
        Me.R5S5.TabIndex = 171
        Me.R5S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S4
        '
        Me.R5S4.Location = New System.Drawing.Point(346, 204)
        Me.R5S4.Name = "R5S4"
        Me.R5S4.Size = New System.Drawing.Size(19, 20)
        Me.R5S4.TabIndex = 170
        Me.R5S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S3
        '
        Me.R5S3.Location = New System.Drawing.Point(318, 204)
        Me.R5S3.Name = "R5S3"
        Me.R5S3.Size = New System.Drawing.Size(19, 20)
        Me.R5S3.TabIndex = 169
        Me.R5S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S2
        '
        Me.R5S2.Location = New System.Drawing.Point(290, 204)
        Me.R5S2.Name = "R5S2"
        Me.R5S2.Size = New System.Drawing.Size(19, 20)
        Me.R5S2.TabIndex = 168
        Me.R5S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R5S1
        '
        Me.R5S1.Location = New System.Drawing.Point(262, 204)
        Me.R5S1.Name = "R5S1"
        Me.R5S1.Size = New System.Drawing.Size(19, 20)
        Me.R5S1.TabIndex = 167
        Me.R5S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(763, 204)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(46, 20)
        Me.Button5.TabIndex = 166
        Me.Button5.Text = "Open File 1"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'cmbShowR8
        '
        Me.cmbShowR8.FormattingEnabled = True
        Me.cmbShowR8.Location = New System.Drawing.Point(197, 282)
        Me.cmbShowR8.Name = "cmbShowR8"
        Me.cmbShowR8.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR8.TabIndex = 257
        '
        'cmbShowR7
        '
        Me.cmbShowR7.FormattingEnabled = True
        Me.cmbShowR7.Location = New System.Drawing.Point(197, 256)
        Me.cmbShowR7.Name = "cmbShowR7"
        Me.cmbShowR7.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR7.TabIndex = 256
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(763, 282)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(46, 20)
        Me.Button8.TabIndex = 255
        Me.Button8.Text = "Open File 1"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'R8RoundDate
        '
        Me.R8RoundDate.Location = New System.Drawing.Point(38, 283)
        Me.R8RoundDate.Name = "R8RoundDate"
        Me.R8RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R8RoundDate.TabIndex = 254
        '
        'R8S18
        '
        Me.R8S18.Location = New System.Drawing.Point(738, 283)
        Me.R8S18.Name = "R8S18"
        Me.R8S18.Size = New System.Drawing.Size(19, 20)
        Me.R8S18.TabIndex = 253
        Me.R8S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S17
        '
        Me.R8S17.Location = New System.Drawing.Point(710, 283)
        Me.R8S17.Name = "R8S17"
        Me.R8S17.Size = New System.Drawing.Size(19, 20)
        Me.R8S17.TabIndex = 252
        Me.R8S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S16
        '
        Me.R8S16.Location = New System.Drawing.Point(682, 283)
        Me.R8S16.Name = "R8S16"
        Me.R8S16.Size = New System.Drawing.Size(19, 20)
        Me.R8S16.TabIndex = 251
        Me.R8S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S15
        '
        Me.R8S15.Location = New System.Drawing.Point(654, 283)
        Me.R8S15.Name = "R8S15"
        Me.R8S15.Size = New System.Drawing.Size(19, 20)
        Me.R8S15.TabIndex = 250
        Me.R8S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S14
        '
        Me.R8S14.Location = New System.Drawing.Point(626, 283)
        Me.R8S14.Name = "R8S14"
        Me.R8S14.Size = New System.Drawing.Size(19, 20)
        Me.R8S14.TabIndex = 249
        Me.R8S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S13
        '
        Me.R8S13.Location = New System.Drawing.Point(598, 283)
        Me.R8S13.Name = "R8S13"
        Me.R8S13.Size = New System.Drawing.Size(19, 20)
        Me.R8S13.TabIndex = 248
        Me.R8S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S12
        '
        Me.R8S12.Location = New System.Drawing.Point(570, 283)
        Me.R8S12.Name = "R8S12"
        Me.R8S12.Size = New System.Drawing.Size(19, 20)
        Me.R8S12.TabIndex = 247
        Me.R8S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8SFscore
        '
        Me.R8SFscore.Location = New System.Drawing.Point(152, 283)
        Me.R8SFscore.Name = "R8SFscore"
        Me.R8SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R8SFscore.TabIndex = 246
        '
        'R8Mode
        '
        Me.R8Mode.Location = New System.Drawing.Point(116, 283)
        Me.R8Mode.Name = "R8Mode"
        Me.R8Mode.Size = New System.Drawing.Size(30, 20)
        Me.R8Mode.TabIndex = 245
        '
        'R8S11
        '
        Me.R8S11.Location = New System.Drawing.Point(542, 283)
        Me.R8S11.Name = "R8S11"
        Me.R8S11.Size = New System.Drawing.Size(19, 20)
        Me.R8S11.TabIndex = 244
        Me.R8S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S10
        '
        Me.R8S10.Location = New System.Drawing.Point(514, 283)
        Me.R8S10.Name = "R8S10"
        Me.R8S10.Size = New System.Drawing.Size(19, 20)
        Me.R8S10.TabIndex = 243
        Me.R8S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S9
        '
        Me.R8S9.Location = New System.Drawing.Point(486, 283)
        Me.R8S9.Name = "R8S9"
        Me.R8S9.Size = New System.Drawing.Size(19, 20)
        Me.R8S9.TabIndex = 242
        Me.R8S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S8
        '
        Me.R8S8.Location = New System.Drawing.Point(458, 283)
        Me.R8S8.Name = "R8S8"
        Me.R8S8.Size = New System.Drawing.Size(19, 20)
        Me.R8S8.TabIndex = 241
        Me.R8S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S7
        '
        Me.R8S7.Location = New System.Drawing.Point(430, 283)
        Me.R8S7.Name = "R8S7"
        Me.R8S7.Size = New System.Drawing.Size(19, 20)
        Me.R8S7.TabIndex = 240
        Me.R8S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S6
        '
        Me.R8S6.Location = New System.Drawing.Point(402, 283)
        Me.R8S6.Name = "R8S6"
        Me.R8S6.Size = New System.Drawing.Size(19, 20)
        Me.R8S6.TabIndex = 239
        Me.R8S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S5
        '
        Me.R8S5.Location = New System.Drawing.Point(374, 283)
        Me.R8S5.Name = "R8S5"
        Me.R8S5.Size = New System.Drawing.Size(19, 20)
        Me.R8S5.TabIndex = 238
        Me.R8S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S4
        '
        Me.R8S4.Location = New System.Drawing.Point(346, 283)
        Me.R8S4.Name = "R8S4"
        Me.R8S4.Size = New System.Drawing.Size(19, 20)
        Me.R8S4.TabIndex = 237
        Me.R8S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S3
        '
        Me.R8S3.Location = New System.Drawing.Point(318, 283)
        Me.R8S3.Name = "R8S3"
        Me.R8S3.Size = New System.Drawing.Size(19, 20)
        Me.R8S3.TabIndex = 236
        Me.R8S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S2
        '
        Me.R8S2.Location = New System.Drawing.Point(290, 283)
        Me.R8S2.Name = "R8S2"
        Me.R8S2.Size = New System.Drawing.Size(19, 20)
        Me.R8S2.TabIndex = 235
        Me.R8S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R8S1
        '
        Me.R8S1.Location = New System.Drawing.Point(262, 283)
        Me.R8S1.Name = "R8S1"
        Me.R8S1.Size = New System.Drawing.Size(19, 20)
        Me.R8S1.TabIndex = 234
        Me.R8S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7RoundDate
        '
        Me.R7RoundDate.Location = New System.Drawing.Point(38, 257)
        Me.R7RoundDate.Name = "R7RoundDate"
        Me.R7RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R7RoundDate.TabIndex = 233
        '
        'R7S18
        '
        Me.R7S18.Location = New System.Drawing.Point(738, 257)
        Me.R7S18.Name = "R7S18"
        Me.R7S18.Size = New System.Drawing.Size(19, 20)
        Me.R7S18.TabIndex = 232
        Me.R7S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S17
        '
        Me.R7S17.Location = New System.Drawing.Point(710, 257)
        Me.R7S17.Name = "R7S17"
        Me.R7S17.Size = New System.Drawing.Size(19, 20)
        Me.R7S17.TabIndex = 231
        Me.R7S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S16
        '
        Me.R7S16.Location = New System.Drawing.Point(682, 257)
        Me.R7S16.Name = "R7S16"
        Me.R7S16.Size = New System.Drawing.Size(19, 20)
        Me.R7S16.TabIndex = 230
        Me.R7S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S15
        '
        Me.R7S15.Location = New System.Drawing.Point(654, 257)
        Me.R7S15.Name = "R7S15"
        Me.R7S15.Size = New System.Drawing.Size(19, 20)
        Me.R7S15.TabIndex = 229
        Me.R7S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S14
        '
        Me.R7S14.Location = New System.Drawing.Point(626, 257)
        Me.R7S14.Name = "R7S14"
        Me.R7S14.Size = New System.Drawing.Size(19, 20)
        Me.R7S14.TabIndex = 228
        Me.R7S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S13
        '
        Me.R7S13.Location = New System.Drawing.Point(598, 257)
        Me.R7S13.Name = "R7S13"
        Me.R7S13.Size = New System.Drawing.Size(19, 20)
        Me.R7S13.TabIndex = 227
        Me.R7S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S12
        '
        Me.R7S12.Location = New System.Drawing.Point(570, 257)
        Me.R7S12.Name = "R7S12"
        Me.R7S12.Size = New System.Drawing.Size(19, 20)
        Me.R7S12.TabIndex = 226
        Me.R7S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7SFscore
        '
        Me.R7SFscore.Location = New System.Drawing.Point(152, 257)
        Me.R7SFscore.Name = "R7SFscore"
        Me.R7SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R7SFscore.TabIndex = 225
        '
        'R7Mode
        '
        Me.R7Mode.Location = New System.Drawing.Point(116, 257)
        Me.R7Mode.Name = "R7Mode"
        Me.R7Mode.Size = New System.Drawing.Size(30, 20)
        Me.R7Mode.TabIndex = 224
        '
        'R7S11
        '
        Me.R7S11.Location = New System.Drawing.Point(542, 257)
        Me.R7S11.Name = "R7S11"
        Me.R7S11.Size = New System.Drawing.Size(19, 20)
        Me.R7S11.TabIndex = 223
        Me.R7S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S10
        '
        Me.R7S10.Location = New System.Drawing.Point(514, 257)
        Me.R7S10.Name = "R7S10"
        Me.R7S10.Size = New System.Drawing.Size(19, 20)
        Me.R7S10.TabIndex = 222
        Me.R7S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S9
        '
        Me.R7S9.Location = New System.Drawing.Point(486, 257)
        Me.R7S9.Name = "R7S9"
        Me.R7S9.Size = New System.Drawing.Size(19, 20)
        Me.R7S9.TabIndex = 221
        Me.R7S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S8
        '
        Me.R7S8.Location = New System.Drawing.Point(458, 257)
        Me.R7S8.Name = "R7S8"
        Me.R7S8.Size = New System.Drawing.Size(19, 20)
        Me.R7S8.TabIndex = 220
        Me.R7S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S7
        '
        Me.R7S7.Location = New System.Drawing.Point(430, 257)
        Me.R7S7.Name = "R7S7"
        Me.R7S7.Size = New System.Drawing.Size(19, 20)
        Me.R7S7.TabIndex = 219
        Me.R7S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S6
        '
        Me.R7S6.Location = New System.Drawing.Point(402, 257)
        Me.R7S6.Name = "R7S6"
        Me.R7S6.Size = New System.Drawing.Size(19, 20)
        Me.R7S6.TabIndex = 218
        Me.R7S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S5
        '
        Me.R7S5.Location = New System.Drawing.Point(374, 257)
        Me.R7S5.Name = "R7S5"
        Me.R7S5.Size = New System.Drawing.Size(19, 20)
        Me.R7S5.TabIndex = 217
        Me.R7S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S4
        '
        Me.R7S4.Location = New System.Drawing.Point(346, 257)
        Me.R7S4.Name = "R7S4"
        Me.R7S4.Size = New System.Drawing.Size(19, 20)
        Me.R7S4.TabIndex = 216
        Me.R7S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S3
        '
        Me.R7S3.Location = New System.Drawing.Point(318, 257)
        Me.R7S3.Name = "R7S3"
        Me.R7S3.Size = New System.Drawing.Size(19, 20)
        Me.R7S3.TabIndex = 215
        Me.R7S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S2
        '
        Me.R7S2.Location = New System.Drawing.Point(290, 257)
        Me.R7S2.Name = "R7S2"
        Me.R7S2.Size = New System.Drawing.Size(19, 20)
        Me.R7S2.TabIndex = 214
        Me.R7S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R7S1
        '
        Me.R7S1.Location = New System.Drawing.Point(262, 257)
        Me.R7S1.Name = "R7S1"
        Me.R7S1.Size = New System.Drawing.Size(19, 20)
        Me.R7S1.TabIndex = 213
        Me.R7S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(763, 257)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(46, 20)
        Me.Button7.TabIndex = 212
        Me.Button7.Text = "Open File 1"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cmbShowR10
        '
        Me.cmbShowR10.FormattingEnabled = True
        Me.cmbShowR10.Location = New System.Drawing.Point(197, 335)
        Me.cmbShowR10.Name = "cmbShowR10"
        Me.cmbShowR10.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR10.TabIndex = 303
        '
        'cmbShowR9
        '
        Me.cmbShowR9.FormattingEnabled = True
        Me.cmbShowR9.Location = New System.Drawing.Point(197, 309)
        Me.cmbShowR9.Name = "cmbShowR9"
        Me.cmbShowR9.Size = New System.Drawing.Size(57, 21)
        Me.cmbShowR9.TabIndex = 302
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(763, 335)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(46, 20)
        Me.Button10.TabIndex = 301
        Me.Button10.Text = "Open File 1"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'R10RoundDate
        '
        Me.R10RoundDate.Location = New System.Drawing.Point(38, 336)
        Me.R10RoundDate.Name = "R10RoundDate"
        Me.R10RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R10RoundDate.TabIndex = 300
        '
        'R10S18
        '
        Me.R10S18.Location = New System.Drawing.Point(738, 336)
        Me.R10S18.Name = "R10S18"
        Me.R10S18.Size = New System.Drawing.Size(19, 20)
        Me.R10S18.TabIndex = 299
        Me.R10S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S17
        '
        Me.R10S17.Location = New System.Drawing.Point(710, 336)
        Me.R10S17.Name = "R10S17"
        Me.R10S17.Size = New System.Drawing.Size(19, 20)
        Me.R10S17.TabIndex = 298
        Me.R10S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S16
        '
        Me.R10S16.Location = New System.Drawing.Point(682, 336)
        Me.R10S16.Name = "R10S16"
        Me.R10S16.Size = New System.Drawing.Size(19, 20)
        Me.R10S16.TabIndex = 297
        Me.R10S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S15
        '
        Me.R10S15.Location = New System.Drawing.Point(654, 336)
        Me.R10S15.Name = "R10S15"
        Me.R10S15.Size = New System.Drawing.Size(19, 20)
        Me.R10S15.TabIndex = 296
        Me.R10S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S14
        '
        Me.R10S14.Location = New System.Drawing.Point(626, 336)
        Me.R10S14.Name = "R10S14"
        Me.R10S14.Size = New System.Drawing.Size(19, 20)
        Me.R10S14.TabIndex = 295
        Me.R10S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S13
        '
        Me.R10S13.Location = New System.Drawing.Point(598, 336)
        Me.R10S13.Name = "R10S13"
        Me.R10S13.Size = New System.Drawing.Size(19, 20)
        Me.R10S13.TabIndex = 294
        Me.R10S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S12
        '
        Me.R10S12.Location = New System.Drawing.Point(570, 336)
        Me.R10S12.Name = "R10S12"
        Me.R10S12.Size = New System.Drawing.Size(19, 20)
        Me.R10S12.TabIndex = 293
        Me.R10S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10SFscore
        '
        Me.R10SFscore.Location = New System.Drawing.Point(152, 336)
        Me.R10SFscore.Name = "R10SFscore"
        Me.R10SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R10SFscore.TabIndex = 292
        '
        'R10Mode
        '
        Me.R10Mode.Location = New System.Drawing.Point(116, 336)
        Me.R10Mode.Name = "R10Mode"
        Me.R10Mode.Size = New System.Drawing.Size(30, 20)
        Me.R10Mode.TabIndex = 291
        '
        'R10S11
        '
        Me.R10S11.Location = New System.Drawing.Point(542, 336)
        Me.R10S11.Name = "R10S11"
        Me.R10S11.Size = New System.Drawing.Size(19, 20)
        Me.R10S11.TabIndex = 290
        Me.R10S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S10
        '
        Me.R10S10.Location = New System.Drawing.Point(514, 336)
        Me.R10S10.Name = "R10S10"
        Me.R10S10.Size = New System.Drawing.Size(19, 20)
        Me.R10S10.TabIndex = 289
        Me.R10S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S9
        '
        Me.R10S9.Location = New System.Drawing.Point(486, 336)
        Me.R10S9.Name = "R10S9"
        Me.R10S9.Size = New System.Drawing.Size(19, 20)
        Me.R10S9.TabIndex = 288
        Me.R10S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S8
        '
        Me.R10S8.Location = New System.Drawing.Point(458, 336)
        Me.R10S8.Name = "R10S8"
        Me.R10S8.Size = New System.Drawing.Size(19, 20)
        Me.R10S8.TabIndex = 287
        Me.R10S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S7
        '
        Me.R10S7.Location = New System.Drawing.Point(430, 336)
        Me.R10S7.Name = "R10S7"
        Me.R10S7.Size = New System.Drawing.Size(19, 20)
        Me.R10S7.TabIndex = 286
        Me.R10S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S6
        '
        Me.R10S6.Location = New System.Drawing.Point(402, 336)
        Me.R10S6.Name = "R10S6"
        Me.R10S6.Size = New System.Drawing.Size(19, 20)
        Me.R10S6.TabIndex = 285
        Me.R10S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S5
        '
        Me.R10S5.Location = New System.Drawing.Point(374, 336)
        Me.R10S5.Name = "R10S5"
        Me.R10S5.Size = New System.Drawing.Size(19, 20)
        Me.R10S5.TabIndex = 284
        Me.R10S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S4
        '
        Me.R10S4.Location = New System.Drawing.Point(346, 336)
        Me.R10S4.Name = "R10S4"
        Me.R10S4.Size = New System.Drawing.Size(19, 20)
        Me.R10S4.TabIndex = 283
        Me.R10S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S3
        '
        Me.R10S3.Location = New System.Drawing.Point(318, 336)
        Me.R10S3.Name = "R10S3"
        Me.R10S3.Size = New System.Drawing.Size(19, 20)
        Me.R10S3.TabIndex = 282
        Me.R10S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S2
        '
        Me.R10S2.Location = New System.Drawing.Point(290, 336)
        Me.R10S2.Name = "R10S2"
        Me.R10S2.Size = New System.Drawing.Size(19, 20)
        Me.R10S2.TabIndex = 281
        Me.R10S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R10S1
        '
        Me.R10S1.Location = New System.Drawing.Point(262, 336)
        Me.R10S1.Name = "R10S1"
        Me.R10S1.Size = New System.Drawing.Size(19, 20)
        Me.R10S1.TabIndex = 280
        Me.R10S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9RoundDate
        '
        Me.R9RoundDate.Location = New System.Drawing.Point(38, 310)
        Me.R9RoundDate.Name = "R9RoundDate"
        Me.R9RoundDate.Size = New System.Drawing.Size(72, 20)
        Me.R9RoundDate.TabIndex = 279
        '
        'R9S18
        '
        Me.R9S18.Location = New System.Drawing.Point(738, 310)
        Me.R9S18.Name = "R9S18"
        Me.R9S18.Size = New System.Drawing.Size(19, 20)
        Me.R9S18.TabIndex = 278
        Me.R9S18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S17
        '
        Me.R9S17.Location = New System.Drawing.Point(710, 310)
        Me.R9S17.Name = "R9S17"
        Me.R9S17.Size = New System.Drawing.Size(19, 20)
        Me.R9S17.TabIndex = 277
        Me.R9S17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S16
        '
        Me.R9S16.Location = New System.Drawing.Point(682, 310)
        Me.R9S16.Name = "R9S16"
        Me.R9S16.Size = New System.Drawing.Size(19, 20)
        Me.R9S16.TabIndex = 276
        Me.R9S16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S15
        '
        Me.R9S15.Location = New System.Drawing.Point(654, 310)
        Me.R9S15.Name = "R9S15"
        Me.R9S15.Size = New System.Drawing.Size(19, 20)
        Me.R9S15.TabIndex = 275
        Me.R9S15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S14
        '
        Me.R9S14.Location = New System.Drawing.Point(626, 310)
        Me.R9S14.Name = "R9S14"
        Me.R9S14.Size = New System.Drawing.Size(19, 20)
        Me.R9S14.TabIndex = 274
        Me.R9S14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S13
        '
        Me.R9S13.Location = New System.Drawing.Point(598, 310)
        Me.R9S13.Name = "R9S13"
        Me.R9S13.Size = New System.Drawing.Size(19, 20)
        Me.R9S13.TabIndex = 273
        Me.R9S13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S12
        '
        Me.R9S12.Location = New System.Drawing.Point(570, 310)
        Me.R9S12.Name = "R9S12"
        Me.R9S12.Size = New System.Drawing.Size(19, 20)
        Me.R9S12.TabIndex = 272
        Me.R9S12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9SFscore
        '
        Me.R9SFscore.Location = New System.Drawing.Point(152, 310)
        Me.R9SFscore.Name = "R9SFscore"
        Me.R9SFscore.Size = New System.Drawing.Size(39, 20)
        Me.R9SFscore.TabIndex = 271
        '
        'R9Mode
        '
        Me.R9Mode.Location = New System.Drawing.Point(116, 310)
        Me.R9Mode.Name = "R9Mode"
        Me.R9Mode.Size = New System.Drawing.Size(30, 20)
        Me.R9Mode.TabIndex = 270
        '
        'R9S11
        '
        Me.R9S11.Location = New System.Drawing.Point(542, 310)
        Me.R9S11.Name = "R9S11"
        Me.R9S11.Size = New System.Drawing.Size(19, 20)
        Me.R9S11.TabIndex = 269
        Me.R9S11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S10
        '
        Me.R9S10.Location = New System.Drawing.Point(514, 310)
        Me.R9S10.Name = "R9S10"
        Me.R9S10.Size = New System.Drawing.Size(19, 20)
        Me.R9S10.TabIndex = 268
        Me.R9S10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S9
        '
        Me.R9S9.Location = New System.Drawing.Point(486, 310)
        Me.R9S9.Name = "R9S9"
        Me.R9S9.Size = New System.Drawing.Size(19, 20)
        Me.R9S9.TabIndex = 267
        Me.R9S9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S8
        '
        Me.R9S8.Location = New System.Drawing.Point(458, 310)
        Me.R9S8.Name = "R9S8"
        Me.R9S8.Size = New System.Drawing.Size(19, 20)
        Me.R9S8.TabIndex = 266
        Me.R9S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S7
        '
        Me.R9S7.Location = New System.Drawing.Point(430, 310)
        Me.R9S7.Name = "R9S7"
        Me.R9S7.Size = New System.Drawing.Size(19, 20)
        Me.R9S7.TabIndex = 265
        Me.R9S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S6
        '
        Me.R9S6.Location = New System.Drawing.Point(402, 310)
        Me.R9S6.Name = "R9S6"
        Me.R9S6.Size = New System.Drawing.Size(19, 20)
        Me.R9S6.TabIndex = 264
        Me.R9S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S5
        '
        Me.R9S5.Location = New System.Drawing.Point(374, 310)
        Me.R9S5.Name = "R9S5"
        Me.R9S5.Size = New System.Drawing.Size(19, 20)
        Me.R9S5.TabIndex = 263
        Me.R9S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S4
        '
        Me.R9S4.Location = New System.Drawing.Point(346, 310)
        Me.R9S4.Name = "R9S4"
        Me.R9S4.Size = New System.Drawing.Size(19, 20)
        Me.R9S4.TabIndex = 262
        Me.R9S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S3
        '
        Me.R9S3.Location = New System.Drawing.Point(318, 310)
        Me.R9S3.Name = "R9S3"
        Me.R9S3.Size = New System.Drawing.Size(19, 20)
        Me.R9S3.TabIndex = 261
        Me.R9S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S2
        '
        Me.R9S2.Location = New System.Drawing.Point(290, 310)
        Me.R9S2.Name = "R9S2"
        Me.R9S2.Size = New System.Drawing.Size(19, 20)
        Me.R9S2.TabIndex = 260
        Me.R9S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R9S1
        '
        Me.R9S1.Location = New System.Drawing.Point(262, 310)
        Me.R9S1.Name = "R9S1"
        Me.R9S1.Size = New System.Drawing.Size(19, 20)
        Me.R9S1.TabIndex = 259
        Me.R9S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(763, 310)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(46, 20)
        Me.Button9.TabIndex = 258
        Me.Button9.Text = "Open File 1"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(17, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 304
        Me.Label21.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 305
        Me.Label22.Text = "2"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 154)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 306
        Me.Label23.Text = "3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 307
        Me.Label24.Text = "4"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(17, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 308
        Me.Label25.Text = "5"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 232)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 309
        Me.Label26.Text = "6"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(17, 259)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 310
        Me.Label27.Text = "7"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 286)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 311
        Me.Label28.Text = "8"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 313)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 312
        Me.Label29.Text = "9"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(11, 338)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 313
        Me.Label30.Text = "10"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Green
        Me.Label31.Location = New System.Drawing.Point(27, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(464, 33)
        Me.Label31.TabIndex = 314
        Me.Label31.Text = "GOLFscorer:  Round Analysis Tool"
        '
        'OpenFD3
        '
        '
        'OpenFD4
        '
        '
        'OpenFD5
        '
        '
        'OpenFD6
        '
        '
        'OpenFD7
        '
        '
        'OpenFD8
        '
        '
        'OpenFD9
        '
        '
        'OpenFD10
        '
        '
        'ToolTip3
        '
        Me.ToolTip3.AutomaticDelay = 100
        Me.ToolTip3.AutoPopDelay = 5000
        Me.ToolTip3.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip3.InitialDelay = 100
        Me.ToolTip3.IsBalloon = True
        Me.ToolTip3.ReshowDelay = 20
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip4
        '
        Me.ToolTip4.AutomaticDelay = 100
        Me.ToolTip4.AutoPopDelay = 5000
        Me.ToolTip4.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip4.InitialDelay = 100
        Me.ToolTip4.IsBalloon = True
        Me.ToolTip4.ReshowDelay = 20
        Me.ToolTip4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip4.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip5
        '
        Me.ToolTip5.AutomaticDelay = 100
        Me.ToolTip5.AutoPopDelay = 5000
        Me.ToolTip5.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip5.InitialDelay = 100
        Me.ToolTip5.IsBalloon = True
        Me.ToolTip5.ReshowDelay = 20
        Me.ToolTip5.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip5.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip6
        '
        Me.ToolTip6.AutomaticDelay = 100
        Me.ToolTip6.AutoPopDelay = 5000
        Me.ToolTip6.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip6.InitialDelay = 100
        Me.ToolTip6.IsBalloon = True
        Me.ToolTip6.ReshowDelay = 20
        Me.ToolTip6.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip6.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip7
        '
        Me.ToolTip7.AutomaticDelay = 100
        Me.ToolTip7.AutoPopDelay = 5000
        Me.ToolTip7.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip7.InitialDelay = 100
        Me.ToolTip7.IsBalloon = True
        Me.ToolTip7.ReshowDelay = 20
        Me.ToolTip7.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip7.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip8
        '
        Me.ToolTip8.AutomaticDelay = 100
        Me.ToolTip8.AutoPopDelay = 5000
        Me.ToolTip8.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip8.InitialDelay = 100
        Me.ToolTip8.IsBalloon = True
        Me.ToolTip8.ReshowDelay = 20
        Me.ToolTip8.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip8.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip9
        '
        Me.ToolTip9.AutomaticDelay = 100
        Me.ToolTip9.AutoPopDelay = 5000
        Me.ToolTip9.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip9.InitialDelay = 100
        Me.ToolTip9.IsBalloon = True
        Me.ToolTip9.ReshowDelay = 20
        Me.ToolTip9.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip9.ToolTipTitle = "Round #2 Data"
        '
        'ToolTip10
        '
        Me.ToolTip10.AutomaticDelay = 100
        Me.ToolTip10.AutoPopDelay = 5000
        Me.ToolTip10.BackColor = System.Drawing.SystemColors.Highlight
        Me.ToolTip10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip10.InitialDelay = 100
        Me.ToolTip10.IsBalloon = True
        Me.ToolTip10.ReshowDelay = 20
        Me.ToolTip10.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip10.ToolTipTitle = "Round #2 Data"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(204, 82)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 316
        Me.Label33.Text = "Show"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(651, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 13)
        Me.Label34.TabIndex = 317
        Me.Label34.Text = "strokes : On HCP (2 SF points)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Red
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label35.Location = New System.Drawing.Point(651, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(161, 13)
        Me.Label35.TabIndex = 318
        Me.Label35.Text = "strokes : Below HCP (1 SF point)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Green
        Me.Label36.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label36.Location = New System.Drawing.Point(651, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(195, 13)
        Me.Label36.TabIndex = 319
        Me.Label36.Text = "strokes : Better then HCP (>2 SF points)"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(761, 374)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 24)
        Me.btnExit.TabIndex = 320
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.attach
        Me.PictureBox1.Location = New System.Drawing.Point(815, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox1.TabIndex = 321
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.attach
        Me.PictureBox2.Location = New System.Drawing.Point(815, 126)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox2.TabIndex = 322
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.attach
        Me.PictureBox3.Location = New System.Drawing.Point(815, 152)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox3.TabIndex = 323
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.attach
        Me.PictureBox4.Location = New System.Drawing.Point(815, 178)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox4.TabIndex = 324
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.attach
        Me.PictureBox5.Location = New System.Drawing.Point(815, 204)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox5.TabIndex = 325
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.attach
        Me.PictureBox6.Location = New System.Drawing.Point(815, 230)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox6.TabIndex = 326
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.attach
        Me.PictureBox7.Location = New System.Drawing.Point(815, 256)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox7.TabIndex = 327
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.attach
        Me.PictureBox8.Location = New System.Drawing.Point(815, 282)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox8.TabIndex = 328
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.attach
        Me.PictureBox9.Location = New System.Drawing.Point(815, 308)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox9.TabIndex = 329
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.attach
        Me.PictureBox10.Location = New System.Drawing.Point(815, 334)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox10.TabIndex = 330
        Me.PictureBox10.TabStop = False
        '
        'About
        '
        Me.About.Location = New System.Drawing.Point(682, 374)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(75, 24)
        Me.About.TabIndex = 331
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.Location = New System.Drawing.Point(651, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(161, 13)
        Me.Label32.TabIndex = 332
        Me.Label32.Text = "strokes : Below HCP (0 SF point)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(851, 405)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmbShowR10)
        Me.Controls.Add(Me.cmbShowR9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.R10RoundDate)
        Me.Controls.Add(Me.R10S18)
        Me.Controls.Add(Me.R10S17)
        Me.Controls.Add(Me.R10S16)
        Me.Controls.Add(Me.R10S15)
        Me.Controls.Add(Me.R10S14)
        Me.Controls.Add(Me.R10S13)
        Me.Controls.Add(Me.R10S12)
        Me.Controls.Add(Me.R10SFscore)
        Me.Controls.Add(Me.R10Mode)
        Me.Controls.Add(Me.R10S11)
        Me.Controls.Add(Me.R10S10)
        Me.Controls.Add(Me.R10S9)
        Me.Controls.Add(Me.R10S8)
        Me.Controls.Add(Me.R10S7)
        Me.Controls.Add(Me.R10S6)
        Me.Controls.Add(Me.R10S5)
        Me.Controls.Add(Me.R10S4)
        Me.Controls.Add(Me.R10S3)
        Me.Controls.Add(Me.R10S2)
        Me.Controls.Add(Me.R10S1)
        Me.Controls.Add(Me.R9RoundDate)
        Me.Controls.Add(Me.R9S18)
        Me.Controls.Add(Me.R9S17)
        Me.Controls.Add(Me.R9S16)
        Me.Controls.Add(Me.R9S15)
        Me.Controls.Add(Me.R9S14)
        Me.Controls.Add(Me.R9S13)
        Me.Controls.Add(Me.R9S12)
        Me.Controls.Add(Me.R9SFscore)
        Me.Controls.Add(Me.R9Mode)
        Me.Controls.Add(Me.R9S11)
        Me.Controls.Add(Me.R9S10)
        Me.Controls.Add(Me.R9S9)
        Me.Controls.Add(Me.R9S8)
        Me.Controls.Add(Me.R9S7)
        Me.Controls.Add(Me.R9S6)
        Me.Controls.Add(Me.R9S5)
        Me.Controls.Add(Me.R9S4)
        Me.Controls.Add(Me.R9S3)
        Me.Controls.Add(Me.R9S2)
        Me.Controls.Add(Me.R9S1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.cmbShowR8)
        Me.Controls.Add(Me.cmbShowR7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.R8RoundDate)
        Me.Controls.Add(Me.R8S18)
        Me.Controls.Add(Me.R8S17)
        Me.Controls.Add(Me.R8S16)
        Me.Controls.Add(Me.R8S15)
        Me.Controls.Add(Me.R8S14)
        Me.Controls.Add(Me.R8S13)
        Me.Controls.Add(Me.R8S12)
        Me.Controls.Add(Me.R8SFscore)
        Me.Controls.Add(Me.R8Mode)
        Me.Controls.Add(Me.R8S11)
        Me.Controls.Add(Me.R8S10)
        Me.Controls.Add(Me.R8S9)
        Me.Controls.Add(Me.R8S8)
        Me.Controls.Add(Me.R8S7)
        Me.Controls.Add(Me.R8S6)
        Me.Controls.Add(Me.R8S5)
        Me.Controls.Add(Me.R8S4)
        Me.Controls.Add(Me.R8S3)
        Me.Controls.Add(Me.R8S2)
        Me.Controls.Add(Me.R8S1)
        Me.Controls.Add(Me.R7RoundDate)
        Me.Controls.Add(Me.R7S18)
        Me.Controls.Add(Me.R7S17)
        Me.Controls.Add(Me.R7S16)
        Me.Controls.Add(Me.R7S15)
        Me.Controls.Add(Me.R7S14)
        Me.Controls.Add(Me.R7S13)
        Me.Controls.Add(Me.R7S12)
        Me.Controls.Add(Me.R7SFscore)
        Me.Controls.Add(Me.R7Mode)
        Me.Controls.Add(Me.R7S11)
        Me.Controls.Add(Me.R7S10)
        Me.Controls.Add(Me.R7S9)
        Me.Controls.Add(Me.R7S8)
        Me.Controls.Add(Me.R7S7)
        Me.Controls.Add(Me.R7S6)
        Me.Controls.Add(Me.R7S5)
        Me.Controls.Add(Me.R7S4)
        Me.Controls.Add(Me.R7S3)
        Me.Controls.Add(Me.R7S2)
        Me.Controls.Add(Me.R7S1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cmbShowR6)
        Me.Controls.Add(Me.cmbShowR5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.R6RoundDate)
        Me.Controls.Add(Me.R6S18)
        Me.Controls.Add(Me.R6S17)
        Me.Controls.Add(Me.R6S16)
        Me.Controls.Add(Me.R6S15)
        Me.Controls.Add(Me.R6S14)
        Me.Controls.Add(Me.R6S13)
        Me.Controls.Add(Me.R6S12)
        Me.Controls.Add(Me.R6SFscore)
        Me.Controls.Add(Me.R6Mode)
        Me.Controls.Add(Me.R6S11)
        Me.Controls.Add(Me.R6S10)
        Me.Controls.Add(Me.R6S9)
        Me.Controls.Add(Me.R6S8)
        Me.Controls.Add(Me.R6S7)
        Me.Controls.Add(Me.R6S6)
        Me.Controls.Add(Me.R6S5)
        Me.Controls.Add(Me.R6S4)
        Me.Controls.Add(Me.R6S3)
        Me.Controls.Add(Me.R6S2)
        Me.Controls.Add(Me.R6S1)
        Me.Controls.Add(Me.R5RoundDate)
        Me.Controls.Add(Me.R5S18)
        Me.Controls.Add(Me.R5S17)
        Me.Controls.Add(Me.R5S16)
        Me.Controls.Add(Me.R5S15)
        Me.Controls.Add(Me.R5S14)
        Me.Controls.Add(Me.R5S13)
        Me.Controls.Add(Me.R5S12)
        Me.Controls.Add(Me.R5SFscore)
        Me.Controls.Add(Me.R5Mode)
        Me.Controls.Add(Me.R5S11)
        Me.Controls.Add(Me.R5S10)
        Me.Controls.Add(Me.R5S9)
        Me.Controls.Add(Me.R5S8)
        Me.Controls.Add(Me.R5S7)
        Me.Controls.Add(Me.R5S6)
        Me.Controls.Add(Me.R5S5)
        Me.Controls.Add(Me.R5S4)
        Me.Controls.Add(Me.R5S3)
        Me.Controls.Add(Me.R5S2)
        Me.Controls.Add(Me.R5S1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.cmbShowR4)
        Me.Controls.Add(Me.cmbShowR3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.R4RoundDate)
        Me.Controls.Add(Me.R4S18)
        Me.Controls.Add(Me.R4S17)
        Me.Controls.Add(Me.R4S16)
        Me.Controls.Add(Me.R4S15)
        Me.Controls.Add(Me.R4S14)
        Me.Controls.Add(Me.R4S13)
        Me.Controls.Add(Me.R4S12)
        Me.Controls.Add(Me.R4SFscore)
        Me.Controls.Add(Me.R4Mode)
        Me.Controls.Add(Me.R4S11)
        Me.Controls.Add(Me.R4S10)
        Me.Controls.Add(Me.R4S9)
        Me.Controls.Add(Me.R4S8)
        Me.Controls.Add(Me.R4S7)
        Me.Controls.Add(Me.R4S6)
        Me.Controls.Add(Me.R4S5)
        Me.Controls.Add(Me.R4S4)
        Me.Controls.Add(Me.R4S3)
        Me.Controls.Add(Me.R4S2)
        Me.Controls.Add(Me.R4S1)
        Me.Controls.Add(Me.R3RoundDate)
        Me.Controls.Add(Me.R3S18)
        Me.Controls.Add(Me.R3S17)
        Me.Controls.Add(Me.R3S16)
        Me.Controls.Add(Me.R3S15)
        Me.Controls.Add(Me.R3S14)
        Me.Controls.Add(Me.R3S13)
        Me.Controls.Add(Me.R3S12)
        Me.Controls.Add(Me.R3SFscore)
        Me.Controls.Add(Me.R3Mode)
        Me.Controls.Add(Me.R3S11)
        Me.Controls.Add(Me.R3S10)
        Me.Controls.Add(Me.R3S9)
        Me.Controls.Add(Me.R3S8)
        Me.Controls.Add(Me.R3S7)
        Me.Controls.Add(Me.R3S6)
        Me.Controls.Add(Me.R3S5)
        Me.Controls.Add(Me.R3S4)
        Me.Controls.Add(Me.R3S3)
        Me.Controls.Add(Me.R3S2)
        Me.Controls.Add(Me.R3S1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbShowR2)
        Me.Controls.Add(Me.cmbShowR1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.R2RoundDate)
        Me.Controls.Add(Me.R2S18)
        Me.Controls.Add(Me.R2S17)
        Me.Controls.Add(Me.R2S16)
        Me.Controls.Add(Me.R2S15)
        Me.Controls.Add(Me.R2S14)
        Me.Controls.Add(Me.R2S13)
        Me.Controls.Add(Me.R2S12)
        Me.Controls.Add(Me.R2SFscore)
        Me.Controls.Add(Me.R2Mode)
        Me.Controls.Add(Me.R2S11)
        Me.Controls.Add(Me.R2S10)
        Me.Controls.Add(Me.R2S9)
        Me.Controls.Add(Me.R2S8)
        Me.Controls.Add(Me.R2S7)
        Me.Controls.Add(Me.R2S6)
        Me.Controls.Add(Me.R2S5)
        Me.Controls.Add(Me.R2S4)
        Me.Controls.Add(Me.R2S3)
        Me.Controls.Add(Me.R2S2)
        Me.Controls.Add(Me.R2S1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.R1RoundDate)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.R1S18)
        Me.Controls.Add(Me.R1S17)
        Me.Controls.Add(Me.R1S16)
        Me.Controls.Add(Me.R1S15)
        Me.Controls.Add(Me.R1S14)
        Me.Controls.Add(Me.R1S13)
        Me.Controls.Add(Me.R1S12)
        Me.Controls.Add(Me.R1SFscore)
        Me.Controls.Add(Me.R1Mode)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.R1S11)
        Me.Controls.Add(Me.R1S10)
        Me.Controls.Add(Me.R1S9)
        Me.Controls.Add(Me.R1S8)
        Me.Controls.Add(Me.R1S7)
        Me.Controls.Add(Me.R1S6)
        Me.Controls.Add(Me.R1S5)
        Me.Controls.Add(Me.R1S4)
        Me.Controls.Add(Me.R1S3)
        Me.Controls.Add(Me.R1S2)
        Me.Controls.Add(Me.R1S1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "GOLFscorer Tool"
        Me.ToolTipForm.SetToolTip(Me, "   x ")
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
