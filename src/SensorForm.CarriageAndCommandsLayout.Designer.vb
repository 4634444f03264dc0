Partial Class SensorForm
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'NuD_CR_PwmX
        '
        Me.NuD_CR_PwmX.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NuD_CR_PwmX.Name = "NuD_CR_PwmX"
        Me.NuD_CR_PwmX.Size = New System.Drawing.Size(40, 22)
        Me.NuD_CR_PwmX.TabIndex = 53
        '
        'BtnCR_AlignedToY
        '
        Me.BtnCR_AlignedToY.Location = New System.Drawing.Point(281, 67)
        Me.BtnCR_AlignedToY.Name = "BtnCR_AlignedToY"
        Me.BtnCR_AlignedToY.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_AlignedToY.TabIndex = 52
        Me.BtnCR_AlignedToY.Text = "ALIGNED TO Y"
        Me.BtnCR_AlignedToY.UseVisualStyleBackColor = True
        '
        'BtnCR_AlignedToX
        '
        Me.BtnCR_AlignedToX.Location = New System.Drawing.Point(110, 67)
        Me.BtnCR_AlignedToX.Name = "BtnCR_AlignedToX"
        Me.BtnCR_AlignedToX.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_AlignedToX.TabIndex = 51
        Me.BtnCR_AlignedToX.Text = "ALIGNED TO X"
        Me.BtnCR_AlignedToX.UseVisualStyleBackColor = True
        '
        'BtnCR_LifterUp
        '
        Me.BtnCR_LifterUp.Location = New System.Drawing.Point(281, 211)
        Me.BtnCR_LifterUp.Name = "BtnCR_LifterUp"
        Me.BtnCR_LifterUp.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_LifterUp.TabIndex = 50
        Me.BtnCR_LifterUp.Text = "LIFTER UP"
        Me.BtnCR_LifterUp.UseVisualStyleBackColor = True
        '
        'LblCR_msg0
        '
        Me.LblCR_msg0.AutoSize = True
        Me.LblCR_msg0.Location = New System.Drawing.Point(107, 240)
        Me.LblCR_msg0.Name = "LblCR_msg0"
        Me.LblCR_msg0.Size = New System.Drawing.Size(340, 16)
        Me.LblCR_msg0.TabIndex = 49
        Me.LblCR_msg0.Text = "Adjust photo lifter position and press LIFTER DOWN/UP"
        Me.LblCR_msg0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCR_LifterDown
        '
        Me.BtnCR_LifterDown.Location = New System.Drawing.Point(110, 211)
        Me.BtnCR_LifterDown.Name = "BtnCR_LifterDown"
        Me.BtnCR_LifterDown.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_LifterDown.TabIndex = 48
        Me.BtnCR_LifterDown.Text = "LIFTER DOWN"
        Me.BtnCR_LifterDown.UseVisualStyleBackColor = True
        '
        'BtnCR_EjectCard
        '
        Me.BtnCR_EjectCard.Location = New System.Drawing.Point(110, 452)
        Me.BtnCR_EjectCard.Name = "BtnCR_EjectCard"
        Me.BtnCR_EjectCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_EjectCard.TabIndex = 47
        Me.BtnCR_EjectCard.Text = "EJECT CARD"
        Me.BtnCR_EjectCard.UseVisualStyleBackColor = True
        '
        'LblCR_msg4
        '
        Me.LblCR_msg4.AutoSize = True
        Me.LblCR_msg4.Location = New System.Drawing.Point(107, 427)
        Me.LblCR_msg4.Name = "LblCR_msg4"
        Me.LblCR_msg4.Size = New System.Drawing.Size(508, 16)
        Me.LblCR_msg4.TabIndex = 46
        Me.LblCR_msg4.Text = "Check Printer Alignement : chage offset and retry if not aligned otherwise EJECT c" & _
            "ard"
        Me.LblCR_msg4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(343, 399)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 16)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "Offset"
        '
        'NuD_CR_PrinterOffset
        '
        Me.NuD_CR_PrinterOffset.Location = New System.Drawing.Point(270, 397)
        Me.NuD_CR_PrinterOffset.Maximum = New Decimal(New Integer() {32768, 0, 0, 0})
        Me.NuD_CR_PrinterOffset.Name = "NuD_CR_PrinterOffset"
        Me.NuD_CR_PrinterOffset.Size = New System.Drawing.Size(67, 22)
        Me.NuD_CR_PrinterOffset.TabIndex = 44
        Me.NuD_CR_PrinterOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnCR_PrinterPeload
        '
        Me.BtnCR_PrinterPeload.Location = New System.Drawing.Point(110, 394)
        Me.BtnCR_PrinterPeload.Name = "BtnCR_PrinterPeload"
        Me.BtnCR_PrinterPeload.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_PrinterPeload.TabIndex = 43
        Me.BtnCR_PrinterPeload.Text = "PRINTER PRELOAD"
        Me.BtnCR_PrinterPeload.UseVisualStyleBackColor = True
        '
        'LblCR_msg3
        '
        Me.LblCR_msg3.AutoSize = True
        Me.LblCR_msg3.Location = New System.Drawing.Point(107, 369)
        Me.LblCR_msg3.Name = "LblCR_msg3"
        Me.LblCR_msg3.Size = New System.Drawing.Size(463, 16)
        Me.LblCR_msg3.TabIndex = 42
        Me.LblCR_msg3.Text = "Now we check the alignement with printer module. To skip this step goto Eject"
        Me.LblCR_msg3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCR_LoadCard
        '
        Me.BtnCR_LoadCard.Location = New System.Drawing.Point(110, 337)
        Me.BtnCR_LoadCard.Name = "BtnCR_LoadCard"
        Me.BtnCR_LoadCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_LoadCard.TabIndex = 41
        Me.BtnCR_LoadCard.Text = "CARD LOAD"
        Me.BtnCR_LoadCard.UseVisualStyleBackColor = True
        '
        'LblCR_msg2
        '
        Me.LblCR_msg2.AutoSize = True
        Me.LblCR_msg2.Location = New System.Drawing.Point(107, 314)
        Me.LblCR_msg2.Name = "LblCR_msg2"
        Me.LblCR_msg2.Size = New System.Drawing.Size(530, 16)
        Me.LblCR_msg2.TabIndex = 40
        Me.LblCR_msg2.Text = "Check Alignement : chage offset if not aligned otherwise remove Tcard and LOAD a " & _
            "card"
        Me.LblCR_msg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCR_msg1
        '
        Me.LblCR_msg1.AutoSize = True
        Me.LblCR_msg1.Location = New System.Drawing.Point(107, 294)
        Me.LblCR_msg1.Name = "LblCR_msg1"
        Me.LblCR_msg1.Size = New System.Drawing.Size(270, 16)
        Me.LblCR_msg1.TabIndex = 39
        Me.LblCR_msg1.Text = "Insert manually the special Tcard into feeder"
        Me.LblCR_msg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(343, 268)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 16)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Offset"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 268)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Feeder"
        '
        'NuD_CR_Yoffset
        '
        Me.NuD_CR_Yoffset.Location = New System.Drawing.Point(270, 266)
        Me.NuD_CR_Yoffset.Maximum = New Decimal(New Integer() {32768, 0, 0, 0})
        Me.NuD_CR_Yoffset.Name = "NuD_CR_Yoffset"
        Me.NuD_CR_Yoffset.Size = New System.Drawing.Size(67, 22)
        Me.NuD_CR_Yoffset.TabIndex = 36
        Me.NuD_CR_Yoffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NuD_CR_PreloadfromFeeder
        '
        Me.NuD_CR_PreloadfromFeeder.Location = New System.Drawing.Point(57, 266)
        Me.NuD_CR_PreloadfromFeeder.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NuD_CR_PreloadfromFeeder.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NuD_CR_PreloadfromFeeder.Name = "NuD_CR_PreloadfromFeeder"
        Me.NuD_CR_PreloadfromFeeder.Size = New System.Drawing.Size(40, 22)
        Me.NuD_CR_PreloadfromFeeder.TabIndex = 35
        Me.NuD_CR_PreloadfromFeeder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NuD_CR_PreloadfromFeeder.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'BtnCR_PreloadCard
        '
        Me.BtnCR_PreloadCard.Location = New System.Drawing.Point(110, 263)
        Me.BtnCR_PreloadCard.Name = "BtnCR_PreloadCard"
        Me.BtnCR_PreloadCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCR_PreloadCard.TabIndex = 34
        Me.BtnCR_PreloadCard.Text = "CARD PRELOAD"
        Me.BtnCR_PreloadCard.UseVisualStyleBackColor = True
        '
        'BtnCarroCloseCon
        '
        Me.BtnCarroCloseCon.Location = New System.Drawing.Point(694, 17)
        Me.BtnCarroCloseCon.Name = "BtnCarroCloseCon"
        Me.BtnCarroCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCarroCloseCon.TabIndex = 5
        Me.BtnCarroCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnCarroCloseCon.UseVisualStyleBackColor = True
        '
        'BtnCarroOpenCon
        '
        Me.BtnCarroOpenCon.Location = New System.Drawing.Point(23, 17)
        Me.BtnCarroOpenCon.Name = "BtnCarroOpenCon"
        Me.BtnCarroOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCarroOpenCon.TabIndex = 4
        Me.BtnCarroOpenCon.Text = "OPEN CONNECTION"
        Me.BtnCarroOpenCon.UseVisualStyleBackColor = True
        '
        'TbpCarrEmboss
        '
        Me.TbpCarrEmboss.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_EmbossDrum)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_GetXhomeXend)
        Me.TbpCarrEmboss.Controls.Add(Me.Label21)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_XhomeXend)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnWriteStartXYParam)
        Me.TbpCarrEmboss.Controls.Add(Me.Label20)
        Me.TbpCarrEmboss.Controls.Add(Me.Label19)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_EjectCard)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_EmbossCard)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCREM_LoadCard)
        Me.TbpCarrEmboss.Controls.Add(Me.NuD_CREM_Ystart)
        Me.TbpCarrEmboss.Controls.Add(Me.NuD_CREM_Xstart)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCarEmbossCloseCon)
        Me.TbpCarrEmboss.Controls.Add(Me.BtnCarEmbosOpenCon)
        Me.TbpCarrEmboss.Controls.Add(Me.Label18)
        Me.TbpCarrEmboss.Controls.Add(Me.NuD_CREM_PreloadfromFeeder)
        Me.TbpCarrEmboss.Location = New System.Drawing.Point(4, 25)
        Me.TbpCarrEmboss.Name = "TbpCarrEmboss"
        Me.TbpCarrEmboss.Size = New System.Drawing.Size(871, 483)
        Me.TbpCarrEmboss.TabIndex = 6
        Me.TbpCarrEmboss.Text = "CARRIAGE_EMBOSS"
        '
        'BtnCREM_EmbossDrum
        '
        Me.BtnCREM_EmbossDrum.Location = New System.Drawing.Point(394, 263)
        Me.BtnCREM_EmbossDrum.Name = "BtnCREM_EmbossDrum"
        Me.BtnCREM_EmbossDrum.Size = New System.Drawing.Size(144, 26)
        Me.BtnCREM_EmbossDrum.TabIndex = 68
        Me.BtnCREM_EmbossDrum.Text = "EMBOSS DRUM"
        Me.BtnCREM_EmbossDrum.UseVisualStyleBackColor = True
        '
        'BtnCREM_GetXhomeXend
        '
        Me.BtnCREM_GetXhomeXend.Location = New System.Drawing.Point(542, 82)
        Me.BtnCREM_GetXhomeXend.Name = "BtnCREM_GetXhomeXend"
        Me.BtnCREM_GetXhomeXend.Size = New System.Drawing.Size(184, 26)
        Me.BtnCREM_GetXhomeXend.TabIndex = 67
        Me.BtnCREM_GetXhomeXend.Text = "GET Xhome-Xend distance"
        Me.BtnCREM_GetXhomeXend.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(213, 87)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(325, 16)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Measure the distance of carriage movement on X axis"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCREM_XhomeXend
        '
        Me.BtnCREM_XhomeXend.Location = New System.Drawing.Point(23, 82)
        Me.BtnCREM_XhomeXend.Name = "BtnCREM_XhomeXend"
        Me.BtnCREM_XhomeXend.Size = New System.Drawing.Size(184, 26)
        Me.BtnCREM_XhomeXend.TabIndex = 65
        Me.BtnCREM_XhomeXend.Text = "FIND Xhome-Xend distance"
        Me.BtnCREM_XhomeXend.UseVisualStyleBackColor = True
        '
        'BtnWriteStartXYParam
        '
        Me.BtnWriteStartXYParam.Location = New System.Drawing.Point(564, 138)
        Me.BtnWriteStartXYParam.Name = "BtnWriteStartXYParam"
        Me.BtnWriteStartXYParam.Size = New System.Drawing.Size(162, 26)
        Me.BtnWriteStartXYParam.TabIndex = 64
        Me.BtnWriteStartXYParam.Text = "WRITE PARAMETERS"
        Me.BtnWriteStartXYParam.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(345, 143)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 16)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Y START EMBOSS"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(132, 143)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(125, 16)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "X START EMBOSS"
        '
        'BtnCREM_EjectCard
        '
        Me.BtnCREM_EjectCard.Location = New System.Drawing.Point(300, 325)
        Me.BtnCREM_EjectCard.Name = "BtnCREM_EjectCard"
        Me.BtnCREM_EjectCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCREM_EjectCard.TabIndex = 61
        Me.BtnCREM_EjectCard.Text = "EJECT CARD"
        Me.BtnCREM_EjectCard.UseVisualStyleBackColor = True
        '
        'BtnCREM_EmbossCard
        '
        Me.BtnCREM_EmbossCard.Location = New System.Drawing.Point(204, 263)
        Me.BtnCREM_EmbossCard.Name = "BtnCREM_EmbossCard"
        Me.BtnCREM_EmbossCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCREM_EmbossCard.TabIndex = 60
        Me.BtnCREM_EmbossCard.Text = "EMBOSS 00...00"
        Me.BtnCREM_EmbossCard.UseVisualStyleBackColor = True
        '
        'BtnCREM_LoadCard
        '
        Me.BtnCREM_LoadCard.Location = New System.Drawing.Point(300, 204)
        Me.BtnCREM_LoadCard.Name = "BtnCREM_LoadCard"
        Me.BtnCREM_LoadCard.Size = New System.Drawing.Size(144, 26)
        Me.BtnCREM_LoadCard.TabIndex = 59
        Me.BtnCREM_LoadCard.Text = "CARD LOAD"
        Me.BtnCREM_LoadCard.UseVisualStyleBackColor = True
        '
        'NuD_CREM_Ystart
        '
        Me.NuD_CREM_Ystart.Location = New System.Drawing.Point(476, 141)
        Me.NuD_CREM_Ystart.Maximum = New Decimal(New Integer() {32768, 0, 0, 0})
        Me.NuD_CREM_Ystart.Name = "NuD_CREM_Ystart"
        Me.NuD_CREM_Ystart.Size = New System.Drawing.Size(60, 22)
        Me.NuD_CREM_Ystart.TabIndex = 58
        '
        'NuD_CREM_Xstart
        '
        Me.NuD_CREM_Xstart.Location = New System.Drawing.Point(263, 141)
        Me.NuD_CREM_Xstart.Maximum = New Decimal(New Integer() {32768, 0, 0, 0})
        Me.NuD_CREM_Xstart.Name = "NuD_CREM_Xstart"
        Me.NuD_CREM_Xstart.Size = New System.Drawing.Size(60, 22)
        Me.NuD_CREM_Xstart.TabIndex = 57
        '
        'BtnCarEmbossCloseCon
        '
        Me.BtnCarEmbossCloseCon.Location = New System.Drawing.Point(694, 17)
        Me.BtnCarEmbossCloseCon.Name = "BtnCarEmbossCloseCon"
        Me.BtnCarEmbossCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCarEmbossCloseCon.TabIndex = 41
        Me.BtnCarEmbossCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnCarEmbossCloseCon.UseVisualStyleBackColor = True
        '
        'BtnCarEmbosOpenCon
        '
        Me.BtnCarEmbosOpenCon.Location = New System.Drawing.Point(23, 17)
        Me.BtnCarEmbosOpenCon.Name = "BtnCarEmbosOpenCon"
        Me.BtnCarEmbosOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCarEmbosOpenCon.TabIndex = 40
        Me.BtnCarEmbosOpenCon.Text = "OPEN CONNECTION"
        Me.BtnCarEmbosOpenCon.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Feeder"
        '
        'NuD_CREM_PreloadfromFeeder
        '
        Me.NuD_CREM_PreloadfromFeeder.Location = New System.Drawing.Point(70, 141)
        Me.NuD_CREM_PreloadfromFeeder.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NuD_CREM_PreloadfromFeeder.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NuD_CREM_PreloadfromFeeder.Name = "NuD_CREM_PreloadfromFeeder"
        Me.NuD_CREM_PreloadfromFeeder.Size = New System.Drawing.Size(40, 22)
        Me.NuD_CREM_PreloadfromFeeder.TabIndex = 38
        Me.NuD_CREM_PreloadfromFeeder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NuD_CREM_PreloadfromFeeder.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'TbpCommands
        '
        Me.TbpCommands.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpCommands.Controls.Add(Me.BtnReset)
        Me.TbpCommands.Controls.Add(Me.TxtMachineSN)
        Me.TbpCommands.Controls.Add(Me.BtnWriteSN)
        Me.TbpCommands.Controls.Add(Me.NuD_DisplayCloseTimeout)
        Me.TbpCommands.Controls.Add(Me.NuD_DisplayOpenTimeout)
        Me.TbpCommands.Controls.Add(Me.BtnCommandCloseCon)
        Me.TbpCommands.Controls.Add(Me.BtnCommandOpenCon)
        Me.TbpCommands.Controls.Add(Me.BtnReadSN)
        Me.TbpCommands.Controls.Add(Me.BtnFeederFwVersion)
        Me.TbpCommands.Controls.Add(Me.LockNegativeReject)
        Me.TbpCommands.Controls.Add(Me.BtnUnlockNegativeReject)
        Me.TbpCommands.Controls.Add(Me.BtnLockTopCover)
        Me.TbpCommands.Controls.Add(Me.BtnUnlockTopCover)
        Me.TbpCommands.Controls.Add(Me.BtnLockFeeders)
        Me.TbpCommands.Controls.Add(Me.BtnUnlockFeeders)
        Me.TbpCommands.Controls.Add(Me.PrgBarFw)
        Me.TbpCommands.Controls.Add(Me.BtnInfillFrontIn)
        Me.TbpCommands.Controls.Add(Me.BtnInfillFrontOut)
        Me.TbpCommands.Controls.Add(Me.BtnGetFwVer)
        Me.TbpCommands.Controls.Add(Me.BtnFWdownload)
        Me.TbpCommands.Controls.Add(Me.BtnCloseDisplay)
        Me.TbpCommands.Controls.Add(Me.BtnOpenDisplay)
        Me.TbpCommands.Controls.Add(Me.btnDisableReset)
        Me.TbpCommands.Controls.Add(Me.BtnCarroStopCycle)
        Me.TbpCommands.Controls.Add(Me.BtnCarroCycleInY)
        Me.TbpCommands.Controls.Add(Me.BtnCarroCycleInX)
        Me.TbpCommands.Controls.Add(Me.BtnCarroLiftUp)
        Me.TbpCommands.Controls.Add(Me.BtnCarroLiftDown)
        Me.TbpCommands.Controls.Add(Me.BtnCarroAlignedToY)
        Me.TbpCommands.Controls.Add(Me.BtnCarroAlignedToX)
        Me.TbpCommands.Controls.Add(Me.BtnCarroStopMotor)
        Me.TbpCommands.Controls.Add(Me.BtnCarroUnLoadCard)
        Me.TbpCommands.Controls.Add(Me.BtnCarroLoadCard)
        Me.TbpCommands.Controls.Add(Me.BtnCarroLineUp)
        Me.TbpCommands.Controls.Add(Me.BtnFeederNumbers)
        Me.TbpCommands.Controls.Add(Me.TxtFeederEject)
        Me.TbpCommands.Controls.Add(Me.BtnFeederEject)
        Me.TbpCommands.Controls.Add(Me.TxtFeederReadParam)
        Me.TbpCommands.Controls.Add(Me.BtnFeederReadParam)
        Me.TbpCommands.Controls.Add(Me.TxtFeederPhotoCalib)
        Me.TbpCommands.Controls.Add(Me.BtnFeederPhotoCalib)
        Me.TbpCommands.Controls.Add(Me.BtnTipperPadDown)
        Me.TbpCommands.Controls.Add(Me.BtnTipperPadUp)
        Me.TbpCommands.Controls.Add(Me.TxtTipperTemp)
        Me.TbpCommands.Controls.Add(Me.BtnGetTipperTemp)
        Me.TbpCommands.Controls.Add(Me.BtnTipperResOn)
        Me.TbpCommands.Controls.Add(Me.BtnTipperResOff)
        Me.TbpCommands.Controls.Add(Me.BtnDrumMotorRewind)
        Me.TbpCommands.Controls.Add(Me.BtnDrumMotorForward)
        Me.TbpCommands.Controls.Add(Me.BtnDrumMotorStop)
        Me.TbpCommands.Controls.Add(Me.TxtInfillStep)
        Me.TbpCommands.Controls.Add(Me.BtnReadInfillStep)
        Me.TbpCommands.Controls.Add(Me.TxtPunch)
        Me.TbpCommands.Controls.Add(Me.BtnPunch)
        Me.TbpCommands.Controls.Add(Me.BtnResetDrum)
        Me.TbpCommands.Controls.Add(Me.BtnInfillIn)
        Me.TbpCommands.Controls.Add(Me.BtnInfillOut)
        Me.TbpCommands.Controls.Add(Me.BtnGetParametes)
        Me.TbpCommands.Location = New System.Drawing.Point(4, 25)
        Me.TbpCommands.Name = "TbpCommands"
        Me.TbpCommands.Size = New System.Drawing.Size(871, 483)
        Me.TbpCommands.TabIndex = 4
        Me.TbpCommands.Text = "COMMANDS"
        '
        'BtnReset
        '
        Me.BtnReset.Location = New System.Drawing.Point(21, 62)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(110, 26)
        Me.BtnReset.TabIndex = 65
        Me.BtnReset.Text = "RESET"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'TxtMachineSN
        '
        Me.TxtMachineSN.Location = New System.Drawing.Point(110, 251)
        Me.TxtMachineSN.MaxLength = 16
        Me.TxtMachineSN.Name = "TxtMachineSN"
        Me.TxtMachineSN.Size = New System.Drawing.Size(150, 22)
        Me.TxtMachineSN.TabIndex = 64
        '
        'BtnWriteSN
        '
        Me.BtnWriteSN.Location = New System.Drawing.Point(266, 249)
        Me.BtnWriteSN.Name = "BtnWriteSN"
        Me.BtnWriteSN.Size = New System.Drawing.Size(82, 26)
        Me.BtnWriteSN.TabIndex = 63
        Me.BtnWriteSN.Text = "WRITE SN"
        Me.BtnWriteSN.UseVisualStyleBackColor = True
        Me.BtnWriteSN.Visible = False
        '
        'NuD_DisplayCloseTimeout
        '
        Me.NuD_DisplayCloseTimeout.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NuD_DisplayCloseTimeout.Location = New System.Drawing.Point(687, 264)
        Me.NuD_DisplayCloseTimeout.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NuD_DisplayCloseTimeout.Name = "NuD_DisplayCloseTimeout"
        Me.NuD_DisplayCloseTimeout.Size = New System.Drawing.Size(55, 22)
        Me.NuD_DisplayCloseTimeout.TabIndex = 62
        Me.NuD_DisplayCloseTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NuD_DisplayOpenTimeout
        '
        Me.NuD_DisplayOpenTimeout.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NuD_DisplayOpenTimeout.Location = New System.Drawing.Point(687, 232)
        Me.NuD_DisplayOpenTimeout.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NuD_DisplayOpenTimeout.Name = "NuD_DisplayOpenTimeout"
        Me.NuD_DisplayOpenTimeout.Size = New System.Drawing.Size(55, 22)
        Me.NuD_DisplayOpenTimeout.TabIndex = 61
        Me.NuD_DisplayOpenTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnCommandCloseCon
        '
        Me.BtnCommandCloseCon.Location = New System.Drawing.Point(694, 13)
        Me.BtnCommandCloseCon.Name = "BtnCommandCloseCon"
        Me.BtnCommandCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCommandCloseCon.TabIndex = 60
        Me.BtnCommandCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnCommandCloseCon.UseVisualStyleBackColor = True
        '
        'BtnCommandOpenCon
        '
        Me.BtnCommandOpenCon.Location = New System.Drawing.Point(22, 13)
        Me.BtnCommandOpenCon.Name = "BtnCommandOpenCon"
        Me.BtnCommandOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCommandOpenCon.TabIndex = 59
        Me.BtnCommandOpenCon.Text = "OPEN CONNECTION"
        Me.BtnCommandOpenCon.UseVisualStyleBackColor = True
        '
        'BtnReadSN
        '
        Me.BtnReadSN.Location = New System.Drawing.Point(21, 249)
        Me.BtnReadSN.Name = "BtnReadSN"
        Me.BtnReadSN.Size = New System.Drawing.Size(83, 26)
        Me.BtnReadSN.TabIndex = 58
        Me.BtnReadSN.Text = "READ SN"
        Me.BtnReadSN.UseVisualStyleBackColor = True
        '
        'BtnFeederFwVersion
        '
        Me.BtnFeederFwVersion.Location = New System.Drawing.Point(22, 323)
        Me.BtnFeederFwVersion.Name = "BtnFeederFwVersion"
        Me.BtnFeederFwVersion.Size = New System.Drawing.Size(127, 26)
        Me.BtnFeederFwVersion.TabIndex = 57
        Me.BtnFeederFwVersion.Text = "FEEDER FW VER"
        Me.BtnFeederFwVersion.UseVisualStyleBackColor = True
        '
        'LockNegativeReject
        '
        Me.LockNegativeReject.Location = New System.Drawing.Point(524, 449)
        Me.LockNegativeReject.Name = "LockNegativeReject"
        Me.LockNegativeReject.Size = New System.Drawing.Size(157, 26)
        Me.LockNegativeReject.TabIndex = 56
        Me.LockNegativeReject.Text = "LOCK Neg Reject"
        Me.LockNegativeReject.UseVisualStyleBackColor = True
        '
        'BtnUnlockNegativeReject
        '
        Me.BtnUnlockNegativeReject.Location = New System.Drawing.Point(524, 417)
        Me.BtnUnlockNegativeReject.Name = "BtnUnlockNegativeReject"
        Me.BtnUnlockNegativeReject.Size = New System.Drawing.Size(157, 26)
        Me.BtnUnlockNegativeReject.TabIndex = 55
        Me.BtnUnlockNegativeReject.Text = "UNLOCK Neg Reject"
        Me.BtnUnlockNegativeReject.UseVisualStyleBackColor = True
        '
        'BtnLockTopCover
        '
        Me.BtnLockTopCover.Location = New System.Drawing.Point(524, 385)
        Me.BtnLockTopCover.Name = "BtnLockTopCover"
        Me.BtnLockTopCover.Size = New System.Drawing.Size(157, 26)
        Me.BtnLockTopCover.TabIndex = 54
        Me.BtnLockTopCover.Text = "LOCK TOP COVER"
        Me.BtnLockTopCover.UseVisualStyleBackColor = True
        '
        'BtnUnlockTopCover
        '
        Me.BtnUnlockTopCover.Location = New System.Drawing.Point(524, 353)
        Me.BtnUnlockTopCover.Name = "BtnUnlockTopCover"
        Me.BtnUnlockTopCover.Size = New System.Drawing.Size(157, 26)
        Me.BtnUnlockTopCover.TabIndex = 53
        Me.BtnUnlockTopCover.Text = "UNLOCK TOP COVER"
        Me.BtnUnlockTopCover.UseVisualStyleBackColor = True
        '
        'BtnLockFeeders
        '
        Me.BtnLockFeeders.Location = New System.Drawing.Point(524, 323)
        Me.BtnLockFeeders.Name = "BtnLockFeeders"
        Me.BtnLockFeeders.Size = New System.Drawing.Size(157, 26)
        Me.BtnLockFeeders.TabIndex = 52
        Me.BtnLockFeeders.Text = "LOCK FEEDERS"
        Me.BtnLockFeeders.UseVisualStyleBackColor = True
        '
        'BtnUnlockFeeders
        '
        Me.BtnUnlockFeeders.Location = New System.Drawing.Point(524, 291)
        Me.BtnUnlockFeeders.Name = "BtnUnlockFeeders"
        Me.BtnUnlockFeeders.Size = New System.Drawing.Size(157, 26)
        Me.BtnUnlockFeeders.TabIndex = 51
        Me.BtnUnlockFeeders.Text = "UNLOCK FEEDERS"
        Me.BtnUnlockFeeders.UseVisualStyleBackColor = True
        '
        'PrgBarFw
        '
        Me.PrgBarFw.Location = New System.Drawing.Point(138, 206)
        Me.PrgBarFw.MarqueeAnimationSpeed = 0
        Me.PrgBarFw.Name = "PrgBarFw"
        Me.PrgBarFw.Size = New System.Drawing.Size(144, 25)
        Me.PrgBarFw.Step = 1
        Me.PrgBarFw.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PrgBarFw.TabIndex = 50
        Me.PrgBarFw.Visible = False
        '
        'BtnInfillFrontIn
        '
        Me.BtnInfillFrontIn.Location = New System.Drawing.Point(183, 158)
        Me.BtnInfillFrontIn.Name = "BtnInfillFrontIn"
        Me.BtnInfillFrontIn.Size = New System.Drawing.Size(136, 26)
        Me.BtnInfillFrontIn.TabIndex = 49
        Me.BtnInfillFrontIn.Text = "INFILL FRONT IN"
        Me.BtnInfillFrontIn.UseVisualStyleBackColor = True
        '
        'BtnInfillFrontOut
        '
        Me.BtnInfillFrontOut.Location = New System.Drawing.Point(183, 126)
        Me.BtnInfillFrontOut.Name = "BtnInfillFrontOut"
        Me.BtnInfillFrontOut.Size = New System.Drawing.Size(136, 26)
        Me.BtnInfillFrontOut.TabIndex = 48
        Me.BtnInfillFrontOut.Text = "INFILL FRONT OUT"
        Me.BtnInfillFrontOut.UseVisualStyleBackColor = True
        '
        'BtnGetFwVer
        '
        Me.BtnGetFwVer.Location = New System.Drawing.Point(21, 158)
        Me.BtnGetFwVer.Name = "BtnGetFwVer"
        Me.BtnGetFwVer.Size = New System.Drawing.Size(110, 26)
        Me.BtnGetFwVer.TabIndex = 47
        Me.BtnGetFwVer.Text = "Get Fw Version"
        Me.BtnGetFwVer.UseVisualStyleBackColor = True
        '
        'BtnFWdownload
        '
        Me.BtnFWdownload.Location = New System.Drawing.Point(22, 205)
        Me.BtnFWdownload.Name = "BtnFWdownload"
        Me.BtnFWdownload.Size = New System.Drawing.Size(110, 26)
        Me.BtnFWdownload.TabIndex = 46
        Me.BtnFWdownload.Text = "DownloadFw"
        Me.BtnFWdownload.UseVisualStyleBackColor = True
        '
        'BtnCloseDisplay
        '
        Me.BtnCloseDisplay.Location = New System.Drawing.Point(524, 261)
        Me.BtnCloseDisplay.Name = "BtnCloseDisplay"
        Me.BtnCloseDisplay.Size = New System.Drawing.Size(157, 26)
        Me.BtnCloseDisplay.TabIndex = 45
        Me.BtnCloseDisplay.Text = "CLOSE DISPLAY"
        Me.BtnCloseDisplay.UseVisualStyleBackColor = True
        '
        'BtnOpenDisplay
        '
        Me.BtnOpenDisplay.Location = New System.Drawing.Point(524, 229)
        Me.BtnOpenDisplay.Name = "BtnOpenDisplay"
        Me.BtnOpenDisplay.Size = New System.Drawing.Size(157, 26)
        Me.BtnOpenDisplay.TabIndex = 44
        Me.BtnOpenDisplay.Text = "OPEN DISPLAY"
        Me.BtnOpenDisplay.UseVisualStyleBackColor = True
        '
        'btnDisableReset
        '
        Me.btnDisableReset.Location = New System.Drawing.Point(21, 126)
        Me.btnDisableReset.Name = "btnDisableReset"
        Me.btnDisableReset.Size = New System.Drawing.Size(110, 26)
        Me.btnDisableReset.TabIndex = 43
        Me.btnDisableReset.Text = "Disable Reset"
        Me.btnDisableReset.UseVisualStyleBackColor = True
        '
        'BtnCarroStopCycle
        '
        Me.BtnCarroStopCycle.Location = New System.Drawing.Point(358, 415)
        Me.BtnCarroStopCycle.Name = "BtnCarroStopCycle"
        Me.BtnCarroStopCycle.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroStopCycle.TabIndex = 42
        Me.BtnCarroStopCycle.Text = "STOP CYCLE"
        Me.BtnCarroStopCycle.UseVisualStyleBackColor = True
        '
        'BtnCarroCycleInY
        '
        Me.BtnCarroCycleInY.Location = New System.Drawing.Point(358, 383)
        Me.BtnCarroCycleInY.Name = "BtnCarroCycleInY"
        Me.BtnCarroCycleInY.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroCycleInY.TabIndex = 41
        Me.BtnCarroCycleInY.Text = "CYCLE IN Y"
        Me.BtnCarroCycleInY.UseVisualStyleBackColor = True
        '
        'BtnCarroCycleInX
        '
        Me.BtnCarroCycleInX.Location = New System.Drawing.Point(358, 353)
        Me.BtnCarroCycleInX.Name = "BtnCarroCycleInX"
        Me.BtnCarroCycleInX.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroCycleInX.TabIndex = 40
        Me.BtnCarroCycleInX.Text = "CYCLE IN X"
        Me.BtnCarroCycleInX.UseVisualStyleBackColor = True
        '
        'BtnCarroLiftUp
        '
        Me.BtnCarroLiftUp.Location = New System.Drawing.Point(358, 321)
        Me.BtnCarroLiftUp.Name = "BtnCarroLiftUp"
        Me.BtnCarroLiftUp.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroLiftUp.TabIndex = 39
        Me.BtnCarroLiftUp.Text = "LIFT UP"
        Me.BtnCarroLiftUp.UseVisualStyleBackColor = True
        '
        'BtnCarroLiftDown
        '
        Me.BtnCarroLiftDown.Location = New System.Drawing.Point(358, 291)
        Me.BtnCarroLiftDown.Name = "BtnCarroLiftDown"
        Me.BtnCarroLiftDown.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroLiftDown.TabIndex = 38
        Me.BtnCarroLiftDown.Text = "LIFT DOWN"
        Me.BtnCarroLiftDown.UseVisualStyleBackColor = True
        '
        'BtnCarroAlignedToY
        '
        Me.BtnCarroAlignedToY.Location = New System.Drawing.Point(192, 447)
        Me.BtnCarroAlignedToY.Name = "BtnCarroAlignedToY"
        Me.BtnCarroAlignedToY.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroAlignedToY.TabIndex = 37
        Me.BtnCarroAlignedToY.Text = "ALIGNED TO Y"
        Me.BtnCarroAlignedToY.UseVisualStyleBackColor = True
        '
        'BtnCarroAlignedToX
        '
        Me.BtnCarroAlignedToX.Location = New System.Drawing.Point(192, 415)
        Me.BtnCarroAlignedToX.Name = "BtnCarroAlignedToX"
        Me.BtnCarroAlignedToX.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroAlignedToX.TabIndex = 36
        Me.BtnCarroAlignedToX.Text = "ALIGNED TO X"
        Me.BtnCarroAlignedToX.UseVisualStyleBackColor = True
        '
        'BtnCarroStopMotor
        '
        Me.BtnCarroStopMotor.Location = New System.Drawing.Point(192, 383)
        Me.BtnCarroStopMotor.Name = "BtnCarroStopMotor"
        Me.BtnCarroStopMotor.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroStopMotor.TabIndex = 35
        Me.BtnCarroStopMotor.Text = "STOP MOTOR"
        Me.BtnCarroStopMotor.UseVisualStyleBackColor = True
        '
        'BtnCarroUnLoadCard
        '
        Me.BtnCarroUnLoadCard.Location = New System.Drawing.Point(192, 353)
        Me.BtnCarroUnLoadCard.Name = "BtnCarroUnLoadCard"
        Me.BtnCarroUnLoadCard.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroUnLoadCard.TabIndex = 34
        Me.BtnCarroUnLoadCard.Text = "UNLOAD CARD"
        Me.BtnCarroUnLoadCard.UseVisualStyleBackColor = True
        '
        'BtnCarroLoadCard
        '
        Me.BtnCarroLoadCard.Location = New System.Drawing.Point(192, 321)
        Me.BtnCarroLoadCard.Name = "BtnCarroLoadCard"
        Me.BtnCarroLoadCard.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroLoadCard.TabIndex = 33
        Me.BtnCarroLoadCard.Text = "LOAD CARD"
        Me.BtnCarroLoadCard.UseVisualStyleBackColor = True
        '
        'BtnCarroLineUp
        '
        Me.BtnCarroLineUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCarroLineUp.Location = New System.Drawing.Point(192, 290)
        Me.BtnCarroLineUp.Name = "BtnCarroLineUp"
        Me.BtnCarroLineUp.Size = New System.Drawing.Size(127, 26)
        Me.BtnCarroLineUp.TabIndex = 32
        Me.BtnCarroLineUp.Text = "CARRIAGE LINE UP"
        Me.BtnCarroLineUp.UseVisualStyleBackColor = True
        '
        'BtnFeederNumbers
        '
        Me.BtnFeederNumbers.Location = New System.Drawing.Point(22, 291)
        Me.BtnFeederNumbers.Name = "BtnFeederNumbers"
        Me.BtnFeederNumbers.Size = New System.Drawing.Size(127, 26)
        Me.BtnFeederNumbers.TabIndex = 31
        Me.BtnFeederNumbers.Text = "NUM OF FEEDER"
        Me.BtnFeederNumbers.UseVisualStyleBackColor = True
        '
        'TxtFeederEject
        '
        Me.TxtFeederEject.Location = New System.Drawing.Point(155, 419)
        Me.TxtFeederEject.MaxLength = 1
        Me.TxtFeederEject.Name = "TxtFeederEject"
        Me.TxtFeederEject.Size = New System.Drawing.Size(18, 22)
        Me.TxtFeederEject.TabIndex = 30
        '
        'BtnFeederEject
        '
        Me.BtnFeederEject.Location = New System.Drawing.Point(22, 417)
        Me.BtnFeederEject.Name = "BtnFeederEject"
        Me.BtnFeederEject.Size = New System.Drawing.Size(127, 26)
        Me.BtnFeederEject.TabIndex = 29
        Me.BtnFeederEject.Text = "EJECT CARD"
        Me.BtnFeederEject.UseVisualStyleBackColor = True
        '
        'TxtFeederReadParam
        '
        Me.TxtFeederReadParam.Location = New System.Drawing.Point(155, 387)
        Me.TxtFeederReadParam.MaxLength = 1
        Me.TxtFeederReadParam.Name = "TxtFeederReadParam"
        Me.TxtFeederReadParam.Size = New System.Drawing.Size(18, 22)
        Me.TxtFeederReadParam.TabIndex = 28
        '
        'BtnFeederReadParam
        '
        Me.BtnFeederReadParam.Location = New System.Drawing.Point(22, 385)
        Me.BtnFeederReadParam.Name = "BtnFeederReadParam"
        Me.BtnFeederReadParam.Size = New System.Drawing.Size(127, 26)
        Me.BtnFeederReadParam.TabIndex = 27
        Me.BtnFeederReadParam.Text = "READ Photo Par."
        Me.BtnFeederReadParam.UseVisualStyleBackColor = True
        '
        'TxtFeederPhotoCalib
        '
        Me.TxtFeederPhotoCalib.Location = New System.Drawing.Point(155, 355)
        Me.TxtFeederPhotoCalib.MaxLength = 1
        Me.TxtFeederPhotoCalib.Name = "TxtFeederPhotoCalib"
        Me.TxtFeederPhotoCalib.Size = New System.Drawing.Size(18, 22)
        Me.TxtFeederPhotoCalib.TabIndex = 26
        '
        'BtnFeederPhotoCalib
        '
        Me.BtnFeederPhotoCalib.Location = New System.Drawing.Point(22, 353)
        Me.BtnFeederPhotoCalib.Name = "BtnFeederPhotoCalib"
        Me.BtnFeederPhotoCalib.Size = New System.Drawing.Size(127, 26)
        Me.BtnFeederPhotoCalib.TabIndex = 25
        Me.BtnFeederPhotoCalib.Text = "PHOTO CALIB."
        Me.BtnFeederPhotoCalib.UseVisualStyleBackColor = True
        '
        'BtnTipperPadDown
        '
        Me.BtnTipperPadDown.Location = New System.Drawing.Point(538, 190)
        Me.BtnTipperPadDown.Name = "BtnTipperPadDown"
        Me.BtnTipperPadDown.Size = New System.Drawing.Size(127, 26)
        Me.BtnTipperPadDown.TabIndex = 24
        Me.BtnTipperPadDown.Text = "TP Pad Down"
        Me.BtnTipperPadDown.UseVisualStyleBackColor = True
        '
        'BtnTipperPadUp
        '
        Me.BtnTipperPadUp.Location = New System.Drawing.Point(538, 158)
        Me.BtnTipperPadUp.Name = "BtnTipperPadUp"
        Me.BtnTipperPadUp.Size = New System.Drawing.Size(127, 26)
        Me.BtnTipperPadUp.TabIndex = 23
        Me.BtnTipperPadUp.Text = "TP Pad Up"
        Me.BtnTipperPadUp.UseVisualStyleBackColor = True
        '
        'TxtTipperTemp
        '
        Me.TxtTipperTemp.Location = New System.Drawing.Point(665, 128)
        Me.TxtTipperTemp.Name = "TxtTipperTemp"
        Me.TxtTipperTemp.Size = New System.Drawing.Size(36, 22)
        Me.TxtTipperTemp.TabIndex = 22
        '
        'BtnGetTipperTemp
        '
        Me.BtnGetTipperTemp.Location = New System.Drawing.Point(538, 126)
        Me.BtnGetTipperTemp.Name = "BtnGetTipperTemp"
        Me.BtnGetTipperTemp.Size = New System.Drawing.Size(127, 26)
        Me.BtnGetTipperTemp.TabIndex = 21
        Me.BtnGetTipperTemp.Text = "GET Temperature"
        Me.BtnGetTipperTemp.UseVisualStyleBackColor = True
        '
        'BtnTipperResOn
        '
        Me.BtnTipperResOn.Location = New System.Drawing.Point(538, 94)
        Me.BtnTipperResOn.Name = "BtnTipperResOn"
        Me.BtnTipperResOn.Size = New System.Drawing.Size(127, 26)
        Me.BtnTipperResOn.TabIndex = 20
        Me.BtnTipperResOn.Text = "TP Resistance On"
        Me.BtnTipperResOn.UseVisualStyleBackColor = True
        '
        'BtnTipperResOff
        '
        Me.BtnTipperResOff.Location = New System.Drawing.Point(538, 62)
        Me.BtnTipperResOff.Name = "BtnTipperResOff"
        Me.BtnTipperResOff.Size = New System.Drawing.Size(127, 26)
        Me.BtnTipperResOff.TabIndex = 19
        Me.BtnTipperResOff.Text = "TP Resistance Off"
        Me.BtnTipperResOff.UseVisualStyleBackColor = True
        '
        'BtnDrumMotorRewind
        '
        Me.BtnDrumMotorRewind.Location = New System.Drawing.Point(358, 222)
        Me.BtnDrumMotorRewind.Name = "BtnDrumMotorRewind"
        Me.BtnDrumMotorRewind.Size = New System.Drawing.Size(127, 26)
        Me.BtnDrumMotorRewind.TabIndex = 18
        Me.BtnDrumMotorRewind.Text = "DRUM Motor RW"
        Me.BtnDrumMotorRewind.UseVisualStyleBackColor = True
        '
        'BtnDrumMotorForward
        '
        Me.BtnDrumMotorForward.Location = New System.Drawing.Point(358, 190)
        Me.BtnDrumMotorForward.Name = "BtnDrumMotorForward"
        Me.BtnDrumMotorForward.Size = New System.Drawing.Size(127, 26)
        Me.BtnDrumMotorForward.TabIndex = 17
        Me.BtnDrumMotorForward.Text = "DRUM Motor FW"
        Me.BtnDrumMotorForward.UseVisualStyleBackColor = True
        '
        'BtnDrumMotorStop
        '
        Me.BtnDrumMotorStop.Location = New System.Drawing.Point(358, 158)
        Me.BtnDrumMotorStop.Name = "BtnDrumMotorStop"
        Me.BtnDrumMotorStop.Size = New System.Drawing.Size(127, 26)
        Me.BtnDrumMotorStop.TabIndex = 16
        Me.BtnDrumMotorStop.Text = "DRUM Motor Stop"
        Me.BtnDrumMotorStop.UseVisualStyleBackColor = True
        '
    End Sub
End Class
