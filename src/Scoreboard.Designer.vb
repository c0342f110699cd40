<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreBoard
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Clname = New System.Windows.Forms.Label
        Me.SFscore = New System.Windows.Forms.Label
        Me.HCP = New System.Windows.Forms.Label
        Me.TBOX = New System.Windows.Forms.Label
        Me.PHCP = New System.Windows.Forms.Label
        Me.Mode = New System.Windows.Forms.Label
        Me.Course = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.player = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.P10 = New System.Windows.Forms.TextBox
        Me.P18 = New System.Windows.Forms.TextBox
        Me.P17 = New System.Windows.Forms.TextBox
        Me.P16 = New System.Windows.Forms.TextBox
        Me.P15 = New System.Windows.Forms.TextBox
        Me.P14 = New System.Windows.Forms.TextBox
        Me.P13 = New System.Windows.Forms.TextBox
        Me.P12 = New System.Windows.Forms.TextBox
        Me.P11 = New System.Windows.Forms.TextBox
        Me.S10 = New System.Windows.Forms.TextBox
        Me.S18 = New System.Windows.Forms.TextBox
        Me.S17 = New System.Windows.Forms.TextBox
        Me.S16 = New System.Windows.Forms.TextBox
        Me.S15 = New System.Windows.Forms.TextBox
        Me.S14 = New System.Windows.Forms.TextBox
        Me.S13 = New System.Windows.Forms.TextBox
        Me.S12 = New System.Windows.Forms.TextBox
        Me.S11 = New System.Windows.Forms.TextBox
        Me.E10 = New System.Windows.Forms.TextBox
        Me.E18 = New System.Windows.Forms.TextBox
        Me.E17 = New System.Windows.Forms.TextBox
        Me.E16 = New System.Windows.Forms.TextBox
        Me.E15 = New System.Windows.Forms.TextBox
        Me.E14 = New System.Windows.Forms.TextBox
        Me.E13 = New System.Windows.Forms.TextBox
        Me.E12 = New System.Windows.Forms.TextBox
        Me.E11 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.PH10 = New System.Windows.Forms.TextBox
        Me.PH18 = New System.Windows.Forms.TextBox
        Me.PH17 = New System.Windows.Forms.TextBox
        Me.PH16 = New System.Windows.Forms.TextBox
        Me.PH15 = New System.Windows.Forms.TextBox
        Me.PH14 = New System.Windows.Forms.TextBox
        Me.PH13 = New System.Windows.Forms.TextBox
        Me.PH12 = New System.Windows.Forms.TextBox
        Me.PH11 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.P1 = New System.Windows.Forms.TextBox
        Me.P9 = New System.Windows.Forms.TextBox
        Me.P8 = New System.Windows.Forms.TextBox
        Me.P7 = New System.Windows.Forms.TextBox
        Me.P6 = New System.Windows.Forms.TextBox
        Me.P5 = New System.Windows.Forms.TextBox
        Me.P4 = New System.Windows.Forms.TextBox
        Me.P3 = New System.Windows.Forms.TextBox
        Me.P2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.S1 = New System.Windows.Forms.TextBox
        Me.S9 = New System.Windows.Forms.TextBox
        Me.S8 = New System.Windows.Forms.TextBox
        Me.S7 = New System.Windows.Forms.TextBox
        Me.S6 = New System.Windows.Forms.TextBox
        Me.S5 = New System.Windows.Forms.TextBox
        Me.S4 = New System.Windows.Forms.TextBox
        Me.S3 = New System.Windows.Forms.TextBox
        Me.S2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.E1 = New System.Windows.Forms.TextBox
        Me.E9 = New System.Windows.Forms.TextBox
        Me.E8 = New System.Windows.Forms.TextBox
        Me.E7 = New System.Windows.Forms.TextBox
        Me.E6 = New System.Windows.Forms.TextBox
        Me.E5 = New System.Windows.Forms.TextBox
        Me.E4 = New System.Windows.Forms.TextBox
        Me.E3 = New System.Windows.Forms.TextBox
        Me.E2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PH1 = New System.Windows.Forms.TextBox
        Me.PH9 = New System.Windows.Forms.TextBox
        Me.PH8 = New System.Windows.Forms.TextBox
        Me.PH7 = New System.Windows.Forms.TextBox
        Me.PH6 = New System.Windows.Forms.TextBox
        Me.PH5 = New System.Windows.Forms.TextBox
        Me.PH4 = New System.Windows.Forms.TextBox
        Me.PH3 = New System.Windows.Forms.TextBox
        Me.PH2 = New System.Windows.Forms.TextBox
        Me.lblRdate = New System.Windows.Forms.Label
        Me.lblRound = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Clname
        '
        Me.Clname.Location = New System.Drawing.Point(20, 25)
        Me.Clname.Name = "Clname"
        Me.Clname.Size = New System.Drawing.Size(228, 16)
        Me.Clname.TabIndex = 284
        Me.Clname.Text = "Clubname"
        Me.Clname.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SFscore
        '
        Me.SFscore.Location = New System.Drawing.Point(88, 277)
        Me.SFscore.Name = "SFscore"
        Me.SFscore.Size = New System.Drawing.Size(45, 18)
        Me.SFscore.TabIndex = 285
        Me.SFscore.Text = "SF"
        '
        'HCP
        '
        Me.HCP.Location = New System.Drawing.Point(119, 245)
        Me.HCP.Name = "HCP"
        Me.HCP.Size = New System.Drawing.Size(39, 18)
        Me.HCP.TabIndex = 286
        Me.HCP.Text = "HCP"
        '
        'TBOX
        '
        Me.TBOX.Location = New System.Drawing.Point(119, 261)
        Me.TBOX.Name = "TBOX"
        Me.TBOX.Size = New System.Drawing.Size(41, 16)
        Me.TBOX.TabIndex = 287
        Me.TBOX.Text = "TBOX"
        '
        'PHCP
        '
        Me.PHCP.Location = New System.Drawing.Point(88, 261)
        Me.PHCP.Name = "PHCP"
        Me.PHCP.Size = New System.Drawing.Size(36, 16)
        Me.PHCP.TabIndex = 288
        Me.PHCP.Text = "PHCP"
        '
        'Mode
        '
        Me.Mode.Location = New System.Drawing.Point(7, 277)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(68, 16)
        Me.Mode.TabIndex = 289
        Me.Mode.Text = "mode"
        '
        'Course
        '
        Me.Course.Location = New System.Drawing.Point(22, 43)
        Me.Course.Name = "Course"
        Me.Course.Size = New System.Drawing.Size(226, 16)
        Me.Course.TabIndex = 290
        Me.Course.Text = "course"
        Me.Course.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(88, 245)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 18)
        Me.Label18.TabIndex = 291
        Me.Label18.Text = "EGA:"
        '
        'player
        '
        Me.player.Location = New System.Drawing.Point(7, 245)
        Me.player.Name = "player"
        Me.player.Size = New System.Drawing.Size(98, 16)
        Me.player.TabIndex = 292
        Me.player.Text = "player"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(227, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 16)
        Me.Label13.TabIndex = 293
        Me.Label13.Text = "Putt"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(200, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 16)
        Me.Label15.TabIndex = 294
        Me.Label15.Text = "Stroke"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(174, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 16)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "extra"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(149, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 19)
        Me.Label17.TabIndex = 296
        Me.Label17.Text = "Par"
        '
        'P10
        '
        Me.P10.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P10.Location = New System.Drawing.Point(228, 78)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(20, 17)
        Me.P10.TabIndex = 368
        '
        'P18
        '
        Me.P18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P18.Location = New System.Drawing.Point(228, 222)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(20, 17)
        Me.P18.TabIndex = 367
        '
        'P17
        '
        Me.P17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P17.Location = New System.Drawing.Point(228, 204)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(20, 17)
        Me.P17.TabIndex = 366
        '
        'P16
        '
        Me.P16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P16.Location = New System.Drawing.Point(228, 186)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(20, 17)
        Me.P16.TabIndex = 365
        '
        'P15
        '
        Me.P15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P15.Location = New System.Drawing.Point(228, 168)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(20, 17)
        Me.P15.TabIndex = 364
        '
        'P14
        '
        Me.P14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P14.Location = New System.Drawing.Point(228, 150)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(20, 17)
        Me.P14.TabIndex = 363
        '
        'P13
        '
        Me.P13.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P13.Location = New System.Drawing.Point(228, 132)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(20, 17)
        Me.P13.TabIndex = 362
        '
        'P12
        '
        Me.P12.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P12.Location = New System.Drawing.Point(228, 114)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(20, 17)
        Me.P12.TabIndex = 361
        '
        'P11
        '
        Me.P11.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P11.Location = New System.Drawing.Point(228, 96)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(20, 17)
        Me.P11.TabIndex = 360
        '
        'S10
        '
        Me.S10.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S10.Location = New System.Drawing.Point(202, 78)
        Me.S10.Name = "S10"
        Me.S10.Size = New System.Drawing.Size(20, 17)
        Me.S10.TabIndex = 359
        '
        'S18
        '
        Me.S18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S18.Location = New System.Drawing.Point(202, 222)
        Me.S18.Name = "S18"
        Me.S18.Size = New System.Drawing.Size(20, 17)
        Me.S18.TabIndex = 358
        '
        'S17
        '
        Me.S17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S17.Location = New System.Drawing.Point(202, 204)
        Me.S17.Name = "S17"
        Me.S17.Size = New System.Drawing.Size(20, 17)
        Me.S17.TabIndex = 357
        '
        'S16
        '
        Me.S16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S16.Location = New System.Drawing.Point(202, 186)
        Me.S16.Name = "S16"
        Me.S16.Size = New System.Drawing.Size(20, 17)
        Me.S16.TabIndex = 356
        '
        'S15
        '
        Me.S15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S15.Location = New System.Drawing.Point(202, 168)
        Me.S15.Name = "S15"
        Me.S15.Size = New System.Drawing.Size(20, 17)
        Me.S15.TabIndex = 355
        '
        'S14
        '
        Me.S14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S14.Location = New System.Drawing.Point(202, 150)
        Me.S14.Name = "S14"
        Me.S14.Size = New System.Drawing.Size(20, 17)
        Me.S14.TabIndex = 354
        '
        'S13
        '
        Me.S13.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S13.Location = New System.Drawing.Point(202, 132)
        Me.S13.Name = "S13"
        Me.S13.Size = New System.Drawing.Size(20, 17)
        Me.S13.TabIndex = 353
        '
        'S12
        '
        Me.S12.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S12.Location = New System.Drawing.Point(202, 114)
        Me.S12.Name = "S12"
        Me.S12.Size = New System.Drawing.Size(20, 17)
        Me.S12.TabIndex = 352
        '
        'S11
        '
        Me.S11.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S11.Location = New System.Drawing.Point(202, 96)
        Me.S11.Name = "S11"
        Me.S11.Size = New System.Drawing.Size(20, 17)
        Me.S11.TabIndex = 351
        '
        'E10
        '
        Me.E10.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E10.Location = New System.Drawing.Point(176, 78)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(20, 17)
        Me.E10.TabIndex = 350
        '
        'E18
        '
        Me.E18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E18.Location = New System.Drawing.Point(176, 222)
        Me.E18.Name = "E18"
        Me.E18.Size = New System.Drawing.Size(20, 17)
        Me.E18.TabIndex = 349
        '
        'E17
        '
        Me.E17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E17.Location = New System.Drawing.Point(176, 204)
        Me.E17.Name = "E17"
        Me.E17.Size = New System.Drawing.Size(20, 17)
        Me.E17.TabIndex = 348
        '
        'E16
        '
        Me.E16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E16.Location = New System.Drawing.Point(176, 186)
        Me.E16.Name = "E16"
        Me.E16.Size = New System.Drawing.Size(20, 17)
        Me.E16.TabIndex = 347
        '
        'E15
        '
        Me.E15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E15.Location = New System.Drawing.Point(176, 168)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(20, 17)
        Me.E15.TabIndex = 346
        '
        'E14
        '
        Me.E14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E14.Location = New System.Drawing.Point(176, 150)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(20, 17)
        Me.E14.TabIndex = 345
        '
        'E13
        '
        Me.E13.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E13.Location = New System.Drawing.Point(176, 132)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(20, 17)
        Me.E13.TabIndex = 344
        '
        'E12
        '
        Me.E12.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E12.Location = New System.Drawing.Point(176, 114)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(20, 17)
        Me.E12.TabIndex = 343
        '
        'E11
        '
        Me.E11.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E11.Location = New System.Drawing.Point(176, 96)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(20, 17)
        Me.E11.TabIndex = 342
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(124, 221)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 16)
        Me.Label20.TabIndex = 369
        Me.Label20.Text = "18"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(124, 203)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 16)
        Me.Label21.TabIndex = 370
        Me.Label21.Text = "17"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(124, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 16)
        Me.Label22.TabIndex = 371
        Me.Label22.Text = "16"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(124, 167)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 16)
        Me.Label23.TabIndex = 372
        Me.Label23.Text = "15"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(124, 149)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 16)
        Me.Label24.TabIndex = 373
        Me.Label24.Text = "14"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(124, 131)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 16)
        Me.Label25.TabIndex = 374
        Me.Label25.Text = "13"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(124, 113)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 16)
        Me.Label26.TabIndex = 375
        Me.Label26.Text = "12"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(124, 95)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 16)
        Me.Label27.TabIndex = 376
        Me.Label27.Text = "11"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(124, 77)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(26, 16)
        Me.Label28.TabIndex = 377
        Me.Label28.Text = "10"
        '
        'PH10
        '
        Me.PH10.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH10.Location = New System.Drawing.Point(150, 78)
        Me.PH10.Name = "PH10"
        Me.PH10.Size = New System.Drawing.Size(20, 17)
        Me.PH10.TabIndex = 341
        '
        'PH18
        '
        Me.PH18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH18.Location = New System.Drawing.Point(150, 222)
        Me.PH18.Name = "PH18"
        Me.PH18.Size = New System.Drawing.Size(20, 17)
        Me.PH18.TabIndex = 340
        '
        'PH17
        '
        Me.PH17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH17.Location = New System.Drawing.Point(150, 204)
        Me.PH17.Name = "PH17"
        Me.PH17.Size = New System.Drawing.Size(20, 17)
        Me.PH17.TabIndex = 339
        '
        'PH16
        '
        Me.PH16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH16.Location = New System.Drawing.Point(150, 186)
        Me.PH16.Name = "PH16"
        Me.PH16.Size = New System.Drawing.Size(20, 17)
        Me.PH16.TabIndex = 338
        '
        'PH15
        '
        Me.PH15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH15.Location = New System.Drawing.Point(150, 168)
        Me.PH15.Name = "PH15"
        Me.PH15.Size = New System.Drawing.Size(20, 17)
        Me.PH15.TabIndex = 337
        '
        'PH14
        '
        Me.PH14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH14.Location = New System.Drawing.Point(150, 150)
        Me.PH14.Name = "PH14"
        Me.PH14.Size = New System.Drawing.Size(20, 17)
        Me.PH14.TabIndex = 336
        '
        'PH13
        '
        Me.PH13.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH13.Location = New System.Drawing.Point(150, 132)
        Me.PH13.Name = "PH13"
        Me.PH13.Size = New System.Drawing.Size(20, 17)
        Me.PH13.TabIndex = 335
        '
        'PH12
        '
        Me.PH12.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH12.Location = New System.Drawing.Point(150, 114)
        Me.PH12.Name = "PH12"
        Me.PH12.Size = New System.Drawing.Size(20, 17)
        Me.PH12.TabIndex = 334
        '
        'PH11
        '
        Me.PH11.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH11.Location = New System.Drawing.Point(150, 96)
        Me.PH11.Name = "PH11"
        Me.PH11.Size = New System.Drawing.Size(20, 17)
        Me.PH11.TabIndex = 333
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(96, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 16)
        Me.Label12.TabIndex = 378
        Me.Label12.Text = "Putt"
        '
        'P1
        '
        Me.P1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P1.Location = New System.Drawing.Point(98, 77)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(20, 17)
        Me.P1.TabIndex = 332
        '
        'P9
        '
        Me.P9.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P9.Location = New System.Drawing.Point(98, 221)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(20, 17)
        Me.P9.TabIndex = 331
        '
        'P8
        '
        Me.P8.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P8.Location = New System.Drawing.Point(98, 203)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(20, 17)
        Me.P8.TabIndex = 330
        '
        'P7
        '
        Me.P7.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P7.Location = New System.Drawing.Point(98, 185)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(20, 17)
        Me.P7.TabIndex = 329
        '
        'P6
        '
        Me.P6.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P6.Location = New System.Drawing.Point(98, 167)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(20, 17)
        Me.P6.TabIndex = 328
        '
        'P5
        '
        Me.P5.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P5.Location = New System.Drawing.Point(98, 149)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(20, 17)
        Me.P5.TabIndex = 327
        '
        'P4
        '
        Me.P4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P4.Location = New System.Drawing.Point(98, 131)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(20, 17)
        Me.P4.TabIndex = 326
        '
        'P3
        '
        Me.P3.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P3.Location = New System.Drawing.Point(98, 113)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(20, 17)
        Me.P3.TabIndex = 325
        '
        'P2
        '
        Me.P2.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.P2.Location = New System.Drawing.Point(98, 95)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(20, 17)
        Me.P2.TabIndex = 324
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(66, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 16)
        Me.Label11.TabIndex = 379
        Me.Label11.Text = "Stroke"
        '
        'S1
        '
        Me.S1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S1.Location = New System.Drawing.Point(72, 77)
        Me.S1.Name = "S1"
        Me.S1.Size = New System.Drawing.Size(20, 17)
        Me.S1.TabIndex = 323
        '
        'S9
        '
        Me.S9.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S9.Location = New System.Drawing.Point(72, 221)
        Me.S9.Name = "S9"
        Me.S9.Size = New System.Drawing.Size(20, 17)
        Me.S9.TabIndex = 322
        '
        'S8
        '
        Me.S8.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S8.Location = New System.Drawing.Point(72, 203)
        Me.S8.Name = "S8"
        Me.S8.Size = New System.Drawing.Size(20, 17)
        Me.S8.TabIndex = 321
        '
        'S7
        '
        Me.S7.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S7.Location = New System.Drawing.Point(72, 185)
        Me.S7.Name = "S7"
        Me.S7.Size = New System.Drawing.Size(20, 17)
        Me.S7.TabIndex = 320
        '
        'S6
        '
        Me.S6.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S6.Location = New System.Drawing.Point(72, 167)
        Me.S6.Name = "S6"
        Me.S6.Size = New System.Drawing.Size(20, 17)
        Me.S6.TabIndex = 319
        '
        'S5
        '
        Me.S5.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S5.Location = New System.Drawing.Point(72, 149)
        Me.S5.Name = "S5"
        Me.S5.Size = New System.Drawing.Size(20, 17)
        Me.S5.TabIndex = 318
        '
        'S4
        '
        Me.S4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S4.Location = New System.Drawing.Point(72, 131)
        Me.S4.Name = "S4"
        Me.S4.Size = New System.Drawing.Size(20, 17)
        Me.S4.TabIndex = 317
        '
        'S3
        '
        Me.S3.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S3.Location = New System.Drawing.Point(72, 113)
        Me.S3.Name = "S3"
        Me.S3.Size = New System.Drawing.Size(20, 17)
        Me.S3.TabIndex = 316
        '
        'S2
        '
        Me.S2.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.S2.Location = New System.Drawing.Point(72, 95)
        Me.S2.Name = "S2"
        Me.S2.Size = New System.Drawing.Size(20, 17)
        Me.S2.TabIndex = 315
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(40, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 16)
        Me.Label10.TabIndex = 380
        Me.Label10.Text = "extra"
        '
        'E1
        '
        Me.E1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E1.Location = New System.Drawing.Point(46, 77)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(20, 17)
        Me.E1.TabIndex = 314
        '
        'E9
        '
        Me.E9.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E9.Location = New System.Drawing.Point(46, 221)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(20, 17)
        Me.E9.TabIndex = 313
        '
        'E8
        '
        Me.E8.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E8.Location = New System.Drawing.Point(46, 203)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(20, 17)
        Me.E8.TabIndex = 312
        '
        'E7
        '
        Me.E7.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E7.Location = New System.Drawing.Point(46, 185)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(20, 17)
        Me.E7.TabIndex = 311
        '
        'E6
        '
        Me.E6.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E6.Location = New System.Drawing.Point(46, 167)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(20, 17)
        Me.E6.TabIndex = 310
        '
        'E5
        '
        Me.E5.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E5.Location = New System.Drawing.Point(46, 149)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(20, 17)
        Me.E5.TabIndex = 309
        '
        'E4
        '
        Me.E4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E4.Location = New System.Drawing.Point(46, 131)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(20, 17)
        Me.E4.TabIndex = 308
        '
        'E3
        '
        Me.E3.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E3.Location = New System.Drawing.Point(46, 113)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(20, 17)
        Me.E3.TabIndex = 307
        '
        'E2
        '
        Me.E2.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.E2.Location = New System.Drawing.Point(46, 95)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(20, 17)
        Me.E2.TabIndex = 306
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(20, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 16)
        Me.Label14.TabIndex = 381
        Me.Label14.Text = "Par"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(3, 221)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 16)
        Me.Label9.TabIndex = 382
        Me.Label9.Text = "9"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(3, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 16)
        Me.Label8.TabIndex = 383
        Me.Label8.Text = "8"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(3, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 16)
        Me.Label7.TabIndex = 384
        Me.Label7.Text = "7"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 16)
        Me.Label6.TabIndex = 385
        Me.Label6.Text = "6"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 16)
        Me.Label5.TabIndex = 386
        Me.Label5.Text = "5"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 16)
        Me.Label4.TabIndex = 387
        Me.Label4.Text = "4"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 16)
        Me.Label3.TabIndex = 388
        Me.Label3.Text = "3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(3, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 16)
        Me.Label2.TabIndex = 389
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 16)
        Me.Label1.TabIndex = 390
        Me.Label1.Text = "1"
        '
        'PH1
        '
        Me.PH1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH1.Location = New System.Drawing.Point(20, 77)
        Me.PH1.Name = "PH1"
        Me.PH1.Size = New System.Drawing.Size(20, 17)
        Me.PH1.TabIndex = 305
        '
        'PH9
        '
        Me.PH9.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH9.Location = New System.Drawing.Point(20, 221)
        Me.PH9.Name = "PH9"
        Me.PH9.Size = New System.Drawing.Size(20, 17)
        Me.PH9.TabIndex = 304
        '
        'PH8
        '
        Me.PH8.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH8.Location = New System.Drawing.Point(20, 203)
        Me.PH8.Name = "PH8"
        Me.PH8.Size = New System.Drawing.Size(20, 17)
        Me.PH8.TabIndex = 303
        '
        'PH7
        '
        Me.PH7.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH7.Location = New System.Drawing.Point(20, 185)
        Me.PH7.Name = "PH7"
        Me.PH7.Size = New System.Drawing.Size(20, 17)
        Me.PH7.TabIndex = 302
        '
        'PH6
        '
        Me.PH6.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH6.Location = New System.Drawing.Point(20, 167)
        Me.PH6.Name = "PH6"
        Me.PH6.Size = New System.Drawing.Size(20, 17)
        Me.PH6.TabIndex = 301
        '
        'PH5
        '
        Me.PH5.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH5.Location = New System.Drawing.Point(20, 149)
        Me.PH5.Name = "PH5"
        Me.PH5.Size = New System.Drawing.Size(20, 17)
        Me.PH5.TabIndex = 300
        '
        'PH4
        '
        Me.PH4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH4.Location = New System.Drawing.Point(20, 131)
        Me.PH4.Name = "PH4"
        Me.PH4.Size = New System.Drawing.Size(20, 17)
        Me.PH4.TabIndex = 299
        '
        'PH3
        '
        Me.PH3.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH3.Location = New System.Drawing.Point(20, 113)
        Me.PH3.Name = "PH3"
        Me.PH3.Size = New System.Drawing.Size(20, 17)
        Me.PH3.TabIndex = 298
        '
        'PH2
        '
        Me.PH2.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.PH2.Location = New System.Drawing.Point(20, 95)
        Me.PH2.Name = "PH2"
        Me.PH2.Size = New System.Drawing.Size(20, 17)
        Me.PH2.TabIndex = 297
        '
        'lblRdate
        '
        Me.lblRdate.AutoSize = True
        Me.lblRdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRdate.Location = New System.Drawing.Point(97, 9)
        Me.lblRdate.Name = "lblRdate"
        Me.lblRdate.Size = New System.Drawing.Size(41, 16)
        Me.lblRdate.TabIndex = 391
        Me.lblRdate.Text = "Date"
        '
        'lblRound
        '
        Me.lblRound.AutoSize = True
        Me.lblRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.Location = New System.Drawing.Point(27, 9)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(53, 16)
        Me.lblRound.TabIndex = 392
        Me.lblRound.Text = "Round"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(7, 261)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 18)
        Me.Label19.TabIndex = 393
        Me.Label19.Text = "Playing HCP:"
        '
        'ScoreBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(256, 295)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblRound)
        Me.Controls.Add(Me.lblRdate)
        Me.Controls.Add(Me.Clname)
        Me.Controls.Add(Me.SFscore)
        Me.Controls.Add(Me.HCP)
        Me.Controls.Add(Me.TBOX)
        Me.Controls.Add(Me.PHCP)
        Me.Controls.Add(Me.Mode)
        Me.Controls.Add(Me.Course)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P18)
        Me.Controls.Add(Me.P17)
        Me.Controls.Add(Me.P16)
        Me.Controls.Add(Me.P15)
        Me.Controls.Add(Me.P14)
        Me.Controls.Add(Me.P13)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.S10)
        Me.Controls.Add(Me.S18)
        Me.Controls.Add(Me.S17)
        Me.Controls.Add(Me.S16)
        Me.Controls.Add(Me.S15)
        Me.Controls.Add(Me.S14)
        Me.Controls.Add(Me.S13)
        Me.Controls.Add(Me.S12)
        Me.Controls.Add(Me.S11)
        Me.Controls.Add(Me.E10)
        Me.Controls.Add(Me.E18)
        Me.Controls.Add(Me.E17)
        Me.Controls.Add(Me.E16)
        Me.Controls.Add(Me.E15)
        Me.Controls.Add(Me.E14)
        Me.Controls.Add(Me.E13)
        Me.Controls.Add(Me.E12)
        Me.Controls.Add(Me.E11)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PH10)
        Me.Controls.Add(Me.PH18)
        Me.Controls.Add(Me.PH17)
        Me.Controls.Add(Me.PH16)
        Me.Controls.Add(Me.PH15)
        Me.Controls.Add(Me.PH14)
        Me.Controls.Add(Me.PH13)
        Me.Controls.Add(Me.PH12)
        Me.Controls.Add(Me.PH11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.S1)
        Me.Controls.Add(Me.S9)
        Me.Controls.Add(Me.S8)
        Me.Controls.Add(Me.S7)
        Me.Controls.Add(Me.S6)
        Me.Controls.Add(Me.S5)
        Me.Controls.Add(Me.S4)
        Me.Controls.Add(Me.S3)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.E9)
        Me.Controls.Add(Me.E8)
        Me.Controls.Add(Me.E7)
        Me.Controls.Add(Me.E6)
        Me.Controls.Add(Me.E5)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PH1)
        Me.Controls.Add(Me.PH9)
        Me.Controls.Add(Me.PH8)
        Me.Controls.Add(Me.PH7)
        Me.Controls.Add(Me.PH6)
        Me.Controls.Add(Me.PH5)
        Me.Controls.Add(Me.PH4)
        Me.Controls.Add(Me.PH3)
        Me.Controls.Add(Me.PH2)
        Me.Name = "ScoreBoard"
        Me.Text = "ScoreBoard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Clname As System.Windows.Forms.Label
    Friend WithEvents SFscore As System.Windows.Forms.Label
    Friend WithEvents HCP As System.Windows.Forms.Label
    Friend WithEvents TBOX As System.Windows.Forms.Label
    Friend WithEvents PHCP As System.Windows.Forms.Label
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents Course As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents player As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents P10 As System.Windows.Forms.TextBox
    Friend WithEvents P18 As System.Windows.Forms.TextBox
    Friend WithEvents P17 As System.Windows.Forms.TextBox
    Friend WithEvents P16 As System.Windows.Forms.TextBox
    Friend WithEvents P15 As System.Windows.Forms.TextBox
    Friend WithEvents P14 As System.Windows.Forms.TextBox
    Friend WithEvents P13 As System.Windows.Forms.TextBox
    Friend WithEvents P12 As System.Windows.Forms.TextBox
    Friend WithEvents P11 As System.Windows.Forms.TextBox
    Friend WithEvents S10 As System.Windows.Forms.TextBox
    Friend WithEvents S18 As System.Windows.Forms.TextBox
    Friend WithEvents S17 As System.Windows.Forms.TextBox
    Friend WithEvents S16 As System.Windows.Forms.TextBox
    Friend WithEvents S15 As System.Windows.Forms.TextBox
    Friend WithEvents S14 As System.Windows.Forms.TextBox
    Friend WithEvents S13 As System.Windows.Forms.TextBox
    Friend WithEvents S12 As System.Windows.Forms.TextBox
    Friend WithEvents S11 As System.Windows.Forms.TextBox
    Friend WithEvents E10 As System.Windows.Forms.TextBox
    Friend WithEvents E18 As System.Windows.Forms.TextBox
    Friend WithEvents E17 As System.Windows.Forms.TextBox
    Friend WithEvents E16 As System.Windows.Forms.TextBox
    Friend WithEvents E15 As System.Windows.Forms.TextBox
    Friend WithEvents E14 As System.Windows.Forms.TextBox
    Friend WithEvents E13 As System.Windows.Forms.TextBox
    Friend WithEvents E12 As System.Windows.Forms.TextBox
    Friend WithEvents E11 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PH10 As System.Windows.Forms.TextBox
    Friend WithEvents PH18 As System.Windows.Forms.TextBox
    Friend WithEvents PH17 As System.Windows.Forms.TextBox
    Friend WithEvents PH16 As System.Windows.Forms.TextBox
    Friend WithEvents PH15 As System.Windows.Forms.TextBox
    Friend WithEvents PH14 As System.Windows.Forms.TextBox
    Friend WithEvents PH13 As System.Windows.Forms.TextBox
    Friend WithEvents PH12 As System.Windows.Forms.TextBox
    Friend WithEvents PH11 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents P1 As System.Windows.Forms.TextBox
    Friend WithEvents P9 As System.Windows.Forms.TextBox
    Friend WithEvents P8 As System.Windows.Forms.TextBox
    Friend WithEvents P7 As System.Windows.Forms.TextBox
    Friend WithEvents P6 As System.Windows.Forms.TextBox
    Friend WithEvents P5 As System.Windows.Forms.TextBox
    Friend WithEvents P4 As System.Windows.Forms.TextBox
    Friend WithEvents P3 As System.Windows.Forms.TextBox
    Friend WithEvents P2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents S1 As System.Windows.Forms.TextBox
    Friend WithEvents S9 As System.Windows.Forms.TextBox
    Friend WithEvents S8 As System.Windows.Forms.TextBox
    Friend WithEvents S7 As System.Windows.Forms.TextBox
    Friend WithEvents S6 As System.Windows.Forms.TextBox
    Friend WithEvents S5 As System.Windows.Forms.TextBox
    Friend WithEvents S4 As System.Windows.Forms.TextBox
    Friend WithEvents S3 As System.Windows.Forms.TextBox
    Friend WithEvents S2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.TextBox
    Friend WithEvents E9 As System.Windows.Forms.TextBox
    Friend WithEvents E8 As System.Windows.Forms.TextBox
    Friend WithEvents E7 As System.Windows.Forms.TextBox
    Friend WithEvents E6 As System.Windows.Forms.TextBox
    Friend WithEvents E5 As System.Windows.Forms.TextBox
    Friend WithEvents E4 As System.Windows.Forms.TextBox
    Friend WithEvents E3 As System.Windows.Forms.TextBox
    Friend WithEvents E2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PH1 As System.Windows.Forms.TextBox
    Friend WithEvents PH9 As System.Windows.Forms.TextBox
    Friend WithEvents PH8 As System.Windows.Forms.TextBox
    Friend WithEvents PH7 As System.Windows.Forms.TextBox
    Friend WithEvents PH6 As System.Windows.Forms.TextBox
    Friend WithEvents PH5 As System.Windows.Forms.TextBox
    Friend WithEvents PH4 As System.Windows.Forms.TextBox
    Friend WithEvents PH3 As System.Windows.Forms.TextBox
    Friend WithEvents PH2 As System.Windows.Forms.TextBox
    Friend WithEvents lblRdate As System.Windows.Forms.Label
    Friend WithEvents lblRound As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
