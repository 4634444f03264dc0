Partial Public Class SensorForm
    Inherits System.Windows.Forms.Form

#Region "Form Designer code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TxtInfillStep
        '
        Me.TxtInfillStep.Location = New System.Drawing.Point(485, 128)
        Me.TxtInfillStep.MaxLength = 2
        Me.TxtInfillStep.Name = "TxtInfillStep"
        Me.TxtInfillStep.Size = New System.Drawing.Size(30, 22)
        Me.TxtInfillStep.TabIndex = 15
        '
        'BtnReadInfillStep
        '
        Me.BtnReadInfillStep.Location = New System.Drawing.Point(358, 126)
        Me.BtnReadInfillStep.Name = "BtnReadInfillStep"
        Me.BtnReadInfillStep.Size = New System.Drawing.Size(127, 26)
        Me.BtnReadInfillStep.TabIndex = 14
        Me.BtnReadInfillStep.Text = "READ Infill Step"
        Me.BtnReadInfillStep.UseVisualStyleBackColor = True
        '
        'TxtPunch
        '
        Me.TxtPunch.Location = New System.Drawing.Point(485, 96)
        Me.TxtPunch.MaxLength = 3
        Me.TxtPunch.Name = "TxtPunch"
        Me.TxtPunch.Size = New System.Drawing.Size(30, 22)
        Me.TxtPunch.TabIndex = 13
        '
        'BtnPunch
        '
        Me.BtnPunch.Location = New System.Drawing.Point(358, 94)
        Me.BtnPunch.Name = "BtnPunch"
        Me.BtnPunch.Size = New System.Drawing.Size(127, 26)
        Me.BtnPunch.TabIndex = 12
        Me.BtnPunch.Text = "PUNCH One shot"
        Me.BtnPunch.UseVisualStyleBackColor = True
        '
        'BtnResetDrum
        '
        Me.BtnResetDrum.Location = New System.Drawing.Point(358, 62)
        Me.BtnResetDrum.Name = "BtnResetDrum"
        Me.BtnResetDrum.Size = New System.Drawing.Size(127, 26)
        Me.BtnResetDrum.TabIndex = 11
        Me.BtnResetDrum.Text = "RESET DRUM"
        Me.BtnResetDrum.UseVisualStyleBackColor = True
        '
        'BtnInfillIn
        '
        Me.BtnInfillIn.Location = New System.Drawing.Point(183, 94)
        Me.BtnInfillIn.Name = "BtnInfillIn"
        Me.BtnInfillIn.Size = New System.Drawing.Size(136, 26)
        Me.BtnInfillIn.TabIndex = 10
        Me.BtnInfillIn.Text = "INFILL REAR IN"
        Me.BtnInfillIn.UseVisualStyleBackColor = True
        '
        'BtnInfillOut
        '
        Me.BtnInfillOut.Location = New System.Drawing.Point(183, 62)
        Me.BtnInfillOut.Name = "BtnInfillOut"
        Me.BtnInfillOut.Size = New System.Drawing.Size(136, 26)
        Me.BtnInfillOut.TabIndex = 9
        Me.BtnInfillOut.Text = "INFILL REAR OUT"
        Me.BtnInfillOut.UseVisualStyleBackColor = True
        '
        'BtnGetParametes
        '
        Me.BtnGetParametes.Location = New System.Drawing.Point(21, 94)
        Me.BtnGetParametes.Name = "BtnGetParametes"
        Me.BtnGetParametes.Size = New System.Drawing.Size(110, 26)
        Me.BtnGetParametes.TabIndex = 8
        Me.BtnGetParametes.Text = "Get Parameters"
        Me.BtnGetParametes.UseVisualStyleBackColor = True
        '
        'TbpCleaning
        '
        Me.TbpCleaning.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpCleaning.Controls.Add(Me.BtnCleaningCloseCon)
        Me.TbpCleaning.Controls.Add(Me.BtnCleaningOpenCon)
        Me.TbpCleaning.Controls.Add(Me.GrpBoxFeedersCleaning)
        Me.TbpCleaning.Controls.Add(Me.GrpBoxEspressoCleaning)
        Me.TbpCleaning.Location = New System.Drawing.Point(4, 25)
        Me.TbpCleaning.Name = "TbpCleaning"
        Me.TbpCleaning.Size = New System.Drawing.Size(871, 483)
        Me.TbpCleaning.TabIndex = 7
        Me.TbpCleaning.Text = "CLEANING"
        '
        'BtnCleaningCloseCon
        '
        Me.BtnCleaningCloseCon.Location = New System.Drawing.Point(694, 13)
        Me.BtnCleaningCloseCon.Name = "BtnCleaningCloseCon"
        Me.BtnCleaningCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCleaningCloseCon.TabIndex = 61
        Me.BtnCleaningCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnCleaningCloseCon.UseVisualStyleBackColor = True
        '
        'BtnCleaningOpenCon
        '
        Me.BtnCleaningOpenCon.Location = New System.Drawing.Point(22, 13)
        Me.BtnCleaningOpenCon.Name = "BtnCleaningOpenCon"
        Me.BtnCleaningOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnCleaningOpenCon.TabIndex = 60
        Me.BtnCleaningOpenCon.Text = "OPEN CONNECTION"
        Me.BtnCleaningOpenCon.UseVisualStyleBackColor = True
        '
        'GrpBoxFeedersCleaning
        '
        Me.GrpBoxFeedersCleaning.Controls.Add(Me.Btn_CL_CleanFeeder)
        Me.GrpBoxFeedersCleaning.Controls.Add(Me.Label23)
        Me.GrpBoxFeedersCleaning.Controls.Add(Me.NuD_CL_Feeders)
        Me.GrpBoxFeedersCleaning.Location = New System.Drawing.Point(461, 85)
        Me.GrpBoxFeedersCleaning.Name = "GrpBoxFeedersCleaning"
        Me.GrpBoxFeedersCleaning.Size = New System.Drawing.Size(318, 207)
        Me.GrpBoxFeedersCleaning.TabIndex = 1
        Me.GrpBoxFeedersCleaning.TabStop = False
        Me.GrpBoxFeedersCleaning.Text = "FEEDERS"
        '
        'Btn_CL_CleanFeeder
        '
        Me.Btn_CL_CleanFeeder.Location = New System.Drawing.Point(61, 73)
        Me.Btn_CL_CleanFeeder.Name = "Btn_CL_CleanFeeder"
        Me.Btn_CL_CleanFeeder.Size = New System.Drawing.Size(127, 26)
        Me.Btn_CL_CleanFeeder.TabIndex = 34
        Me.Btn_CL_CleanFeeder.Text = "CLEAN"
        Me.Btn_CL_CleanFeeder.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(223, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 16)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "Feeder"
        '
        'NuD_CL_Feeders
        '
        Me.NuD_CL_Feeders.Location = New System.Drawing.Point(229, 77)
        Me.NuD_CL_Feeders.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NuD_CL_Feeders.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NuD_CL_Feeders.Name = "NuD_CL_Feeders"
        Me.NuD_CL_Feeders.Size = New System.Drawing.Size(40, 22)
        Me.NuD_CL_Feeders.TabIndex = 31
        Me.NuD_CL_Feeders.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NuD_CL_Feeders.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'GrpBoxEspressoCleaning
        '
        Me.GrpBoxEspressoCleaning.Controls.Add(Me.Btn_CL_ThermoAdvancedClean)
        Me.GrpBoxEspressoCleaning.Controls.Add(Me.Btn_CL_ThermoBasicClean)
        Me.GrpBoxEspressoCleaning.Location = New System.Drawing.Point(81, 88)
        Me.GrpBoxEspressoCleaning.Name = "GrpBoxEspressoCleaning"
        Me.GrpBoxEspressoCleaning.Size = New System.Drawing.Size(284, 205)
        Me.GrpBoxEspressoCleaning.TabIndex = 0
        Me.GrpBoxEspressoCleaning.TabStop = False
        Me.GrpBoxEspressoCleaning.Text = "PRINTING MODULE"
        '
        'Btn_CL_ThermoAdvancedClean
        '
        Me.Btn_CL_ThermoAdvancedClean.Location = New System.Drawing.Point(28, 109)
        Me.Btn_CL_ThermoAdvancedClean.Name = "Btn_CL_ThermoAdvancedClean"
        Me.Btn_CL_ThermoAdvancedClean.Size = New System.Drawing.Size(228, 26)
        Me.Btn_CL_ThermoAdvancedClean.TabIndex = 36
        Me.Btn_CL_ThermoAdvancedClean.Text = "CLEAN THE PRINTER ROLLERS"
        Me.Btn_CL_ThermoAdvancedClean.UseVisualStyleBackColor = True
        '
        'Btn_CL_ThermoBasicClean
        '
        Me.Btn_CL_ThermoBasicClean.Location = New System.Drawing.Point(28, 36)
        Me.Btn_CL_ThermoBasicClean.Name = "Btn_CL_ThermoBasicClean"
        Me.Btn_CL_ThermoBasicClean.Size = New System.Drawing.Size(228, 26)
        Me.Btn_CL_ThermoBasicClean.TabIndex = 35
        Me.Btn_CL_ThermoBasicClean.Text = "CLEAN THE CLEANING ROLLER"
        Me.Btn_CL_ThermoBasicClean.UseVisualStyleBackColor = True
        '
        'TimerSensors
        '
        Me.TimerSensors.Interval = 1000
        '
        'LblConnection
        '
        Me.LblConnection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblConnection.Location = New System.Drawing.Point(711, 516)
        Me.LblConnection.Name = "LblConnection"
        Me.LblConnection.Size = New System.Drawing.Size(167, 20)
        Me.LblConnection.TabIndex = 10
        Me.LblConnection.Text = "CONNECTION:"
        Me.LblConnection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblStatus
        '
        Me.LblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblStatus.Location = New System.Drawing.Point(3, 516)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(702, 20)
        Me.LblStatus.TabIndex = 11
        Me.LblStatus.Text = "STATUS:"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerTemp
        '
        Me.TimerTemp.Interval = 1000
        '
        'SensorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 539)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.LblConnection)
        Me.Controls.Add(Me.TabCtrl)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "SensorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belralio S3500 Test"
        Me.TabCtrl.ResumeLayout(False)
        Me.TbpEmbosser.ResumeLayout(False)
        Me.TbpEmbosser.PerformLayout()
        CType(Me.Num_EM_MoveTape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_EM_FinalTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_EM_Punch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_EM_ChangeOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpTipper.ResumeLayout(False)
        Me.TbpTipper.PerformLayout()
        CType(Me.NuD_TP_PadPressure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpFeeder.ResumeLayout(False)
        Me.TbpFeeder.PerformLayout()
        Me.GrpBoxFeederSensors.ResumeLayout(False)
        Me.GrpBoxFeederSensors.PerformLayout()
        CType(Me.NuD_FD_NumEject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_FD_EjectionFeeder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpSensori.ResumeLayout(False)
        Me.TbpSensori.PerformLayout()
        Me.GrpBoxSensPrinter.ResumeLayout(False)
        Me.GrpBoxSensPrinter.PerformLayout()
        Me.GrpBoxSensors.ResumeLayout(False)
        Me.GrpBoxOthers.ResumeLayout(False)
        Me.GrpBoxOthers.PerformLayout()
        Me.GrpBoxTipper.ResumeLayout(False)
        Me.GrpBoxTipper.PerformLayout()
        Me.GrpBoxEmbosser.ResumeLayout(False)
        Me.GrpBoxEmbosser.PerformLayout()
        Me.GrpBoxFeeders.ResumeLayout(False)
        Me.GrpBoxFeeders.PerformLayout()
        Me.GrpBoxSensCarro.ResumeLayout(False)
        Me.GrpBoxSensCarro.PerformLayout()
        Me.TbpCarro.ResumeLayout(False)
        Me.TbpCarro.PerformLayout()
        CType(Me.NuD_CR_PwmY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CR_PwmX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CR_PrinterOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CR_Yoffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CR_PreloadfromFeeder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpCarrEmboss.ResumeLayout(False)
        Me.TbpCarrEmboss.PerformLayout()
        CType(Me.NuD_CREM_Ystart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CREM_Xstart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_CREM_PreloadfromFeeder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpCommands.ResumeLayout(False)
        Me.TbpCommands.PerformLayout()
        CType(Me.NuD_DisplayCloseTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NuD_DisplayOpenTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpCleaning.ResumeLayout(False)
        Me.GrpBoxFeedersCleaning.ResumeLayout(False)
        Me.GrpBoxFeedersCleaning.PerformLayout()
        CType(Me.NuD_CL_Feeders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBoxEspressoCleaning.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
