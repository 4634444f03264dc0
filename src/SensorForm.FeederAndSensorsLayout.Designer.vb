Imports System.Globalization.CultureInfo
Imports System.ComponentModel
Imports System.Management


Partial Public Class SensorForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.GrpBoxFeederSensors.Controls.Add(Me.RdbFeederOutBinFull)
        Me.GrpBoxFeederSensors.Controls.Add(Me.lblFeederOutBinFull)
        Me.GrpBoxFeederSensors.Controls.Add(Me.RdbFeederNearEnd)
        Me.GrpBoxFeederSensors.Controls.Add(Me.Label7)
        Me.GrpBoxFeederSensors.Controls.Add(Me.RdbFeederInput)
        Me.GrpBoxFeederSensors.Controls.Add(Me.Label8)
        Me.GrpBoxFeederSensors.Controls.Add(Me.RdbFeederEmpty)
        Me.GrpBoxFeederSensors.Controls.Add(Me.Label9)
        Me.GrpBoxFeederSensors.Location = New System.Drawing.Point(434, 103)
        Me.GrpBoxFeederSensors.Name = "GrpBoxFeederSensors"
        Me.GrpBoxFeederSensors.Size = New System.Drawing.Size(292, 133)
        Me.GrpBoxFeederSensors.TabIndex = 34
        Me.GrpBoxFeederSensors.TabStop = False
        Me.GrpBoxFeederSensors.Text = "Feeder Sensors"
        '
        'RdbFeederCoverOpen
        '
        Me.RdbFeederCoverOpen.AutoCheck = False
        Me.RdbFeederCoverOpen.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbFeederCoverOpen.Location = New System.Drawing.Point(247, 24)
        Me.RdbFeederCoverOpen.Name = "RdbFeederCoverOpen"
        Me.RdbFeederCoverOpen.Size = New System.Drawing.Size(20, 20)
        Me.RdbFeederCoverOpen.TabIndex = 49
        Me.RdbFeederCoverOpen.TabStop = True
        Me.RdbFeederCoverOpen.Tag = "46"
        Me.RdbFeederCoverOpen.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(111, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "COVER OPEN"
        '
        'BtnFD_SensorRead
        '
        Me.BtnFD_SensorRead.Location = New System.Drawing.Point(21, 61)
        Me.BtnFD_SensorRead.Name = "BtnFD_SensorRead"
        Me.BtnFD_SensorRead.Size = New System.Drawing.Size(70, 26)
        Me.BtnFD_SensorRead.TabIndex = 47
        Me.BtnFD_SensorRead.Text = "READ"
        Me.BtnFD_SensorRead.UseVisualStyleBackColor = True
        '
        'RdbFeederOutBinFull
        '
        Me.RdbFeederOutBinFull.AutoCheck = False
        Me.RdbFeederOutBinFull.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbFeederOutBinFull.Location = New System.Drawing.Point(247, 104)
        Me.RdbFeederOutBinFull.Name = "RdbFeederOutBinFull"
        Me.RdbFeederOutBinFull.Size = New System.Drawing.Size(20, 20)
        Me.RdbFeederOutBinFull.TabIndex = 46
        Me.RdbFeederOutBinFull.TabStop = True
        Me.RdbFeederOutBinFull.Tag = "30"
        Me.RdbFeederOutBinFull.UseVisualStyleBackColor = True
        '
        'lblFeederOutBinFull
        '
        Me.lblFeederOutBinFull.AutoSize = True
        Me.lblFeederOutBinFull.Location = New System.Drawing.Point(111, 106)
        Me.lblFeederOutBinFull.Name = "lblFeederOutBinFull"
        Me.lblFeederOutBinFull.Size = New System.Drawing.Size(94, 16)
        Me.lblFeederOutBinFull.TabIndex = 45
        Me.lblFeederOutBinFull.Text = "OUTBIN FULL"
        '
        'RdbFeederNearEnd
        '
        Me.RdbFeederNearEnd.AutoCheck = False
        Me.RdbFeederNearEnd.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbFeederNearEnd.Location = New System.Drawing.Point(247, 84)
        Me.RdbFeederNearEnd.Name = "RdbFeederNearEnd"
        Me.RdbFeederNearEnd.Size = New System.Drawing.Size(20, 20)
        Me.RdbFeederNearEnd.TabIndex = 44
        Me.RdbFeederNearEnd.TabStop = True
        Me.RdbFeederNearEnd.Tag = "29"
        Me.RdbFeederNearEnd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(111, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 16)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "NEAR END"
        '
        'RdbFeederInput
        '
        Me.RdbFeederInput.AutoCheck = False
        Me.RdbFeederInput.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbFeederInput.Location = New System.Drawing.Point(247, 64)
        Me.RdbFeederInput.Name = "RdbFeederInput"
        Me.RdbFeederInput.Size = New System.Drawing.Size(20, 20)
        Me.RdbFeederInput.TabIndex = 42
        Me.RdbFeederInput.TabStop = True
        Me.RdbFeederInput.Tag = "28"
        Me.RdbFeederInput.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(111, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 16)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "CARD PATH INPUT"
        '
        'RdbFeederEmpty
        '
        Me.RdbFeederEmpty.AutoCheck = False
        Me.RdbFeederEmpty.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbFeederEmpty.Location = New System.Drawing.Point(247, 44)
        Me.RdbFeederEmpty.Name = "RdbFeederEmpty"
        Me.RdbFeederEmpty.Size = New System.Drawing.Size(20, 20)
        Me.RdbFeederEmpty.TabIndex = 40
        Me.RdbFeederEmpty.TabStop = True
        Me.RdbFeederEmpty.Tag = "27"
        Me.RdbFeederEmpty.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(111, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 16)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "EMPTY"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(227, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Cards"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Feeder"
        '
        'NuD_FD_NumEject
        '
        Me.NuD_FD_NumEject.Location = New System.Drawing.Point(230, 195)
        Me.NuD_FD_NumEject.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NuD_FD_NumEject.Name = "NuD_FD_NumEject"
        Me.NuD_FD_NumEject.Size = New System.Drawing.Size(40, 22)
        Me.NuD_FD_NumEject.TabIndex = 31
        Me.NuD_FD_NumEject.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NuD_FD_EjectionFeeder
        '
        Me.NuD_FD_EjectionFeeder.Location = New System.Drawing.Point(23, 195)
        Me.NuD_FD_EjectionFeeder.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NuD_FD_EjectionFeeder.Name = "NuD_FD_EjectionFeeder"
        Me.NuD_FD_EjectionFeeder.Size = New System.Drawing.Size(40, 22)
        Me.NuD_FD_EjectionFeeder.TabIndex = 30
        '
        'BtnFD_EjectionTest
        '
        Me.BtnFD_EjectionTest.Location = New System.Drawing.Point(83, 192)
        Me.BtnFD_EjectionTest.Name = "BtnFD_EjectionTest"
        Me.BtnFD_EjectionTest.Size = New System.Drawing.Size(127, 26)
        Me.BtnFD_EjectionTest.TabIndex = 29
        Me.BtnFD_EjectionTest.Text = "EJECTION TEST"
        Me.BtnFD_EjectionTest.UseVisualStyleBackColor = True
        '
        'BtnFeeCloseCon
        '
        Me.BtnFeeCloseCon.Location = New System.Drawing.Point(694, 17)
        Me.BtnFeeCloseCon.Name = "BtnFeeCloseCon"
        Me.BtnFeeCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnFeeCloseCon.TabIndex = 28
        Me.BtnFeeCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnFeeCloseCon.UseVisualStyleBackColor = True
        '
        'BtnFeeOpenCon
        '
        Me.BtnFeeOpenCon.Location = New System.Drawing.Point(23, 17)
        Me.BtnFeeOpenCon.Name = "BtnFeeOpenCon"
        Me.BtnFeeOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnFeeOpenCon.TabIndex = 27
        Me.BtnFeeOpenCon.Text = "OPEN CONNECTION"
        Me.BtnFeeOpenCon.UseVisualStyleBackColor = True
        '
        'BtnFD_PhotoCalib
        '
        Me.BtnFD_PhotoCalib.Location = New System.Drawing.Point(83, 149)
        Me.BtnFD_PhotoCalib.Name = "BtnFD_PhotoCalib"
        Me.BtnFD_PhotoCalib.Size = New System.Drawing.Size(127, 26)
        Me.BtnFD_PhotoCalib.TabIndex = 26
        Me.BtnFD_PhotoCalib.Text = "PHOTO CALIB."
        Me.BtnFD_PhotoCalib.UseVisualStyleBackColor = True
        '
        'TbpSensori
        '
        Me.TbpSensori.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpSensori.Controls.Add(Me.GrpBoxSensPrinter)
        Me.TbpSensori.Controls.Add(Me.BtnSensCloseCon)
        Me.TbpSensori.Controls.Add(Me.BtnSensOpenCon)
        Me.TbpSensori.Controls.Add(Me.BtnStopSensors)
        Me.TbpSensori.Controls.Add(Me.GrpBoxSensors)
        Me.TbpSensori.Controls.Add(Me.LblSRTime)
        Me.TbpSensori.Controls.Add(Me.TxtSRTime)
        Me.TbpSensori.Controls.Add(Me.ChkBoxReadContinuosly)
        Me.TbpSensori.Controls.Add(Me.BtnReadSensors)
        Me.TbpSensori.Location = New System.Drawing.Point(4, 25)
        Me.TbpSensori.Margin = New System.Windows.Forms.Padding(4)
        Me.TbpSensori.Name = "TbpSensori"
        Me.TbpSensori.Size = New System.Drawing.Size(871, 483)
        Me.TbpSensori.TabIndex = 3
        Me.TbpSensori.Text = "SENSORS"
        '
        'GrpBoxSensPrinter
        '
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensPrintCoverOpen)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label40)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensPrintHeadVolt)
        Me.GrpBoxSensPrinter.Controls.Add(Me.LblSensPrintHeadVolt)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensPrintHeadTemp)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label42)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensRibbonBlue)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensRibbonBlue)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label37)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensRibbonYellow)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensRibbonYellow)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label38)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensMagnetic)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensMagnetic)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label39)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensInsertMF)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensInsertMF)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label36)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensOutBin)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensOutBin)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label35)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensCardOut)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensCardOut)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label34)
        Me.GrpBoxSensPrinter.Controls.Add(Me.TxtSensSynchro)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensSynchro)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label33)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensPrintHeadDown)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label32)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensRibbonFlag)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label31)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensFlipAngle)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label30)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensFlipCard)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label29)
        Me.GrpBoxSensPrinter.Controls.Add(Me.RdbSensSmart)
        Me.GrpBoxSensPrinter.Controls.Add(Me.Label28)
        Me.GrpBoxSensPrinter.Location = New System.Drawing.Point(8, 392)
        Me.GrpBoxSensPrinter.Name = "GrpBoxSensPrinter"
        Me.GrpBoxSensPrinter.Size = New System.Drawing.Size(860, 89)
        Me.GrpBoxSensPrinter.TabIndex = 30
        Me.GrpBoxSensPrinter.TabStop = False
        Me.GrpBoxSensPrinter.Text = "PRINTING MODULE"
        '
        'RdbSensPrintCoverOpen
        '
        Me.RdbSensPrintCoverOpen.AutoCheck = False
        Me.RdbSensPrintCoverOpen.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensPrintCoverOpen.Location = New System.Drawing.Point(822, 21)
        Me.RdbSensPrintCoverOpen.Name = "RdbSensPrintCoverOpen"
        Me.RdbSensPrintCoverOpen.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensPrintCoverOpen.TabIndex = 126
        Me.RdbSensPrintCoverOpen.TabStop = True
        Me.RdbSensPrintCoverOpen.Tag = ""
        Me.RdbSensPrintCoverOpen.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(681, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(140, 16)
        Me.Label40.TabIndex = 125
        Me.Label40.Text = "PRINT COVER OPEN"
        '
        'TxtSensPrintHeadVolt
        '
        Me.TxtSensPrintHeadVolt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensPrintHeadVolt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensPrintHeadVolt.Location = New System.Drawing.Point(812, 62)
        Me.TxtSensPrintHeadVolt.Name = "TxtSensPrintHeadVolt"
        Me.TxtSensPrintHeadVolt.Size = New System.Drawing.Size(42, 19)
        Me.TxtSensPrintHeadVolt.TabIndex = 124
        Me.TxtSensPrintHeadVolt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSensPrintHeadVolt
        '
        Me.LblSensPrintHeadVolt.AutoSize = True
        Me.LblSensPrintHeadVolt.Location = New System.Drawing.Point(681, 63)
        Me.LblSensPrintHeadVolt.Name = "LblSensPrintHeadVolt"
        Me.LblSensPrintHeadVolt.Size = New System.Drawing.Size(128, 16)
        Me.LblSensPrintHeadVolt.TabIndex = 122
        Me.LblSensPrintHeadVolt.Text = "PRINT HEAD VOLT"
        '
        'TxtSensPrintHeadTemp
        '
        Me.TxtSensPrintHeadTemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensPrintHeadTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensPrintHeadTemp.Location = New System.Drawing.Point(812, 42)
        Me.TxtSensPrintHeadTemp.Name = "TxtSensPrintHeadTemp"
        Me.TxtSensPrintHeadTemp.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensPrintHeadTemp.TabIndex = 121
        Me.TxtSensPrintHeadTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(681, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(131, 16)
        Me.Label42.TabIndex = 119
        Me.Label42.Text = "PRINT HEAD TEMP"
        '
        'TxtSensRibbonBlue
        '
        Me.TxtSensRibbonBlue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensRibbonBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensRibbonBlue.Location = New System.Drawing.Point(601, 62)
        Me.TxtSensRibbonBlue.Name = "TxtSensRibbonBlue"
        Me.TxtSensRibbonBlue.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensRibbonBlue.TabIndex = 118
        Me.TxtSensRibbonBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensRibbonBlue
        '
        Me.RdbSensRibbonBlue.AutoCheck = False
        Me.RdbSensRibbonBlue.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensRibbonBlue.Location = New System.Drawing.Point(641, 62)
        Me.RdbSensRibbonBlue.Name = "RdbSensRibbonBlue"
        Me.RdbSensRibbonBlue.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensRibbonBlue.TabIndex = 117
        Me.RdbSensRibbonBlue.TabStop = True
        Me.RdbSensRibbonBlue.Tag = ""
        Me.RdbSensRibbonBlue.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(517, 63)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 16)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "RIBBON B"
        '
        'TxtSensRibbonYellow
        '
        Me.TxtSensRibbonYellow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensRibbonYellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensRibbonYellow.Location = New System.Drawing.Point(601, 42)
        Me.TxtSensRibbonYellow.Name = "TxtSensRibbonYellow"
        Me.TxtSensRibbonYellow.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensRibbonYellow.TabIndex = 115
        Me.TxtSensRibbonYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensRibbonYellow
        '
        Me.RdbSensRibbonYellow.AutoCheck = False
        Me.RdbSensRibbonYellow.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensRibbonYellow.Location = New System.Drawing.Point(641, 42)
        Me.RdbSensRibbonYellow.Name = "RdbSensRibbonYellow"
        Me.RdbSensRibbonYellow.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensRibbonYellow.TabIndex = 114
        Me.RdbSensRibbonYellow.TabStop = True
        Me.RdbSensRibbonYellow.Tag = ""
        Me.RdbSensRibbonYellow.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(517, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 16)
        Me.Label38.TabIndex = 113
        Me.Label38.Text = "RIBBON Y"
        '
        'TxtSensMagnetic
        '
        Me.TxtSensMagnetic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensMagnetic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensMagnetic.Location = New System.Drawing.Point(601, 22)
        Me.TxtSensMagnetic.Name = "TxtSensMagnetic"
        Me.TxtSensMagnetic.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensMagnetic.TabIndex = 112
        Me.TxtSensMagnetic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensMagnetic
        '
        Me.RdbSensMagnetic.AutoCheck = False
        Me.RdbSensMagnetic.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensMagnetic.Location = New System.Drawing.Point(641, 22)
        Me.RdbSensMagnetic.Name = "RdbSensMagnetic"
        Me.RdbSensMagnetic.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensMagnetic.TabIndex = 111
        Me.RdbSensMagnetic.TabStop = True
        Me.RdbSensMagnetic.Tag = ""
        Me.RdbSensMagnetic.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(517, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 16)
        Me.Label39.TabIndex = 110
        Me.Label39.Text = "MAGNETIC"
        '
        'TxtSensInsertMF
        '
        Me.TxtSensInsertMF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensInsertMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensInsertMF.Location = New System.Drawing.Point(435, 61)
        Me.TxtSensInsertMF.Name = "TxtSensInsertMF"
        Me.TxtSensInsertMF.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensInsertMF.TabIndex = 109
        Me.TxtSensInsertMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensInsertMF
        '
        Me.RdbSensInsertMF.AutoCheck = False
        Me.RdbSensInsertMF.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensInsertMF.Location = New System.Drawing.Point(474, 61)
        Me.RdbSensInsertMF.Name = "RdbSensInsertMF"
        Me.RdbSensInsertMF.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensInsertMF.TabIndex = 108
        Me.RdbSensInsertMF.TabStop = True
        Me.RdbSensInsertMF.Tag = ""
        Me.RdbSensInsertMF.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(351, 62)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 16)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "INSERT MF"
        '
        'TxtSensOutBin
        '
        Me.TxtSensOutBin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensOutBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensOutBin.Location = New System.Drawing.Point(435, 41)
        Me.TxtSensOutBin.Name = "TxtSensOutBin"
        Me.TxtSensOutBin.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensOutBin.TabIndex = 106
        Me.TxtSensOutBin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensOutBin
        '
        Me.RdbSensOutBin.AutoCheck = False
        Me.RdbSensOutBin.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensOutBin.Location = New System.Drawing.Point(474, 41)
        Me.RdbSensOutBin.Name = "RdbSensOutBin"
        Me.RdbSensOutBin.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensOutBin.TabIndex = 105
        Me.RdbSensOutBin.TabStop = True
        Me.RdbSensOutBin.Tag = ""
        Me.RdbSensOutBin.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(351, 42)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 16)
        Me.Label35.TabIndex = 104
        Me.Label35.Text = "OUTBIN"
        '
        'TxtSensCardOut
        '
        Me.TxtSensCardOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensCardOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensCardOut.Location = New System.Drawing.Point(435, 21)
        Me.TxtSensCardOut.Name = "TxtSensCardOut"
        Me.TxtSensCardOut.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensCardOut.TabIndex = 103
        Me.TxtSensCardOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensCardOut
        '
        Me.RdbSensCardOut.AutoCheck = False
        Me.RdbSensCardOut.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensCardOut.Location = New System.Drawing.Point(474, 21)
        Me.RdbSensCardOut.Name = "RdbSensCardOut"
        Me.RdbSensCardOut.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensCardOut.TabIndex = 102
        Me.RdbSensCardOut.TabStop = True
        Me.RdbSensCardOut.Tag = ""
        Me.RdbSensCardOut.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(351, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(78, 16)
        Me.Label34.TabIndex = 101
        Me.Label34.Text = "CARD OUT"
        '
        'TxtSensSynchro
        '
        Me.TxtSensSynchro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSensSynchro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSensSynchro.Location = New System.Drawing.Point(274, 60)
        Me.TxtSensSynchro.Name = "TxtSensSynchro"
        Me.TxtSensSynchro.Size = New System.Drawing.Size(30, 19)
        Me.TxtSensSynchro.TabIndex = 100
        Me.TxtSensSynchro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdbSensSynchro
        '
        Me.RdbSensSynchro.AutoCheck = False
        Me.RdbSensSynchro.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensSynchro.Location = New System.Drawing.Point(315, 60)
        Me.RdbSensSynchro.Name = "RdbSensSynchro"
        Me.RdbSensSynchro.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensSynchro.TabIndex = 99
        Me.RdbSensSynchro.TabStop = True
        Me.RdbSensSynchro.Tag = ""
        Me.RdbSensSynchro.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(174, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 16)
        Me.Label33.TabIndex = 98
        Me.Label33.Text = "SYNCHRO"
        '
        'RdbSensPrintHeadDown
        '
        Me.RdbSensPrintHeadDown.AutoCheck = False
        Me.RdbSensPrintHeadDown.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensPrintHeadDown.Location = New System.Drawing.Point(315, 40)
        Me.RdbSensPrintHeadDown.Name = "RdbSensPrintHeadDown"
        Me.RdbSensPrintHeadDown.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensPrintHeadDown.TabIndex = 97
        Me.RdbSensPrintHeadDown.TabStop = True
        Me.RdbSensPrintHeadDown.Tag = ""
        Me.RdbSensPrintHeadDown.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(174, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(136, 16)
        Me.Label32.TabIndex = 96
        Me.Label32.Text = "PRINT HEAD DOWN"
        '
        'RdbSensRibbonFlag
        '
        Me.RdbSensRibbonFlag.AutoCheck = False
        Me.RdbSensRibbonFlag.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensRibbonFlag.Location = New System.Drawing.Point(315, 20)
        Me.RdbSensRibbonFlag.Name = "RdbSensRibbonFlag"
        Me.RdbSensRibbonFlag.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensRibbonFlag.TabIndex = 95
        Me.RdbSensRibbonFlag.TabStop = True
        Me.RdbSensRibbonFlag.Tag = ""
        Me.RdbSensRibbonFlag.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(174, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 16)
        Me.Label31.TabIndex = 94
        Me.Label31.Text = "RIBBON FLAG"
        '
        'RdbSensFlipAngle
        '
        Me.RdbSensFlipAngle.AutoCheck = False
        Me.RdbSensFlipAngle.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensFlipAngle.Location = New System.Drawing.Point(138, 61)
        Me.RdbSensFlipAngle.Name = "RdbSensFlipAngle"
        Me.RdbSensFlipAngle.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensFlipAngle.TabIndex = 93
        Me.RdbSensFlipAngle.TabStop = True
        Me.RdbSensFlipAngle.Tag = ""
        Me.RdbSensFlipAngle.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(13, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 16)
        Me.Label30.TabIndex = 92
        Me.Label30.Text = "FLIP ANGLE"
        '
        'RdbSensFlipCard
        '
        Me.RdbSensFlipCard.AutoCheck = False
        Me.RdbSensFlipCard.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensFlipCard.Location = New System.Drawing.Point(138, 41)
        Me.RdbSensFlipCard.Name = "RdbSensFlipCard"
        Me.RdbSensFlipCard.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensFlipCard.TabIndex = 91
        Me.RdbSensFlipCard.TabStop = True
        Me.RdbSensFlipCard.Tag = ""
        Me.RdbSensFlipCard.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 16)
        Me.Label29.TabIndex = 90
        Me.Label29.Text = "FLIP CARD"
        '
        'RdbSensSmart
        '
        Me.RdbSensSmart.AutoCheck = False
        Me.RdbSensSmart.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensSmart.Location = New System.Drawing.Point(138, 21)
        Me.RdbSensSmart.Name = "RdbSensSmart"
        Me.RdbSensSmart.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensSmart.TabIndex = 89
        Me.RdbSensSmart.TabStop = True
        Me.RdbSensSmart.Tag = ""
        Me.RdbSensSmart.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(13, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(124, 16)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "SMART CONTACT"
        '
        'BtnSensCloseCon
        '
        Me.BtnSensCloseCon.Location = New System.Drawing.Point(694, 15)
        Me.BtnSensCloseCon.Name = "BtnSensCloseCon"
        Me.BtnSensCloseCon.Size = New System.Drawing.Size(153, 33)
        Me.BtnSensCloseCon.TabIndex = 8
        Me.BtnSensCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnSensCloseCon.UseVisualStyleBackColor = True
        '
        'BtnSensOpenCon
        '
        Me.BtnSensOpenCon.Location = New System.Drawing.Point(7, 15)
        Me.BtnSensOpenCon.Name = "BtnSensOpenCon"
        Me.BtnSensOpenCon.Size = New System.Drawing.Size(153, 33)
        Me.BtnSensOpenCon.TabIndex = 7
        Me.BtnSensOpenCon.Text = "OPEN CONNECTION"
        Me.BtnSensOpenCon.UseVisualStyleBackColor = True
        '
        'BtnStopSensors
        '
        Me.BtnStopSensors.Enabled = False
        Me.BtnStopSensors.Location = New System.Drawing.Point(512, 15)
        Me.BtnStopSensors.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnStopSensors.Name = "BtnStopSensors"
        Me.BtnStopSensors.Size = New System.Drawing.Size(68, 33)
        Me.BtnStopSensors.TabIndex = 6
        Me.BtnStopSensors.Text = "STOP"
        Me.BtnStopSensors.UseVisualStyleBackColor = True
        '
        'GrpBoxSensors
        '
        Me.GrpBoxSensors.Controls.Add(Me.GrpBoxOthers)
        Me.GrpBoxSensors.Controls.Add(Me.GrpBoxTipper)
        Me.GrpBoxSensors.Controls.Add(Me.GrpBoxEmbosser)
        Me.GrpBoxSensors.Controls.Add(Me.GrpBoxFeeders)
        Me.GrpBoxSensors.Controls.Add(Me.GrpBoxSensCarro)
        Me.GrpBoxSensors.Location = New System.Drawing.Point(8, 48)
        Me.GrpBoxSensors.Name = "GrpBoxSensors"
        Me.GrpBoxSensors.Size = New System.Drawing.Size(860, 343)
        Me.GrpBoxSensors.TabIndex = 5
        Me.GrpBoxSensors.TabStop = False
        '
        'GrpBoxOthers
        '
        Me.GrpBoxOthers.Controls.Add(Me.LblSensor7)
        Me.GrpBoxOthers.Controls.Add(Me.RdbSensor8)
        Me.GrpBoxOthers.Controls.Add(Me.LblSensor26)
        Me.GrpBoxOthers.Controls.Add(Me.RdbSensor26)
        Me.GrpBoxOthers.Controls.Add(Me.LblSensor8)
        Me.GrpBoxOthers.Controls.Add(Me.RdbSensor7)
        Me.GrpBoxOthers.Location = New System.Drawing.Point(7, 218)
        Me.GrpBoxOthers.Name = "GrpBoxOthers"
        Me.GrpBoxOthers.Size = New System.Drawing.Size(211, 122)
        Me.GrpBoxOthers.TabIndex = 29
        Me.GrpBoxOthers.TabStop = False
        Me.GrpBoxOthers.Text = "OTHERS"
        '
        'LblSensor7
        '
        Me.LblSensor7.AutoSize = True
        Me.LblSensor7.Location = New System.Drawing.Point(16, 42)
        Me.LblSensor7.Name = "LblSensor7"
        Me.LblSensor7.Size = New System.Drawing.Size(146, 16)
        Me.LblSensor7.TabIndex = 25
        Me.LblSensor7.Text = "TOP COVER OPENED"
        '
        'RdbSensor8
        '
        Me.RdbSensor8.AutoCheck = False
        Me.RdbSensor8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor8.Location = New System.Drawing.Point(175, 60)
        Me.RdbSensor8.Name = "RdbSensor8"
        Me.RdbSensor8.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor8.TabIndex = 28
        Me.RdbSensor8.TabStop = True
        Me.RdbSensor8.Tag = "8"
        Me.RdbSensor8.UseVisualStyleBackColor = True
        '
        'LblSensor26
        '
        Me.LblSensor26.AutoSize = True
        Me.LblSensor26.Location = New System.Drawing.Point(16, 22)
        Me.LblSensor26.Name = "LblSensor26"
        Me.LblSensor26.Size = New System.Drawing.Size(95, 16)
        Me.LblSensor26.TabIndex = 23
        Me.LblSensor26.Text = "SERVICE KEY"
        '
        'RdbSensor26
        '
        Me.RdbSensor26.AutoCheck = False
        Me.RdbSensor26.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor26.Location = New System.Drawing.Point(175, 20)
        Me.RdbSensor26.Name = "RdbSensor26"
        Me.RdbSensor26.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor26.TabIndex = 24
        Me.RdbSensor26.TabStop = True
        Me.RdbSensor26.Tag = "26"
        Me.RdbSensor26.UseVisualStyleBackColor = True
        '
        'LblSensor8
        '
        Me.LblSensor8.AutoSize = True
        Me.LblSensor8.Location = New System.Drawing.Point(16, 62)
        Me.LblSensor8.Name = "LblSensor8"
        Me.LblSensor8.Size = New System.Drawing.Size(163, 16)
        Me.LblSensor8.TabIndex = 27
        Me.LblSensor8.Text = "FEEDERS Cover Opened"
        '
        'RdbSensor7
        '
        Me.RdbSensor7.AutoCheck = False
        Me.RdbSensor7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor7.Location = New System.Drawing.Point(175, 40)
        Me.RdbSensor7.Name = "RdbSensor7"
        Me.RdbSensor7.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor7.TabIndex = 26
        Me.RdbSensor7.TabStop = True
        Me.RdbSensor7.Tag = "7"
        Me.RdbSensor7.UseVisualStyleBackColor = True
        '
        'GrpBoxTipper
        '
        Me.GrpBoxTipper.Controls.Add(Me.RdbSensor21)
        Me.GrpBoxTipper.Controls.Add(Me.LblSensor21)
        Me.GrpBoxTipper.Controls.Add(Me.RdbSensor22)
        Me.GrpBoxTipper.Controls.Add(Me.LblSensor22)
        Me.GrpBoxTipper.Controls.Add(Me.RdbSensor20)
        Me.GrpBoxTipper.Controls.Add(Me.LblSensor20)
        Me.GrpBoxTipper.Controls.Add(Me.RdbSensor19)
        Me.GrpBoxTipper.Controls.Add(Me.LblSensor19)
        Me.GrpBoxTipper.Controls.Add(Me.RdbSensor18)
        Me.GrpBoxTipper.Controls.Add(Me.LblSensor18)
        Me.GrpBoxTipper.Location = New System.Drawing.Point(224, 218)
        Me.GrpBoxTipper.Name = "GrpBoxTipper"
        Me.GrpBoxTipper.Size = New System.Drawing.Size(212, 122)
        Me.GrpBoxTipper.TabIndex = 12
        Me.GrpBoxTipper.TabStop = False
        Me.GrpBoxTipper.Text = "TIPPER"
        '
        'RdbSensor21
        '
        Me.RdbSensor21.AutoCheck = False
        Me.RdbSensor21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor21.Location = New System.Drawing.Point(177, 80)
        Me.RdbSensor21.Name = "RdbSensor21"
        Me.RdbSensor21.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor21.TabIndex = 44
        Me.RdbSensor21.TabStop = True
        Me.RdbSensor21.Tag = "21"
        Me.RdbSensor21.UseVisualStyleBackColor = True
        '
        'LblSensor21
        '
        Me.LblSensor21.AutoSize = True
        Me.LblSensor21.Location = New System.Drawing.Point(18, 82)
        Me.LblSensor21.Name = "LblSensor21"
        Me.LblSensor21.Size = New System.Drawing.Size(150, 16)
        Me.LblSensor21.TabIndex = 43
        Me.LblSensor21.Text = "ENC RIBBON TAKE UP"
        '
        'RdbSensor22
        '
        Me.RdbSensor22.AutoCheck = False
        Me.RdbSensor22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor22.Location = New System.Drawing.Point(177, 100)
        Me.RdbSensor22.Name = "RdbSensor22"
        Me.RdbSensor22.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor22.TabIndex = 42
        Me.RdbSensor22.TabStop = True
        Me.RdbSensor22.Tag = "22"
        Me.RdbSensor22.UseVisualStyleBackColor = True
        '
        'LblSensor22
        '
        Me.LblSensor22.AutoSize = True
        Me.LblSensor22.Location = New System.Drawing.Point(18, 102)
        Me.LblSensor22.Name = "LblSensor22"
        Me.LblSensor22.Size = New System.Drawing.Size(134, 16)
        Me.LblSensor22.TabIndex = 41
        Me.LblSensor22.Text = "ENCODER TIPPING "
        '
        'RdbSensor20
        '
        Me.RdbSensor20.AutoCheck = False
        Me.RdbSensor20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor20.Location = New System.Drawing.Point(177, 60)
        Me.RdbSensor20.Name = "RdbSensor20"
        Me.RdbSensor20.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor20.TabIndex = 38
        Me.RdbSensor20.TabStop = True
        Me.RdbSensor20.Tag = "20"
        Me.RdbSensor20.UseVisualStyleBackColor = True
        '
        'LblSensor20
        '
        Me.LblSensor20.AutoSize = True
        Me.LblSensor20.Location = New System.Drawing.Point(18, 62)
        Me.LblSensor20.Name = "LblSensor20"
        Me.LblSensor20.Size = New System.Drawing.Size(119, 16)
        Me.LblSensor20.TabIndex = 37
        Me.LblSensor20.Text = "RIBBON TAKE UP"
        '
        'RdbSensor19
        '
        Me.RdbSensor19.AutoCheck = False
        Me.RdbSensor19.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor19.Location = New System.Drawing.Point(177, 40)
        Me.RdbSensor19.Name = "RdbSensor19"
        Me.RdbSensor19.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor19.TabIndex = 36
        Me.RdbSensor19.TabStop = True
        Me.RdbSensor19.Tag = "19"
        Me.RdbSensor19.UseVisualStyleBackColor = True
        '
        'LblSensor19
        '
        Me.LblSensor19.AutoSize = True
        Me.LblSensor19.Location = New System.Drawing.Point(18, 42)
        Me.LblSensor19.Name = "LblSensor19"
        Me.LblSensor19.Size = New System.Drawing.Size(79, 16)
        Me.LblSensor19.TabIndex = 35
        Me.LblSensor19.Text = "HOME PAD"
        '
        'RdbSensor18
        '
        Me.RdbSensor18.AutoCheck = False
        Me.RdbSensor18.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor18.Location = New System.Drawing.Point(177, 20)
        Me.RdbSensor18.Name = "RdbSensor18"
        Me.RdbSensor18.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor18.TabIndex = 34
        Me.RdbSensor18.TabStop = True
        Me.RdbSensor18.Tag = "18"
        Me.RdbSensor18.UseVisualStyleBackColor = True
        '
        'LblSensor18
        '
        Me.LblSensor18.AutoSize = True
        Me.LblSensor18.Location = New System.Drawing.Point(18, 22)
        Me.LblSensor18.Name = "LblSensor18"
        Me.LblSensor18.Size = New System.Drawing.Size(132, 16)
        Me.LblSensor18.TabIndex = 33
        Me.LblSensor18.Text = "RIBBON NEAR END"
        '
        'GrpBoxEmbosser
        '
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor17)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor17)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor13)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor13)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor16)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor16)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor15)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor15)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor14)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor14)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor11)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor11)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor12)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor12)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor10)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor10)
        Me.GrpBoxEmbosser.Controls.Add(Me.RdbSensor9)
        Me.GrpBoxEmbosser.Controls.Add(Me.LblSensor9)
        Me.GrpBoxEmbosser.Location = New System.Drawing.Point(224, 10)
        Me.GrpBoxEmbosser.Name = "GrpBoxEmbosser"
        Me.GrpBoxEmbosser.Size = New System.Drawing.Size(212, 208)
        Me.GrpBoxEmbosser.TabIndex = 11
        Me.GrpBoxEmbosser.TabStop = False
        Me.GrpBoxEmbosser.Text = "EMBOSSER"
        '
        'RdbSensor17
        '
        Me.RdbSensor17.AutoCheck = False
        Me.RdbSensor17.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor17.Location = New System.Drawing.Point(177, 182)
        Me.RdbSensor17.Name = "RdbSensor17"
        Me.RdbSensor17.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor17.TabIndex = 50
        Me.RdbSensor17.TabStop = True
        Me.RdbSensor17.Tag = "17"
        Me.RdbSensor17.UseVisualStyleBackColor = True
        '
        'LblSensor17
        '
        Me.LblSensor17.AutoSize = True
        Me.LblSensor17.Location = New System.Drawing.Point(18, 184)
        Me.LblSensor17.Name = "LblSensor17"
        Me.LblSensor17.Size = New System.Drawing.Size(94, 16)
        Me.LblSensor17.TabIndex = 49
        Me.LblSensor17.Text = "EMB CLOSED"
        '
        'RdbSensor13
        '
        Me.RdbSensor13.AutoCheck = False
        Me.RdbSensor13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor13.Location = New System.Drawing.Point(177, 162)
        Me.RdbSensor13.Name = "RdbSensor13"
        Me.RdbSensor13.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor13.TabIndex = 48
        Me.RdbSensor13.TabStop = True
        Me.RdbSensor13.Tag = "13"
        Me.RdbSensor13.UseVisualStyleBackColor = True
        '
        'LblSensor13
        '
        Me.LblSensor13.AutoSize = True
        Me.LblSensor13.Location = New System.Drawing.Point(18, 164)
        Me.LblSensor13.Name = "LblSensor13"
        Me.LblSensor13.Size = New System.Drawing.Size(99, 16)
        Me.LblSensor13.TabIndex = 47
        Me.LblSensor13.Text = "PUNCH HOME"
        '
        'RdbSensor16
        '
        Me.RdbSensor16.AutoCheck = False
        Me.RdbSensor16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor16.Location = New System.Drawing.Point(177, 122)
        Me.RdbSensor16.Name = "RdbSensor16"
        Me.RdbSensor16.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor16.TabIndex = 46
        Me.RdbSensor16.TabStop = True
        Me.RdbSensor16.Tag = "16"
        Me.RdbSensor16.UseVisualStyleBackColor = True
        '
        'LblSensor16
        '
        Me.LblSensor16.AutoSize = True
        Me.LblSensor16.Location = New System.Drawing.Point(18, 124)
        Me.LblSensor16.Name = "LblSensor16"
        Me.LblSensor16.Size = New System.Drawing.Size(155, 16)
        Me.LblSensor16.TabIndex = 45
        Me.LblSensor16.Text = "RIB INF FRONT ENCOD"
        '
        'RdbSensor15
        '
        Me.RdbSensor15.AutoCheck = False
        Me.RdbSensor15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor15.Location = New System.Drawing.Point(177, 82)
        Me.RdbSensor15.Name = "RdbSensor15"
        Me.RdbSensor15.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor15.TabIndex = 44
        Me.RdbSensor15.TabStop = True
        Me.RdbSensor15.Tag = "15"
        Me.RdbSensor15.UseVisualStyleBackColor = True
        '
        'LblSensor15
        '
        Me.LblSensor15.AutoSize = True
        Me.LblSensor15.Location = New System.Drawing.Point(18, 84)
        Me.LblSensor15.Name = "LblSensor15"
        Me.LblSensor15.Size = New System.Drawing.Size(147, 16)
        Me.LblSensor15.TabIndex = 43
        Me.LblSensor15.Text = "RIB INF FRONT HOME"
        '
        'RdbSensor14
        '
        Me.RdbSensor14.AutoCheck = False
        Me.RdbSensor14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor14.Location = New System.Drawing.Point(177, 102)
        Me.RdbSensor14.Name = "RdbSensor14"
        Me.RdbSensor14.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor14.TabIndex = 42
        Me.RdbSensor14.TabStop = True
        Me.RdbSensor14.Tag = "14"
        Me.RdbSensor14.UseVisualStyleBackColor = True
        '
        'LblSensor14
        '
        Me.LblSensor14.AutoSize = True
        Me.LblSensor14.Location = New System.Drawing.Point(18, 104)
        Me.LblSensor14.Name = "LblSensor14"
        Me.LblSensor14.Size = New System.Drawing.Size(146, 16)
        Me.LblSensor14.TabIndex = 41
        Me.LblSensor14.Text = "RIB INF REAR ENCOD"
        '
        'RdbSensor11
        '
        Me.RdbSensor11.AutoCheck = False
        Me.RdbSensor11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor11.Location = New System.Drawing.Point(177, 142)
        Me.RdbSensor11.Name = "RdbSensor11"
        Me.RdbSensor11.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor11.TabIndex = 40
        Me.RdbSensor11.TabStop = True
        Me.RdbSensor11.Tag = "11"
        Me.RdbSensor11.UseVisualStyleBackColor = True
        '
        'LblSensor11
        '
        Me.LblSensor11.AutoSize = True
        Me.LblSensor11.Location = New System.Drawing.Point(18, 144)
        Me.LblSensor11.Name = "LblSensor11"
        Me.LblSensor11.Size = New System.Drawing.Size(59, 16)
        Me.LblSensor11.TabIndex = 39
        Me.LblSensor11.Text = "Z HOME"
        '
        'RdbSensor12
        '
        Me.RdbSensor12.AutoCheck = False
        Me.RdbSensor12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor12.Location = New System.Drawing.Point(177, 62)
        Me.RdbSensor12.Name = "RdbSensor12"
        Me.RdbSensor12.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor12.TabIndex = 38
        Me.RdbSensor12.TabStop = True
        Me.RdbSensor12.Tag = "12"
        Me.RdbSensor12.UseVisualStyleBackColor = True
        '
        'LblSensor12
        '
        Me.LblSensor12.AutoSize = True
        Me.LblSensor12.Location = New System.Drawing.Point(18, 64)
        Me.LblSensor12.Name = "LblSensor12"
        Me.LblSensor12.Size = New System.Drawing.Size(138, 16)
        Me.LblSensor12.TabIndex = 37
        Me.LblSensor12.Text = "RIB INF REAR HOME"
        '
        'RdbSensor10
        '
        Me.RdbSensor10.AutoCheck = False
        Me.RdbSensor10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RdbSensor10.Location = New System.Drawing.Point(177, 42)
        Me.RdbSensor10.Name = "RdbSensor10"
        Me.RdbSensor10.Size = New System.Drawing.Size(20, 20)
        Me.RdbSensor10.TabIndex = 36
        Me.RdbSensor10.TabStop = True
        Me.RdbSensor10.Tag = "10"
        Me.RdbSensor10.UseVisualStyleBackColor = True
        '
        'LblSensor10
        '
        Me.LblSensor10.AutoSize = True
        Me.LblSensor10.Location = New System.Drawing.Point(18, 44)
        Me.LblSensor10.Name = "LblSensor10"
        Me.LblSensor10.Size = New System.Drawing.Size(146, 16)
        Me.LblSensor10.TabIndex = 35
        Me.LblSensor10.Text = "RIB NEND INF FRONT"
        '
        'RdbSensor9
        '
        Me.RdbSensor9.AutoCheck = False
        Me.RdbSensor9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub


#End Region


End Class
