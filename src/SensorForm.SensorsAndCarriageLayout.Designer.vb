Partial Class SensorForm
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'RdbSensor9
        '
        Me.RdbSensor9.Location = New System.Drawing.Point(177, 22)
        Me.RdbSensor9.Name = "RdbSensor9"
        Me.RdbSensor9.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor9.TabIndex = 34
        Me.RdbSensor9.TabStop = True
        Me.RdbSensor9.Tag = "9"
        Me.RdbSensor9.UseVisualStyleBackColor = True
        '
        'LblSensor9
        '
        Me.LblSensor9.AutoSize = True
        Me.LblSensor9.Location = New System.Drawing.Point(18, 24)
        Me.LblSensor9.Name = "LblSensor9"
        Me.LblSensor9.Size = New System.Drawing.Size(137, 16)
        Me.LblSensor9.TabIndex = 33
        Me.LblSensor9.Text = "RIB NEND INF REAR"
        '
        'GrpBoxFeeders
        '
        Me.GrpBoxFeeders.Controls.Add(Me.RadioButton2)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensF1OutbinFull)
        Me.GrpBoxFeeders.Controls.Add(Me.Label25)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensF1NearEnd)
        Me.GrpBoxFeeders.Controls.Add(Me.Label26)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensF1CardPathInput)
        Me.GrpBoxFeeders.Controls.Add(Me.Label27)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensF1Empty)
        Me.GrpBoxFeeders.Controls.Add(Me.Label24)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor53)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor49)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor53)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor49)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor48)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor48)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor47)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor47)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor51)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor51)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor50)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor50)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor46)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor46)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor45)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor42)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor42)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor45)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor41)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor41)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor44)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor40)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor44)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor40)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor43)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor43)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor39)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor39)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor38)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor38)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor37)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor37)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor36)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor36)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor35)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor35)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor34)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor34)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor33)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor33)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor32)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor32)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor31)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor31)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor30)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor30)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor29)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor29)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor28)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor28)
        Me.GrpBoxFeeders.Controls.Add(Me.RdbSensor27)
        Me.GrpBoxFeeders.Controls.Add(Me.LblSensor27)
        Me.GrpBoxFeeders.Location = New System.Drawing.Point(442, 10)
        Me.GrpBoxFeeders.Name = "GrpBoxFeeders"
        Me.GrpBoxFeeders.Size = New System.Drawing.Size(412, 330)
        Me.GrpBoxFeeders.TabIndex = 10
        Me.GrpBoxFeeders.TabStop = False
        Me.GrpBoxFeeders.Text = "FEEDERS"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoCheck = False
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.Location = New System.Drawing.Point(174, 120)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(20, 20)
        Me.RadioButton2.TabIndex = 87
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "46"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RdbSensF1OutbinFull
        '
        Me.RdbSensF1OutbinFull.AutoCheck = False
        Me.RdbSensF1OutbinFull.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensF1OutbinFull.Enabled = False
        Me.RdbSensF1OutbinFull.Location = New System.Drawing.Point(174, 102)
        Me.RdbSensF1OutbinFull.Name = "RdbSensF1OutbinFull"
        Me.RdbSensF1OutbinFull.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensF1OutbinFull.TabIndex = 86
        Me.RdbSensF1OutbinFull.TabStop = True
        Me.RdbSensF1OutbinFull.Tag = ""
        Me.RdbSensF1OutbinFull.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Enabled = False
        Me.Label25.Location = New System.Drawing.Point(15, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 16)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "1 OUTBIN FULL"
        '
        'RdbSensF1NearEnd
        '
        Me.RdbSensF1NearEnd.AutoCheck = False
        Me.RdbSensF1NearEnd.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensF1NearEnd.Enabled = False
        Me.RdbSensF1NearEnd.Location = New System.Drawing.Point(174, 82)
        Me.RdbSensF1NearEnd.Name = "RdbSensF1NearEnd"
        Me.RdbSensF1NearEnd.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensF1NearEnd.TabIndex = 84
        Me.RdbSensF1NearEnd.TabStop = True
        Me.RdbSensF1NearEnd.Tag = ""
        Me.RdbSensF1NearEnd.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Enabled = False
        Me.Label26.Location = New System.Drawing.Point(15, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 16)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "1 NEAR END"
        '
        'RdbSensF1CardPathInput
        '
        Me.RdbSensF1CardPathInput.AutoCheck = False
        Me.RdbSensF1CardPathInput.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensF1CardPathInput.Enabled = False
        Me.RdbSensF1CardPathInput.Location = New System.Drawing.Point(174, 62)
        Me.RdbSensF1CardPathInput.Name = "RdbSensF1CardPathInput"
        Me.RdbSensF1CardPathInput.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensF1CardPathInput.TabIndex = 82
        Me.RdbSensF1CardPathInput.TabStop = True
        Me.RdbSensF1CardPathInput.Tag = ""
        Me.RdbSensF1CardPathInput.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Enabled = False
        Me.Label27.Location = New System.Drawing.Point(15, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 16)
        Me.Label27.TabIndex = 81
        Me.Label27.Text = "1 CARD PATH INPUT"
        '
        'RdbSensF1Empty
        '
        Me.RdbSensF1Empty.AutoCheck = False
        Me.RdbSensF1Empty.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensF1Empty.Location = New System.Drawing.Point(174, 42)
        Me.RdbSensF1Empty.Name = "RdbSensF1Empty"
        Me.RdbSensF1Empty.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensF1Empty.TabIndex = 80
        Me.RdbSensF1Empty.TabStop = True
        Me.RdbSensF1Empty.Tag = ""
        Me.RdbSensF1Empty.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 16)
        Me.Label24.TabIndex = 79
        Me.Label24.Text = "1 EMPTY"
        '
        'RdbSensor53
        '
        Me.RdbSensor53.AutoCheck = False
        Me.RdbSensor53.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor53.Location = New System.Drawing.Point(174, 22)
        Me.RdbSensor53.Name = "RdbSensor53"
        Me.RdbSensor53.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor53.TabIndex = 44
        Me.RdbSensor53.TabStop = True
        Me.RdbSensor53.Tag = "53"
        Me.RdbSensor53.UseVisualStyleBackColor = True
        '
        'RdbSensor49
        '
        Me.RdbSensor49.AutoCheck = False
        Me.RdbSensor49.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor49.Location = New System.Drawing.Point(380, 82)
        Me.RdbSensor49.Name = "RdbSensor49"
        Me.RdbSensor49.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor49.TabIndex = 78
        Me.RdbSensor49.TabStop = True
        Me.RdbSensor49.Tag = "49"
        Me.RdbSensor49.UseVisualStyleBackColor = True
        '
        'LblSensor53
        '
        Me.LblSensor53.AutoSize = True
        Me.LblSensor53.Location = New System.Drawing.Point(15, 24)
        Me.LblSensor53.Name = "LblSensor53"
        Me.LblSensor53.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor53.TabIndex = 43
        Me.LblSensor53.Text = "1 COVER OPEN"
        '
        'LblSensor49
        '
        Me.LblSensor49.AutoSize = True
        Me.LblSensor49.Location = New System.Drawing.Point(221, 84)
        Me.LblSensor49.Name = "LblSensor49"
        Me.LblSensor49.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor49.TabIndex = 77
        Me.LblSensor49.Text = "5 COVER OPEN"
        '
        'RdbSensor48
        '
        Me.RdbSensor48.AutoCheck = False
        Me.RdbSensor48.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor48.Location = New System.Drawing.Point(174, 298)
        Me.RdbSensor48.Name = "RdbSensor48"
        Me.RdbSensor48.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor48.TabIndex = 76
        Me.RdbSensor48.TabStop = True
        Me.RdbSensor48.Tag = "48"
        Me.RdbSensor48.UseVisualStyleBackColor = True
        '
        'LblSensor48
        '
        Me.LblSensor48.AutoSize = True
        Me.LblSensor48.Location = New System.Drawing.Point(15, 300)
        Me.LblSensor48.Name = "LblSensor48"
        Me.LblSensor48.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor48.TabIndex = 75
        Me.LblSensor48.Text = "4 COVER OPEN"
        '
        'RdbSensor47
        '
        Me.RdbSensor47.AutoCheck = False
        Me.RdbSensor47.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor47.Location = New System.Drawing.Point(174, 218)
        Me.RdbSensor47.Name = "RdbSensor47"
        Me.RdbSensor47.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor47.TabIndex = 74
        Me.RdbSensor47.TabStop = True
        Me.RdbSensor47.Tag = "47"
        Me.RdbSensor47.UseVisualStyleBackColor = True
        '
        'LblSensor47
        '
        Me.LblSensor47.AutoSize = True
        Me.LblSensor47.Location = New System.Drawing.Point(15, 220)
        Me.LblSensor47.Name = "LblSensor47"
        Me.LblSensor47.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor47.TabIndex = 73
        Me.LblSensor47.Text = "3 COVER OPEN"
        '
        'LblSensor51
        '
        Me.LblSensor51.AutoSize = True
        Me.LblSensor51.Location = New System.Drawing.Point(221, 242)
        Me.LblSensor51.Name = "LblSensor51"
        Me.LblSensor51.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor51.TabIndex = 71
        Me.LblSensor51.Text = "7 COVER OPEN"
        '
        'RdbSensor51
        '
        Me.RdbSensor51.AutoCheck = False
        Me.RdbSensor51.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor51.Location = New System.Drawing.Point(380, 240)
        Me.RdbSensor51.Name = "RdbSensor51"
        Me.RdbSensor51.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor51.TabIndex = 72
        Me.RdbSensor51.TabStop = True
        Me.RdbSensor51.Tag = "51"
        Me.RdbSensor51.UseVisualStyleBackColor = True
        '
        'RdbSensor50
        '
        Me.RdbSensor50.AutoCheck = False
        Me.RdbSensor50.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor50.Location = New System.Drawing.Point(380, 160)
        Me.RdbSensor50.Name = "RdbSensor50"
        Me.RdbSensor50.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor50.TabIndex = 70
        Me.RdbSensor50.TabStop = True
        Me.RdbSensor50.Tag = "50"
        Me.RdbSensor50.UseVisualStyleBackColor = True
        '
        'LblSensor50
        '
        Me.LblSensor50.AutoSize = True
        Me.LblSensor50.Location = New System.Drawing.Point(221, 162)
        Me.LblSensor50.Name = "LblSensor50"
        Me.LblSensor50.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor50.TabIndex = 69
        Me.LblSensor50.Text = "6 COVER OPEN"
        '
        'RdbSensor46
        '
        Me.RdbSensor46.AutoCheck = False
        Me.RdbSensor46.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor46.Location = New System.Drawing.Point(174, 120)
        Me.RdbSensor46.Name = "RdbSensor46"
        Me.RdbSensor46.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor46.TabIndex = 68
        Me.RdbSensor46.TabStop = True
        Me.RdbSensor46.Tag = "46"
        Me.RdbSensor46.UseVisualStyleBackColor = True
        '
        'LblSensor46
        '
        Me.LblSensor46.AutoSize = True
        Me.LblSensor46.Location = New System.Drawing.Point(15, 122)
        Me.LblSensor46.Name = "LblSensor46"
        Me.LblSensor46.Size = New System.Drawing.Size(106, 16)
        Me.LblSensor46.TabIndex = 67
        Me.LblSensor46.Text = "2 COVER OPEN"
        '
        'RdbSensor45
        '
        Me.RdbSensor45.AutoCheck = False
        Me.RdbSensor45.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor45.Location = New System.Drawing.Point(380, 300)
        Me.RdbSensor45.Name = "RdbSensor45"
        Me.RdbSensor45.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor45.TabIndex = 66
        Me.RdbSensor45.TabStop = True
        Me.RdbSensor45.Tag = "45"
        Me.RdbSensor45.UseVisualStyleBackColor = True
        '
        'RdbSensor42
        '
        Me.RdbSensor42.AutoCheck = False
        Me.RdbSensor42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor42.Location = New System.Drawing.Point(380, 220)
        Me.RdbSensor42.Name = "RdbSensor42"
        Me.RdbSensor42.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor42.TabIndex = 60
        Me.RdbSensor42.TabStop = True
        Me.RdbSensor42.Tag = "42"
        Me.RdbSensor42.UseVisualStyleBackColor = True
        '
        'LblSensor42
        '
        Me.LblSensor42.AutoSize = True
        Me.LblSensor42.Location = New System.Drawing.Point(221, 222)
        Me.LblSensor42.Name = "LblSensor42"
        Me.LblSensor42.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor42.TabIndex = 59
        Me.LblSensor42.Text = "6 NEAR END"
        '
        'LblSensor45
        '
        Me.LblSensor45.AutoSize = True
        Me.LblSensor45.Location = New System.Drawing.Point(221, 302)
        Me.LblSensor45.Name = "LblSensor45"
        Me.LblSensor45.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor45.TabIndex = 65
        Me.LblSensor45.Text = "7 NEAR END"
        '
        'RdbSensor41
        '
        Me.RdbSensor41.AutoCheck = False
        Me.RdbSensor41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor41.Location = New System.Drawing.Point(380, 200)
        Me.RdbSensor41.Name = "RdbSensor41"
        Me.RdbSensor41.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor41.TabIndex = 58
        Me.RdbSensor41.TabStop = True
        Me.RdbSensor41.Tag = "41"
        Me.RdbSensor41.UseVisualStyleBackColor = True
        '
        'LblSensor41
        '
        Me.LblSensor41.AutoSize = True
        Me.LblSensor41.Location = New System.Drawing.Point(221, 202)
        Me.LblSensor41.Name = "LblSensor41"
        Me.LblSensor41.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor41.TabIndex = 57
        Me.LblSensor41.Text = "6 CARD PATH INPUT"
        '
        'RdbSensor44
        '
        Me.RdbSensor44.AutoCheck = False
        Me.RdbSensor44.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor44.Location = New System.Drawing.Point(380, 280)
        Me.RdbSensor44.Name = "RdbSensor44"
        Me.RdbSensor44.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor44.TabIndex = 64
        Me.RdbSensor44.TabStop = True
        Me.RdbSensor44.Tag = "44"
        Me.RdbSensor44.UseVisualStyleBackColor = True
        '
        'RdbSensor40
        '
        Me.RdbSensor40.AutoCheck = False
        Me.RdbSensor40.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor40.Location = New System.Drawing.Point(380, 180)
        Me.RdbSensor40.Name = "RdbSensor40"
        Me.RdbSensor40.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor40.TabIndex = 56
        Me.RdbSensor40.TabStop = True
        Me.RdbSensor40.Tag = "40"
        Me.RdbSensor40.UseVisualStyleBackColor = True
        '
        'LblSensor44
        '
        Me.LblSensor44.AutoSize = True
        Me.LblSensor44.Location = New System.Drawing.Point(221, 282)
        Me.LblSensor44.Name = "LblSensor44"
        Me.LblSensor44.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor44.TabIndex = 63
        Me.LblSensor44.Text = "7 CARD PATH INPUT"
        '
        'LblSensor40
        '
        Me.LblSensor40.AutoSize = True
        Me.LblSensor40.Location = New System.Drawing.Point(221, 182)
        Me.LblSensor40.Name = "LblSensor40"
        Me.LblSensor40.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor40.TabIndex = 55
        Me.LblSensor40.Text = "6 EMPTY"
        '
        'LblSensor43
        '
        Me.LblSensor43.AutoSize = True
        Me.LblSensor43.Location = New System.Drawing.Point(221, 262)
        Me.LblSensor43.Name = "LblSensor43"
        Me.LblSensor43.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor43.TabIndex = 61
        Me.LblSensor43.Text = "7 EMPTY"
        '
        'RdbSensor43
        '
        Me.RdbSensor43.AutoCheck = False
        Me.RdbSensor43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor43.Location = New System.Drawing.Point(380, 260)
        Me.RdbSensor43.Name = "RdbSensor43"
        Me.RdbSensor43.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor43.TabIndex = 62
        Me.RdbSensor43.TabStop = True
        Me.RdbSensor43.Tag = "43"
        Me.RdbSensor43.UseVisualStyleBackColor = True
        '
        'RdbSensor39
        '
        Me.RdbSensor39.AutoCheck = False
        Me.RdbSensor39.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor39.Location = New System.Drawing.Point(380, 142)
        Me.RdbSensor39.Name = "RdbSensor39"
        Me.RdbSensor39.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor39.TabIndex = 54
        Me.RdbSensor39.TabStop = True
        Me.RdbSensor39.Tag = "39"
        Me.RdbSensor39.UseVisualStyleBackColor = True
        '
        'LblSensor39
        '
        Me.LblSensor39.AutoSize = True
        Me.LblSensor39.Location = New System.Drawing.Point(221, 144)
        Me.LblSensor39.Name = "LblSensor39"
        Me.LblSensor39.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor39.TabIndex = 53
        Me.LblSensor39.Text = "5 NEAR END"
        '
        'RdbSensor38
        '
        Me.RdbSensor38.AutoCheck = False
        Me.RdbSensor38.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor38.Location = New System.Drawing.Point(380, 122)
        Me.RdbSensor38.Name = "RdbSensor38"
        Me.RdbSensor38.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor38.TabIndex = 52
        Me.RdbSensor38.TabStop = True
        Me.RdbSensor38.Tag = "38"
        Me.RdbSensor38.UseVisualStyleBackColor = True
        '
        'LblSensor38
        '
        Me.LblSensor38.AutoSize = True
        Me.LblSensor38.Location = New System.Drawing.Point(221, 124)
        Me.LblSensor38.Name = "LblSensor38"
        Me.LblSensor38.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor38.TabIndex = 51
        Me.LblSensor38.Text = "5 CARD PATH INPUT"
        '
        'RdbSensor37
        '
        Me.RdbSensor37.AutoCheck = False
        Me.RdbSensor37.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor37.Location = New System.Drawing.Point(380, 102)
        Me.RdbSensor37.Name = "RdbSensor37"
        Me.RdbSensor37.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor37.TabIndex = 50
        Me.RdbSensor37.TabStop = True
        Me.RdbSensor37.Tag = "37"
        Me.RdbSensor37.UseVisualStyleBackColor = True
        '
        'LblSensor37
        '
        Me.LblSensor37.AutoSize = True
        Me.LblSensor37.Location = New System.Drawing.Point(221, 104)
        Me.LblSensor37.Name = "LblSensor37"
        Me.LblSensor37.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor37.TabIndex = 49
        Me.LblSensor37.Text = "5 EMPTY"
        '
        'RdbSensor36
        '
        Me.RdbSensor36.AutoCheck = False
        Me.RdbSensor36.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor36.Location = New System.Drawing.Point(380, 62)
        Me.RdbSensor36.Name = "RdbSensor36"
        Me.RdbSensor36.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor36.TabIndex = 48
        Me.RdbSensor36.TabStop = True
        Me.RdbSensor36.Tag = "36"
        Me.RdbSensor36.UseVisualStyleBackColor = True
        '
        'LblSensor36
        '
        Me.LblSensor36.AutoSize = True
        Me.LblSensor36.Location = New System.Drawing.Point(221, 64)
        Me.LblSensor36.Name = "LblSensor36"
        Me.LblSensor36.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor36.TabIndex = 47
        Me.LblSensor36.Text = "4 NEAR END"
        '
        'RdbSensor35
        '
        Me.RdbSensor35.AutoCheck = False
        Me.RdbSensor35.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor35.Location = New System.Drawing.Point(380, 42)
        Me.RdbSensor35.Name = "RdbSensor35"
        Me.RdbSensor35.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor35.TabIndex = 46
        Me.RdbSensor35.TabStop = True
        Me.RdbSensor35.Tag = "35"
        Me.RdbSensor35.UseVisualStyleBackColor = True
        '
        'LblSensor35
        '
        Me.LblSensor35.AutoSize = True
        Me.LblSensor35.Location = New System.Drawing.Point(221, 44)
        Me.LblSensor35.Name = "LblSensor35"
        Me.LblSensor35.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor35.TabIndex = 45
        Me.LblSensor35.Text = "4 CARD PATH INPUT"
        '
        'RdbSensor34
        '
        Me.RdbSensor34.AutoCheck = False
        Me.RdbSensor34.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor34.Location = New System.Drawing.Point(380, 22)
        Me.RdbSensor34.Name = "RdbSensor34"
        Me.RdbSensor34.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor34.TabIndex = 44
        Me.RdbSensor34.TabStop = True
        Me.RdbSensor34.Tag = "34"
        Me.RdbSensor34.UseVisualStyleBackColor = True
        '
        'LblSensor34
        '
        Me.LblSensor34.AutoSize = True
        Me.LblSensor34.Location = New System.Drawing.Point(221, 24)
        Me.LblSensor34.Name = "LblSensor34"
        Me.LblSensor34.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor34.TabIndex = 43
        Me.LblSensor34.Text = "4 EMPTY"
        '
        'RdbSensor33
        '
        Me.RdbSensor33.AutoCheck = False
        Me.RdbSensor33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor33.Location = New System.Drawing.Point(174, 278)
        Me.RdbSensor33.Name = "RdbSensor33"
        Me.RdbSensor33.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor33.TabIndex = 42
        Me.RdbSensor33.TabStop = True
        Me.RdbSensor33.Tag = "33"
        Me.RdbSensor33.UseVisualStyleBackColor = True
        '
        'LblSensor33
        '
        Me.LblSensor33.AutoSize = True
        Me.LblSensor33.Location = New System.Drawing.Point(15, 280)
        Me.LblSensor33.Name = "LblSensor33"
        Me.LblSensor33.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor33.TabIndex = 41
        Me.LblSensor33.Text = "3 NEAR END"
        '
        'RdbSensor32
        '
        Me.RdbSensor32.AutoCheck = False
        Me.RdbSensor32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor32.Location = New System.Drawing.Point(174, 258)
        Me.RdbSensor32.Name = "RdbSensor32"
        Me.RdbSensor32.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor32.TabIndex = 40
        Me.RdbSensor32.TabStop = True
        Me.RdbSensor32.Tag = "32"
        Me.RdbSensor32.UseVisualStyleBackColor = True
        '
        'LblSensor32
        '
        Me.LblSensor32.AutoSize = True
        Me.LblSensor32.Location = New System.Drawing.Point(15, 260)
        Me.LblSensor32.Name = "LblSensor32"
        Me.LblSensor32.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor32.TabIndex = 39
        Me.LblSensor32.Text = "3 CARD PATH INPUT"
        '
        'RdbSensor31
        '
        Me.RdbSensor31.AutoCheck = False
        Me.RdbSensor31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor31.Location = New System.Drawing.Point(174, 238)
        Me.RdbSensor31.Name = "RdbSensor31"
        Me.RdbSensor31.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor31.TabIndex = 38
        Me.RdbSensor31.TabStop = True
        Me.RdbSensor31.Tag = "31"
        Me.RdbSensor31.UseVisualStyleBackColor = True
        '
        'LblSensor31
        '
        Me.LblSensor31.AutoSize = True
        Me.LblSensor31.Location = New System.Drawing.Point(15, 240)
        Me.LblSensor31.Name = "LblSensor31"
        Me.LblSensor31.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor31.TabIndex = 37
        Me.LblSensor31.Text = "3 EMPTY"
        '
        'RdbSensor30
        '
        Me.RdbSensor30.AutoCheck = False
        Me.RdbSensor30.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor30.Location = New System.Drawing.Point(174, 200)
        Me.RdbSensor30.Name = "RdbSensor30"
        Me.RdbSensor30.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor30.TabIndex = 36
        Me.RdbSensor30.TabStop = True
        Me.RdbSensor30.Tag = "30"
        Me.RdbSensor30.UseVisualStyleBackColor = True
        '
        'LblSensor30
        '
        Me.LblSensor30.AutoSize = True
        Me.LblSensor30.Location = New System.Drawing.Point(15, 202)
        Me.LblSensor30.Name = "LblSensor30"
        Me.LblSensor30.Size = New System.Drawing.Size(104, 16)
        Me.LblSensor30.TabIndex = 35
        Me.LblSensor30.Text = "2 OUTBIN FULL"
        '
        'RdbSensor29
        '
        Me.RdbSensor29.AutoCheck = False
        Me.RdbSensor29.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor29.Location = New System.Drawing.Point(174, 180)
        Me.RdbSensor29.Name = "RdbSensor29"
        Me.RdbSensor29.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor29.TabIndex = 34
        Me.RdbSensor29.TabStop = True
        Me.RdbSensor29.Tag = "29"
        Me.RdbSensor29.UseVisualStyleBackColor = True
        '
        'LblSensor29
        '
        Me.LblSensor29.AutoSize = True
        Me.LblSensor29.Location = New System.Drawing.Point(15, 182)
        Me.LblSensor29.Name = "LblSensor29"
        Me.LblSensor29.Size = New System.Drawing.Size(88, 16)
        Me.LblSensor29.TabIndex = 33
        Me.LblSensor29.Text = "2 NEAR END"
        '
        'RdbSensor28
        '
        Me.RdbSensor28.AutoCheck = False
        Me.RdbSensor28.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor28.Location = New System.Drawing.Point(174, 160)
        Me.RdbSensor28.Name = "RdbSensor28"
        Me.RdbSensor28.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor28.TabIndex = 32
        Me.RdbSensor28.TabStop = True
        Me.RdbSensor28.Tag = "28"
        Me.RdbSensor28.UseVisualStyleBackColor = True
        '
        'LblSensor28
        '
        Me.LblSensor28.AutoSize = True
        Me.LblSensor28.Location = New System.Drawing.Point(15, 162)
        Me.LblSensor28.Name = "LblSensor28"
        Me.LblSensor28.Size = New System.Drawing.Size(140, 16)
        Me.LblSensor28.TabIndex = 31
        Me.LblSensor28.Text = "2 CARD PATH INPUT"
        '
        'RdbSensor27
        '
        Me.RdbSensor27.AutoCheck = False
        Me.RdbSensor27.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor27.Location = New System.Drawing.Point(174, 140)
        Me.RdbSensor27.Name = "RdbSensor27"
        Me.RdbSensor27.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor27.TabIndex = 30
        Me.RdbSensor27.TabStop = True
        Me.RdbSensor27.Tag = "27"
        Me.RdbSensor27.UseVisualStyleBackColor = True
        '
        'LblSensor27
        '
        Me.LblSensor27.AutoSize = True
        Me.LblSensor27.Location = New System.Drawing.Point(15, 142)
        Me.LblSensor27.Name = "LblSensor27"
        Me.LblSensor27.Size = New System.Drawing.Size(65, 16)
        Me.LblSensor27.TabIndex = 29
        Me.LblSensor27.Text = "2 EMPTY"
        '
        'GrpBoxSensCarro
        '
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor25)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor25)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor24)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor24)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor23)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor23)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor4)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor5)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor5)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor4)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor6)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor6)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor3)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor2)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor3)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor1)
        Me.GrpBoxSensCarro.Controls.Add(Me.LblSensor2)
        Me.GrpBoxSensCarro.Controls.Add(Me.RdbSensor1)
        Me.GrpBoxSensCarro.Location = New System.Drawing.Point(6, 10)
        Me.GrpBoxSensCarro.Name = "GrpBoxSensCarro"
        Me.GrpBoxSensCarro.Size = New System.Drawing.Size(212, 208)
        Me.GrpBoxSensCarro.TabIndex = 9
        Me.GrpBoxSensCarro.TabStop = False
        Me.GrpBoxSensCarro.Text = "CARRO"
        '
        'RdbSensor25
        '
        Me.RdbSensor25.AutoCheck = False
        Me.RdbSensor25.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor25.Location = New System.Drawing.Point(175, 182)
        Me.RdbSensor25.Name = "RdbSensor25"
        Me.RdbSensor25.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor25.TabIndex = 22
        Me.RdbSensor25.TabStop = True
        Me.RdbSensor25.Tag = "25"
        Me.RdbSensor25.UseVisualStyleBackColor = True
        '
        'LblSensor25
        '
        Me.LblSensor25.AutoSize = True
        Me.LblSensor25.Location = New System.Drawing.Point(16, 184)
        Me.LblSensor25.Name = "LblSensor25"
        Me.LblSensor25.Size = New System.Drawing.Size(144, 16)
        Me.LblSensor25.TabIndex = 21
        Me.LblSensor25.Text = "CARRIAGE Lifter DOW"
        '
        'RdbSensor24
        '
        Me.RdbSensor24.AutoCheck = False
        Me.RdbSensor24.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor24.Location = New System.Drawing.Point(175, 162)
        Me.RdbSensor24.Name = "RdbSensor24"
        Me.RdbSensor24.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor24.TabIndex = 20
        Me.RdbSensor24.TabStop = True
        Me.RdbSensor24.Tag = "24"
        Me.RdbSensor24.UseVisualStyleBackColor = True
        '
        'LblSensor24
        '
        Me.LblSensor24.AutoSize = True
        Me.LblSensor24.Location = New System.Drawing.Point(16, 164)
        Me.LblSensor24.Name = "LblSensor24"
        Me.LblSensor24.Size = New System.Drawing.Size(130, 16)
        Me.LblSensor24.TabIndex = 19
        Me.LblSensor24.Text = "CARRIAGE Lifter UP"
        '
        'RdbSensor23
        '
        Me.RdbSensor23.AutoCheck = False
        Me.RdbSensor23.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor23.Location = New System.Drawing.Point(175, 142)
        Me.RdbSensor23.Name = "RdbSensor23"
        Me.RdbSensor23.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor23.TabIndex = 18
        Me.RdbSensor23.TabStop = True
        Me.RdbSensor23.Tag = "23"
        Me.RdbSensor23.UseVisualStyleBackColor = True
        '
        'LblSensor23
        '
        Me.LblSensor23.AutoSize = True
        Me.LblSensor23.Location = New System.Drawing.Point(16, 144)
        Me.LblSensor23.Name = "LblSensor23"
        Me.LblSensor23.Size = New System.Drawing.Size(48, 16)
        Me.LblSensor23.TabIndex = 17
        Me.LblSensor23.Text = "X END"
        '
        'RdbSensor4
        '
        Me.RdbSensor4.AutoCheck = False
        Me.RdbSensor4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor4.Location = New System.Drawing.Point(175, 122)
        Me.RdbSensor4.Name = "RdbSensor4"
        Me.RdbSensor4.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor4.TabIndex = 16
        Me.RdbSensor4.TabStop = True
        Me.RdbSensor4.Tag = "4"
        Me.RdbSensor4.UseVisualStyleBackColor = True
        '
        'LblSensor5
        '
        Me.LblSensor5.AutoSize = True
        Me.LblSensor5.Location = New System.Drawing.Point(16, 124)
        Me.LblSensor5.Name = "LblSensor5"
        Me.LblSensor5.Size = New System.Drawing.Size(78, 16)
        Me.LblSensor5.TabIndex = 15
        Me.LblSensor5.Text = "CARD OUT"
        '
        'RdbSensor5
        '
        Me.RdbSensor5.AutoCheck = False
        Me.RdbSensor5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor5.Location = New System.Drawing.Point(175, 102)
        Me.RdbSensor5.Name = "RdbSensor5"
        Me.RdbSensor5.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor5.TabIndex = 14
        Me.RdbSensor5.TabStop = True
        Me.RdbSensor5.Tag = "5"
        Me.RdbSensor5.UseVisualStyleBackColor = True
        '
        'LblSensor4
        '
        Me.LblSensor4.AutoSize = True
        Me.LblSensor4.Location = New System.Drawing.Point(16, 104)
        Me.LblSensor4.Name = "LblSensor4"
        Me.LblSensor4.Size = New System.Drawing.Size(62, 16)
        Me.LblSensor4.TabIndex = 13
        Me.LblSensor4.Text = "CARD IN"
        '
        'RdbSensor6
        '
        Me.RdbSensor6.AutoCheck = False
        Me.RdbSensor6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor6.Location = New System.Drawing.Point(175, 62)
        Me.RdbSensor6.Name = "RdbSensor6"
        Me.RdbSensor6.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor6.TabIndex = 12
        Me.RdbSensor6.TabStop = True
        Me.RdbSensor6.Tag = "6"
        Me.RdbSensor6.UseVisualStyleBackColor = True
        '
        'LblSensor6
        '
        Me.LblSensor6.AutoSize = True
        Me.LblSensor6.Location = New System.Drawing.Point(16, 64)
        Me.LblSensor6.Name = "LblSensor6"
        Me.LblSensor6.Size = New System.Drawing.Size(59, 16)
        Me.LblSensor6.TabIndex = 11
        Me.LblSensor6.Text = "X HOME"
        '
        'RdbSensor3
        '
        Me.RdbSensor3.AutoCheck = False
        Me.RdbSensor3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor3.Location = New System.Drawing.Point(175, 82)
        Me.RdbSensor3.Name = "RdbSensor3"
        Me.RdbSensor3.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor3.TabIndex = 10
        Me.RdbSensor3.TabStop = True
        Me.RdbSensor3.Tag = "3"
        Me.RdbSensor3.UseVisualStyleBackColor = True
        '
        'RdbSensor2
        '
        Me.RdbSensor2.AutoCheck = False
        Me.RdbSensor2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor2.Location = New System.Drawing.Point(175, 42)
        Me.RdbSensor2.Name = "RdbSensor2"
        Me.RdbSensor2.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor2.TabIndex = 9
        Me.RdbSensor2.TabStop = True
        Me.RdbSensor2.Tag = "2"
        Me.RdbSensor2.UseVisualStyleBackColor = True
        '
        'LblSensor3
        '
        Me.LblSensor3.AutoSize = True
        Me.LblSensor3.Location = New System.Drawing.Point(16, 84)
        Me.LblSensor3.Name = "LblSensor3"
        Me.LblSensor3.Size = New System.Drawing.Size(60, 16)
        Me.LblSensor3.TabIndex = 8
        Me.LblSensor3.Text = "Y HOME"
        '
        'LblSensor1
        '
        Me.LblSensor1.AutoSize = True
        Me.LblSensor1.Location = New System.Drawing.Point(16, 24)
        Me.LblSensor1.Name = "LblSensor1"
        Me.LblSensor1.Size = New System.Drawing.Size(91, 16)
        Me.LblSensor1.TabIndex = 4
        Me.LblSensor1.Text = "ROT X HOME"
        '
        'LblSensor2
        '
        Me.LblSensor2.AutoSize = True
        Me.LblSensor2.Location = New System.Drawing.Point(16, 44)
        Me.LblSensor2.Name = "LblSensor2"
        Me.LblSensor2.Size = New System.Drawing.Size(92, 16)
        Me.LblSensor2.TabIndex = 6
        Me.LblSensor2.Text = "ROT Y HOME"
        '
        'RdbSensor1
        '
        Me.RdbSensor1.AutoCheck = False
        Me.RdbSensor1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor1.Location = New System.Drawing.Point(175, 22)
        Me.RdbSensor1.Name = "RdbSensor1"
        Me.RdbSensor1.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor1.TabIndex = 5
        Me.RdbSensor1.TabStop = True
        Me.RdbSensor1.Tag = "1"
        Me.RdbSensor1.UseVisualStyleBackColor = True
        '
        'LblSRTime
        '
        Me.LblSRTime.AutoSize = True
        Me.LblSRTime.Location = New System.Drawing.Point(410, 23)
        Me.LblSRTime.Name = "LblSRTime"
        Me.LblSRTime.Size = New System.Drawing.Size(89, 16)
        Me.LblSRTime.TabIndex = 3
        Me.LblSRTime.Text = "Refresh Time"
        '
        'TxtSRTime
        '
        Me.TxtSRTime.Location = New System.Drawing.Point(365, 20)
        Me.TxtSRTime.Name = "TxtSRTime"
        Me.TxtSRTime.Size = New System.Drawing.Size(45, 22)
        Me.TxtSRTime.TabIndex = 2
        Me.TxtSRTime.Text = "100"
        '
        'ChkBoxReadContinuosly
        '
        Me.ChkBoxReadContinuosly.AutoSize = True
        Me.ChkBoxReadContinuosly.Location = New System.Drawing.Point(246, 22)
        Me.ChkBoxReadContinuosly.Name = "ChkBoxReadContinuosly"
        Me.ChkBoxReadContinuosly.Size = New System.Drawing.Size(104, 20)
        Me.ChkBoxReadContinuosly.TabIndex = 1
        Me.ChkBoxReadContinuosly.Text = "Auto Refresh"
        Me.ChkBoxReadContinuosly.UseVisualStyleBackColor = True
        '
        'BtnReadSensors
        '
        Me.BtnReadSensors.Location = New System.Drawing.Point(171, 15)
        Me.BtnReadSensors.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnReadSensors.Name = "BtnReadSensors"
        Me.BtnReadSensors.Size = New System.Drawing.Size(68, 33)
        Me.BtnReadSensors.TabIndex = 0
        Me.BtnReadSensors.Text = "READ"
        Me.BtnReadSensors.UseVisualStyleBackColor = True
        '
        'TbpCarro
        '
        Me.TbpCarro.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpCarro.Controls.Add(Me.BtnCR_AutoCalibXYaxis)
        Me.TbpCarro.Controls.Add(Me.BtnCR_FinalTest)
        Me.TbpCarro.Controls.Add(Me.BtnCR_StopCycle)
        Me.TbpCarro.Controls.Add(Me.BtnCR_CycleInY)
        Me.TbpCarro.Controls.Add(Me.BtnCR_CycleInX)
        Me.TbpCarro.Controls.Add(Me.Label15)
        Me.TbpCarro.Controls.Add(Me.Label14)
        Me.TbpCarro.Controls.Add(Me.BtnCR_StopMotor)
        Me.TbpCarro.Controls.Add(Me.BtnCR_UnLoadCard)
        Me.TbpCarro.Controls.Add(Me.BtnCR_LoadCard0)
        Me.TbpCarro.Controls.Add(Me.NuD_CR_PwmY)
        Me.TbpCarro.Controls.Add(Me.NuD_CR_PwmX)
        Me.TbpCarro.Controls.Add(Me.BtnCR_AlignedToY)
        Me.TbpCarro.Controls.Add(Me.BtnCR_AlignedToX)
        Me.TbpCarro.Controls.Add(Me.BtnCR_LifterUp)
        Me.TbpCarro.Controls.Add(Me.LblCR_msg0)
        Me.TbpCarro.Controls.Add(Me.BtnCR_LifterDown)
        Me.TbpCarro.Controls.Add(Me.BtnCR_EjectCard)
        Me.TbpCarro.Controls.Add(Me.LblCR_msg4)
        Me.TbpCarro.Controls.Add(Me.Label13)
        Me.TbpCarro.Controls.Add(Me.NuD_CR_PrinterOffset)
        Me.TbpCarro.Controls.Add(Me.BtnCR_PrinterPeload)
        Me.TbpCarro.Controls.Add(Me.LblCR_msg3)
        Me.TbpCarro.Controls.Add(Me.BtnCR_LoadCard)
        Me.TbpCarro.Controls.Add(Me.LblCR_msg2)
        Me.TbpCarro.Controls.Add(Me.LblCR_msg1)
        Me.TbpCarro.Controls.Add(Me.Label11)
        Me.TbpCarro.Controls.Add(Me.Label12)
        Me.TbpCarro.Controls.Add(Me.NuD_CR_Yoffset)
        Me.TbpCarro.Controls.Add(Me.NuD_CR_PreloadfromFeeder)
        Me.TbpCarro.Controls.Add(Me.BtnCR_PreloadCard)
        Me.TbpCarro.Controls.Add(Me.BtnCarroCloseCon)
        Me.TbpCarro.Controls.Add(Me.BtnCarroOpenCon)
        Me.TbpCarro.Location = New System.Drawing.Point(4, 25)
        Me.TbpCarro.Margin = New System.Windows.Forms.Padding(4)
        Me.TbpCarro.Name = "TbpCarro"
        Me.TbpCarro.Size = New System.Drawing.Size(871, 483)
        Me.TbpCarro.TabIndex = 2
        Me.TbpCarro.Text = "CARRIAGE"
        '
        'BtnCR_AutoCalibXYaxis
        '
        Me.BtnCR_AutoCalibXYaxis.Location = New System.Drawing.Point(453, 67)
        Me.BtnCR_AutoCalibXYaxis.Name = "BtnCR_AutoCalibXYaxis"
        Me.BtnCR_AutoCalibXYaxis.Size = New System.Drawing.Size(147, 26)
        Me.BtnCR_AutoCalibXYaxis.TabIndex = 64
        Me.BtnCR_AutoCalibXYaxis.Text = "AUTO CALIBRATION"
        Me.BtnCR_AutoCalibXYaxis.UseVisualStyleBackColor = True
        '
        'BtnCR_FinalTest
        '
        Me.BtnCR_FinalTest.Location = New System.Drawing.Point(585, 452)
        Me.BtnCR_FinalTest.Name = "BtnCR_FinalTest"
        Me.BtnCR_FinalTest.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_FinalTest.TabIndex = 63
        Me.BtnCR_FinalTest.Text = "FINAL TEST"
        Me.BtnCR_FinalTest.UseVisualStyleBackColor = True
        '
        'BtnCR_StopCycle
        '
        Me.BtnCR_StopCycle.Location = New System.Drawing.Point(395, 173)
        Me.BtnCR_StopCycle.Name = "BtnCR_StopCycle"
        Me.BtnCR_StopCycle.Size = New System.Drawing.Size(127, 26)
        Me.BtnCR_StopCycle.TabIndex = 62
        Me.BtnCR_StopCycle.Text = "STOP CYCLE"
        Me.BtnCR_StopCycle.UseVisualStyleBackColor = True
        '
        'BtnCR_CycleInY
        '
        Me.BtnCR_CycleInY.Location = New System.Drawing.Point(253, 173)
        Me.BtnCR_CycleInY.Name = "BtnCR_CycleInY"
        Me.BtnCR_CycleInY.Size = New System.Drawing.Size(127, 26)
        Me.BtnCR_CycleInY.TabIndex = 61
        Me.BtnCR_CycleInY.Text = "CYCLE IN Y"
        Me.BtnCR_CycleInY.UseVisualStyleBackColor = True
        '
        'BtnCR_CycleInX
        '
        Me.BtnCR_CycleInX.Location = New System.Drawing.Point(110, 173)
        Me.BtnCR_CycleInX.Name = "BtnCR_CycleInX"
        Me.BtnCR_CycleInX.Size = New System.Drawing.Size(127, 26)
        Me.BtnCR_CycleInX.TabIndex = 60
        Me.BtnCR_CycleInX.Text = "CYCLE IN X"
        Me.BtnCR_CycleInX.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(107, 149)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(319, 16)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Adjust CLAMP belt tensioning using the button above"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(107, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(239, 16)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Adjust CLAMP pwm rotation on X Y axis"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCR_StopMotor
        '
        Me.BtnCR_StopMotor.Location = New System.Drawing.Point(347, 120)
        Me.BtnCR_StopMotor.Name = "BtnCR_StopMotor"
        Me.BtnCR_StopMotor.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_StopMotor.TabIndex = 57
        Me.BtnCR_StopMotor.Text = "STOP MOTOR"
        Me.BtnCR_StopMotor.UseVisualStyleBackColor = True
        '
        'BtnCR_UnLoadCard
        '
        Me.BtnCR_UnLoadCard.Location = New System.Drawing.Point(224, 120)
        Me.BtnCR_UnLoadCard.Name = "BtnCR_UnLoadCard"
        Me.BtnCR_UnLoadCard.Size = New System.Drawing.Size(117, 26)
        Me.BtnCR_UnLoadCard.TabIndex = 56
        Me.BtnCR_UnLoadCard.Text = "UNLOAD CARD"
        Me.BtnCR_UnLoadCard.UseVisualStyleBackColor = True
        '
        'BtnCR_LoadCard0
        '
        Me.BtnCR_LoadCard0.Location = New System.Drawing.Point(110, 120)
        Me.BtnCR_LoadCard0.Name = "BtnCR_LoadCard0"
        Me.BtnCR_LoadCard0.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_LoadCard0.TabIndex = 55
        Me.BtnCR_LoadCard0.Text = "LOAD CARD"
        Me.BtnCR_LoadCard0.UseVisualStyleBackColor = True
        '
        'NuD_CR_PwmY
        '
        Me.NuD_CR_PwmY.Location = New System.Drawing.Point(395, 70)
        Me.NuD_CR_PwmY.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NuD_CR_PwmY.Name = "NuD_CR_PwmY"
        Me.NuD_CR_PwmY.Size = New System.Drawing.Size(40, 22)
        Me.NuD_CR_PwmY.TabIndex = 54
        '
        'NuD_CR_PwmX
        '
        Me.NuD_CR_PwmX.Location = New System.Drawing.Point(224, 70)
    End Sub

End Class
