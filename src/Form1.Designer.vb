Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtPOP = New System.Windows.Forms.TextBox
        Me.txtPEDWF = New System.Windows.Forms.TextBox
        Me.txtPWWF = New System.Windows.Forms.TextBox
        Me.txtRSS = New System.Windows.Forms.TextBox
        Me.txtRCOD = New System.Windows.Forms.TextBox
        Me.txtRBOD = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPEBOD = New System.Windows.Forms.TextBox
        Me.txtPECOD = New System.Windows.Forms.TextBox
        Me.txtPESS = New System.Windows.Forms.TextBox
        Me.txtPETKN = New System.Windows.Forms.TextBox
        Me.txtPETP = New System.Windows.Forms.TextBox
        Me.txtRTKN = New System.Windows.Forms.TextBox
        Me.txtRTP = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPST = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtMLSS = New System.Windows.Forms.TextBox
        Me.txtDSVI = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.rbNRem = New System.Windows.Forms.RadioButton
        Me.rbNit = New System.Windows.Forms.RadioButton
        Me.rbNonNit = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.cbFe = New System.Windows.Forms.CheckBox
        Me.cbAl = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtStreams = New System.Windows.Forms.TextBox
        Me.btnDesign = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtDifSub = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtHeading = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtFilePath = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtEP = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cbAnaerSel = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Txtafactor = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtSWH = New System.Windows.Forms.TextBox
        Me.btnReadMe = New System.Windows.Forms.Button
        Me.txtMinTemp = New System.Windows.Forms.TextBox
        Me.txtMaxTemp = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(49, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(443, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Process design calculations based on German Standard  ATV-DVWK-A 131E"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(23, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "CAPACITY"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(16, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Design PE (10^3)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(200, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DWF (l/PE.d)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(194, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "PWWF (DWF)"
        '
        'TxtPOP
        '
        Me.TxtPOP.Location = New System.Drawing.Point(111, 74)
        Me.TxtPOP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPOP.Name = "TxtPOP"
        Me.TxtPOP.Size = New System.Drawing.Size(46, 22)
        Me.TxtPOP.TabIndex = 5
        Me.TxtPOP.Text = "50"
        '
        'txtPEDWF
        '
        Me.txtPEDWF.Location = New System.Drawing.Point(276, 74)
        Me.txtPEDWF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPEDWF.Name = "txtPEDWF"
        Me.txtPEDWF.Size = New System.Drawing.Size(46, 22)
        Me.txtPEDWF.TabIndex = 6
        Me.txtPEDWF.Text = "200"
        '
        'txtPWWF
        '
        Me.txtPWWF.Location = New System.Drawing.Point(276, 98)
        Me.txtPWWF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPWWF.Name = "txtPWWF"
        Me.txtPWWF.Size = New System.Drawing.Size(46, 22)
        Me.txtPWWF.TabIndex = 7
        Me.txtPWWF.Text = "3"
        '
        'txtRSS
        '
        Me.txtRSS.Location = New System.Drawing.Point(476, 119)
        Me.txtRSS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRSS.Name = "txtRSS"
        Me.txtRSS.Size = New System.Drawing.Size(46, 22)
        Me.txtRSS.TabIndex = 20
        Me.txtRSS.Text = "10"
        '
        'txtRCOD
        '
        Me.txtRCOD.Location = New System.Drawing.Point(476, 95)
        Me.txtRCOD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRCOD.Name = "txtRCOD"
        Me.txtRCOD.Size = New System.Drawing.Size(46, 22)
        Me.txtRCOD.TabIndex = 19
        Me.txtRCOD.Text = "10"
        '
        'txtRBOD
        '
        Me.txtRBOD.Location = New System.Drawing.Point(476, 70)
        Me.txtRBOD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRBOD.Name = "txtRBOD"
        Me.txtRBOD.Size = New System.Drawing.Size(46, 22)
        Me.txtRBOD.TabIndex = 18
        Me.txtRBOD.Text = "10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(204, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "INFLOWS"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(349, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 14)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "BOD(g/PE.d)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(349, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "COD(g/PE.d)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(357, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 14)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "SS(g/PE.d)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(351, 149)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 14)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "TKN(g/PE.d)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(357, 174)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 14)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "TP(g/PE.d)"
        '
        'txtPEBOD
        '
        Me.txtPEBOD.Location = New System.Drawing.Point(422, 70)
        Me.txtPEBOD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPEBOD.Name = "txtPEBOD"
        Me.txtPEBOD.Size = New System.Drawing.Size(46, 22)
        Me.txtPEBOD.TabIndex = 13
        Me.txtPEBOD.Text = "60"
        '
        'txtPECOD
        '
        Me.txtPECOD.Location = New System.Drawing.Point(422, 95)
        Me.txtPECOD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPECOD.Name = "txtPECOD"
        Me.txtPECOD.Size = New System.Drawing.Size(46, 22)
        Me.txtPECOD.TabIndex = 14
        Me.txtPECOD.Text = "120"
        '
        'txtPESS
        '
        Me.txtPESS.Location = New System.Drawing.Point(422, 119)
        Me.txtPESS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPESS.Name = "txtPESS"
        Me.txtPESS.Size = New System.Drawing.Size(46, 22)
        Me.txtPESS.TabIndex = 15
        Me.txtPESS.Text = "70"
        '
        'txtPETKN
        '
        Me.txtPETKN.Location = New System.Drawing.Point(422, 144)
        Me.txtPETKN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPETKN.Name = "txtPETKN"
        Me.txtPETKN.Size = New System.Drawing.Size(46, 22)
        Me.txtPETKN.TabIndex = 16
        Me.txtPETKN.Text = "11"
        '
        'txtPETP
        '
        Me.txtPETP.Location = New System.Drawing.Point(422, 169)
        Me.txtPETP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPETP.Name = "txtPETP"
        Me.txtPETP.Size = New System.Drawing.Size(46, 22)
        Me.txtPETP.TabIndex = 17
        Me.txtPETP.Text = "1.8"
        '
        'txtRTKN
        '
        Me.txtRTKN.Location = New System.Drawing.Point(476, 144)
        Me.txtRTKN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRTKN.Name = "txtRTKN"
        Me.txtRTKN.Size = New System.Drawing.Size(46, 22)
        Me.txtRTKN.TabIndex = 21
        Me.txtRTKN.Text = "10"
        '
        'txtRTP
        '
        Me.txtRTP.Location = New System.Drawing.Point(476, 169)
        Me.txtRTP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRTP.Name = "txtRTP"
        Me.txtRTP.Size = New System.Drawing.Size(46, 22)
        Me.txtRTP.TabIndex = 22
        Me.txtRTP.Text = "10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label17.Location = New System.Drawing.Point(344, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 15)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "SPEC.  LOADING"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(420, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 12)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Raw"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label19.Location = New System.Drawing.Point(474, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 24)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Recycles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(% raw)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.Location = New System.Drawing.Point(219, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 15)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "PST"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(143, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 14)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "          PST RT at DWF (h)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtPST
        '
        Me.txtPST.Location = New System.Drawing.Point(276, 158)
        Me.txtPST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPST.Name = "txtPST"
        Me.txtPST.Size = New System.Drawing.Size(46, 22)
        Me.txtPST.TabIndex = 29
        Me.txtPST.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(165, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 24)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Zero RT value indicates" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "non-existence of PST "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(26, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 15)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "AS PROCESS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(25, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 14)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "MLSS (mg/l)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(29, 288)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 14)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "DSVI (ml/g)"
        '
        'txtMLSS
        '
        Me.txtMLSS.Location = New System.Drawing.Point(97, 258)
        Me.txtMLSS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMLSS.Name = "txtMLSS"
        Me.txtMLSS.Size = New System.Drawing.Size(58, 22)
        Me.txtMLSS.TabIndex = 35
        Me.txtMLSS.Text = "3000"
        '
        'txtDSVI
        '
        Me.txtDSVI.Location = New System.Drawing.Point(97, 283)
        Me.txtDSVI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDSVI.Name = "txtDSVI"
        Me.txtDSVI.Size = New System.Drawing.Size(58, 22)
        Me.txtDSVI.TabIndex = 37
        Me.txtDSVI.Text = "150"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.rbNRem)
        Me.GroupBox1.Controls.Add(Me.rbNit)
        Me.GroupBox1.Controls.Add(Me.rbNonNit)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 161)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(153, 97)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label21.Location = New System.Drawing.Point(20, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 12)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Design temp 10oC"
        '
        'rbNRem
        '
        Me.rbNRem.AutoSize = True
        Me.rbNRem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNRem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbNRem.Location = New System.Drawing.Point(17, 73)
        Me.rbNRem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbNRem.Name = "rbNRem"
        Me.rbNRem.Size = New System.Drawing.Size(106, 18)
        Me.rbNRem.TabIndex = 2
        Me.rbNRem.TabStop = True
        Me.rbNRem.Text = "Nitrogen removal"
        Me.rbNRem.UseVisualStyleBackColor = True
        '
        'rbNit
        '
        Me.rbNit.AutoSize = True
        Me.rbNit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbNit.Location = New System.Drawing.Point(17, 48)
        Me.rbNit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbNit.Name = "rbNit"
        Me.rbNit.Size = New System.Drawing.Size(67, 18)
        Me.rbNit.TabIndex = 1
        Me.rbNit.Text = "Nitrifying"
        Me.rbNit.UseVisualStyleBackColor = True
        '
        'rbNonNit
        '
        Me.rbNonNit.AutoSize = True
        Me.rbNonNit.Checked = True
        Me.rbNonNit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNonNit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rbNonNit.Location = New System.Drawing.Point(17, 23)
        Me.rbNonNit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbNonNit.Name = "rbNonNit"
        Me.rbNonNit.Size = New System.Drawing.Size(89, 18)
        Me.rbNonNit.TabIndex = 0
        Me.rbNonNit.TabStop = True
        Me.rbNonNit.Text = "Non-nitrifying"
        Me.rbNonNit.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label22.Location = New System.Drawing.Point(414, 222)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 15)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "P-REMOVAL"
        '
        'cbFe
        '
        Me.cbFe.AutoSize = True
        Me.cbFe.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFe.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbFe.Location = New System.Drawing.Point(409, 284)
        Me.cbFe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbFe.Name = "cbFe"
        Me.cbFe.Size = New System.Drawing.Size(99, 18)
        Me.cbFe.TabIndex = 40
        Me.cbFe.Text = "Fe precipitation"
        Me.cbFe.UseVisualStyleBackColor = True
        '
        'cbAl
        '
        Me.cbAl.AutoSize = True
        Me.cbAl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAl.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAl.Location = New System.Drawing.Point(409, 309)
        Me.cbAl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAl.Name = "cbAl"
        Me.cbAl.Size = New System.Drawing.Size(97, 18)
        Me.cbAl.TabIndex = 41
        Me.cbAl.Text = "Al precipitation"
        Me.cbAl.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(20, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 14)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "Parallel streams"
        '
        'txtStreams
        '
        Me.txtStreams.Location = New System.Drawing.Point(111, 98)
        Me.txtStreams.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStreams.Name = "txtStreams"
        Me.txtStreams.Size = New System.Drawing.Size(46, 22)
        Me.txtStreams.TabIndex = 43
        Me.txtStreams.Text = "1"
        '
        'btnDesign
        '
        Me.btnDesign.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnDesign.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnDesign.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btnDesign.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnDesign.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDesign.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnDesign.Location = New System.Drawing.Point(166, 426)
        Me.btnDesign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(175, 23)
        Me.btnDesign.TabIndex = 44
        Me.btnDesign.Text = "Carry out process design"
        Me.btnDesign.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label24.Location = New System.Drawing.Point(204, 222)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 15)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "AERATION SYSTEM"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.Location = New System.Drawing.Point(183, 255)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 14)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Diffuser subm. (m)"
        '
        'txtDifSub
        '
        Me.txtDifSub.Location = New System.Drawing.Point(287, 251)
        Me.txtDifSub.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDifSub.Name = "txtDifSub"
        Me.txtDifSub.Size = New System.Drawing.Size(46, 22)
        Me.txtDifSub.TabIndex = 50
        Me.txtDifSub.Text = "3.25"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label28.Location = New System.Drawing.Point(184, 332)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(111, 15)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "DESIGN REPORT"
        '
        'txtHeading
        '
        Me.txtHeading.Location = New System.Drawing.Point(105, 364)
        Me.txtHeading.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHeading.Name = "txtHeading"
        Me.txtHeading.Size = New System.Drawing.Size(281, 22)
        Me.txtHeading.TabIndex = 52
        Me.txtHeading.Text = "Ballygobackwards WwTW"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(19, 369)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 14)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Report heading"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.Location = New System.Drawing.Point(23, 394)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 14)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = "Excel file path"
        '
        'TxtFilePath
        '
        Me.TxtFilePath.Location = New System.Drawing.Point(105, 393)
        Me.TxtFilePath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFilePath.Name = "TxtFilePath"
        Me.TxtFilePath.Size = New System.Drawing.Size(281, 22)
        Me.TxtFilePath.TabIndex = 55
        Me.TxtFilePath.Text = "C:\Applications\Design Summary.xlsx"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label31.Location = New System.Drawing.Point(187, 350)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 12)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Saved as Excel Spreadsheet"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label32.Location = New System.Drawing.Point(407, 340)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 14)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "Effl. P(mg/l)"
        '
        'txtEP
        '
        Me.txtEP.Location = New System.Drawing.Point(475, 335)
        Me.txtEP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEP.Name = "txtEP"
        Me.txtEP.Size = New System.Drawing.Size(46, 22)
        Me.txtEP.TabIndex = 58
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label33.Location = New System.Drawing.Point(393, 246)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(157, 12)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "Leave blank if P-removal not required"
        '
        'cbAnaerSel
        '
        Me.cbAnaerSel.AutoSize = True
        Me.cbAnaerSel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAnaerSel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAnaerSel.Location = New System.Drawing.Point(409, 260)
        Me.cbAnaerSel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAnaerSel.Name = "cbAnaerSel"
        Me.cbAnaerSel.Size = New System.Drawing.Size(118, 18)
        Me.cbAnaerSel.TabIndex = 60
        Me.cbAnaerSel.Text = "Anaerobic selector"
        Me.cbAnaerSel.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(239, 279)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 14)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "a-factor"
        '
        'Txtafactor
        '
        Me.Txtafactor.Location = New System.Drawing.Point(287, 276)
        Me.Txtafactor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txtafactor.Name = "Txtafactor"
        Me.Txtafactor.Size = New System.Drawing.Size(46, 22)
        Me.Txtafactor.TabIndex = 62
        Me.Txtafactor.Text = "0.60"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label34.Location = New System.Drawing.Point(473, 371)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 15)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "SST"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label35.Location = New System.Drawing.Point(385, 399)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 14)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "Side wall ht. (m)"
        '
        'TxtSWH
        '
        Me.TxtSWH.Location = New System.Drawing.Point(476, 394)
        Me.TxtSWH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSWH.Name = "TxtSWH"
        Me.TxtSWH.Size = New System.Drawing.Size(46, 22)
        Me.TxtSWH.TabIndex = 65
        Me.TxtSWH.Text = "2.00"
        '
        'btnReadMe
        '
        Me.btnReadMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadMe.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnReadMe.Location = New System.Drawing.Point(23, 416)
        Me.btnReadMe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReadMe.Name = "btnReadMe"
        Me.btnReadMe.Size = New System.Drawing.Size(58, 25)
        Me.btnReadMe.TabIndex = 66
        Me.btnReadMe.Text = "ReadMe"
        Me.btnReadMe.UseVisualStyleBackColor = True
        '
        'txtMinTemp
        '
        Me.txtMinTemp.Location = New System.Drawing.Point(97, 308)
        Me.txtMinTemp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMinTemp.Name = "txtMinTemp"
        Me.txtMinTemp.Size = New System.Drawing.Size(58, 22)
        Me.txtMinTemp.TabIndex = 67
        Me.txtMinTemp.Text = "10"
        '
        'txtMaxTemp
        '
        Me.txtMaxTemp.Location = New System.Drawing.Point(97, 332)
        Me.txtMaxTemp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaxTemp.Name = "txtMaxTemp"
        Me.txtMaxTemp.Size = New System.Drawing.Size(58, 22)
        Me.txtMaxTemp.TabIndex = 68
        Me.txtMaxTemp.Text = "20"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label36.Location = New System.Drawing.Point(15, 313)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 14)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "Min. temp(oC)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label37.Location = New System.Drawing.Point(11, 337)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 14)
        Me.Label37.TabIndex = 70
        Me.Label37.Text = "Max. temp(oC)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(148, 467)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(238, 15)
        Me.Label27.TabIndex = 71
        Me.Label27.Text = "Copyright © Selrifen Research Limited"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.Location = New System.Drawing.Point(446, 426)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 72
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 492)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.txtMaxTemp)
        Me.Controls.Add(Me.txtMinTemp)
        Me.Controls.Add(Me.btnReadMe)
        Me.Controls.Add(Me.TxtSWH)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Txtafactor)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cbAnaerSel)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtEP)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TxtFilePath)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtHeading)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtDifSub)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btnDesign)
        Me.Controls.Add(Me.txtStreams)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cbAl)
        Me.Controls.Add(Me.cbFe)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtDSVI)
        Me.Controls.Add(Me.txtMLSS)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPST)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtRTP)
        Me.Controls.Add(Me.txtRTKN)
        Me.Controls.Add(Me.txtRSS)
        Me.Controls.Add(Me.txtRCOD)
        Me.Controls.Add(Me.txtRBOD)
        Me.Controls.Add(Me.txtPETP)
        Me.Controls.Add(Me.txtPETKN)
        Me.Controls.Add(Me.txtPESS)
        Me.Controls.Add(Me.txtPECOD)
        Me.Controls.Add(Me.txtPEBOD)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtPWWF)
        Me.Controls.Add(Me.txtPEDWF)
        Me.Controls.Add(Me.TxtPOP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.Text = "  ACTIVATED SLUDGE PROCESS DESIGN"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
