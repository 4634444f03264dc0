Partial Class SensorForm
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabCtrl = New System.Windows.Forms.TabControl
        Me.TbpEmbosser = New System.Windows.Forms.TabPage
        Me.CmbEM_InfillerFront = New System.Windows.Forms.ComboBox
        Me.CmbEM_InfillerRear = New System.Windows.Forms.ComboBox
        Me.Num_EM_MoveTape = New System.Windows.Forms.NumericUpDown
        Me.BtnEM_MoveTapeInfillFront = New System.Windows.Forms.Button
        Me.BtnEM_MoveTapeInfillRear = New System.Windows.Forms.Button
        Me.LblEM_InfillForntIn = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.BtnEM_InfillFrontIn = New System.Windows.Forms.Button
        Me.BtnEM_InfillFrontOut = New System.Windows.Forms.Button
        Me.CmbEM_DrumType = New System.Windows.Forms.ComboBox
        Me.BtnEM_Punch0 = New System.Windows.Forms.Button
        Me.LblEM_msg0 = New System.Windows.Forms.Label
        Me.NuD_EM_FinalTest = New System.Windows.Forms.NumericUpDown
        Me.BtnEM_FinalTest = New System.Windows.Forms.Button
        Me.LblEM_InfillIn = New System.Windows.Forms.Label
        Me.LblEM_msg4 = New System.Windows.Forms.Label
        Me.BtnEM_InfillIn = New System.Windows.Forms.Button
        Me.BtnEM_InfillOut = New System.Windows.Forms.Button
        Me.BtnEM_DrumMotorForward = New System.Windows.Forms.Button
        Me.LblEM_msg3 = New System.Windows.Forms.Label
        Me.Num_EM_Punch = New System.Windows.Forms.NumericUpDown
        Me.BtnEM_Punch = New System.Windows.Forms.Button
        Me.LblEM_msg2 = New System.Windows.Forms.Label
        Me.LblEM_msg1 = New System.Windows.Forms.Label
        Me.NuD_EM_ChangeOffset = New System.Windows.Forms.NumericUpDown
        Me.BtnEM_ChangeOffset = New System.Windows.Forms.Button
        Me.LblEM_ResetDrum = New System.Windows.Forms.Label
        Me.BtnEM_ResetDrum = New System.Windows.Forms.Button
        Me.BtnEmbCloseCon = New System.Windows.Forms.Button
        Me.BtnEmbOpenCon = New System.Windows.Forms.Button
        Me.TbpTipper = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.NuD_TP_PadPressure = New System.Windows.Forms.NumericUpDown
        Me.BtnTP_StopTest = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtTP_timeout = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnTP_TipperResOff = New System.Windows.Forms.Button
        Me.TxtTP_temp = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtTP_TimerInterval = New System.Windows.Forms.TextBox
        Me.BtnTP_TestTemp = New System.Windows.Forms.Button
        Me.BtnTP_TipperResOn = New System.Windows.Forms.Button
        Me.BtnTP_TipperPadUp = New System.Windows.Forms.Button
        Me.LblTP_msg3 = New System.Windows.Forms.Label
        Me.BtnTP_TipperPadDown = New System.Windows.Forms.Button
        Me.LblTP_msg2 = New System.Windows.Forms.Label
        Me.LblTP_msg1 = New System.Windows.Forms.Label
        Me.BtnTipCloseCon = New System.Windows.Forms.Button
        Me.BtnTipOpenCon = New System.Windows.Forms.Button
        Me.TbpFeeder = New System.Windows.Forms.TabPage
        Me.BtnCR_StopMotor1 = New System.Windows.Forms.Button
        Me.BtnCR_LoadCard1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GrpBoxFeederSensors = New System.Windows.Forms.GroupBox
        Me.RdbFeederCoverOpen = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.BtnFD_SensorRead = New System.Windows.Forms.Button
        Me.RdbFeederOutBinFull = New System.Windows.Forms.RadioButton
        Me.lblFeederOutBinFull = New System.Windows.Forms.Label
        Me.RdbFeederNearEnd = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.RdbFeederInput = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.RdbFeederEmpty = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NuD_FD_NumEject = New System.Windows.Forms.NumericUpDown
        Me.NuD_FD_EjectionFeeder = New System.Windows.Forms.NumericUpDown
        Me.BtnFD_EjectionTest = New System.Windows.Forms.Button
        Me.BtnFeeCloseCon = New System.Windows.Forms.Button
        Me.BtnFeeOpenCon = New System.Windows.Forms.Button
        Me.BtnFD_PhotoCalib = New System.Windows.Forms.Button
        Me.TbpSensori = New System.Windows.Forms.TabPage
        Me.GrpBoxSensPrinter = New System.Windows.Forms.GroupBox
        Me.RdbSensPrintCoverOpen = New System.Windows.Forms.RadioButton
        Me.Label40 = New System.Windows.Forms.Label
        Me.TxtSensPrintHeadVolt = New System.Windows.Forms.TextBox
        Me.LblSensPrintHeadVolt = New System.Windows.Forms.Label
        Me.TxtSensPrintHeadTemp = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TxtSensRibbonBlue = New System.Windows.Forms.TextBox
        Me.RdbSensRibbonBlue = New System.Windows.Forms.RadioButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.TxtSensRibbonYellow = New System.Windows.Forms.TextBox
        Me.RdbSensRibbonYellow = New System.Windows.Forms.RadioButton
        Me.Label38 = New System.Windows.Forms.Label
        Me.TxtSensMagnetic = New System.Windows.Forms.TextBox
        Me.RdbSensMagnetic = New System.Windows.Forms.RadioButton
        Me.Label39 = New System.Windows.Forms.Label
        Me.TxtSensInsertMF = New System.Windows.Forms.TextBox
        Me.RdbSensInsertMF = New System.Windows.Forms.RadioButton
        Me.Label36 = New System.Windows.Forms.Label
        Me.TxtSensOutBin = New System.Windows.Forms.TextBox
        Me.RdbSensOutBin = New System.Windows.Forms.RadioButton
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtSensCardOut = New System.Windows.Forms.TextBox
        Me.RdbSensCardOut = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.TxtSensSynchro = New System.Windows.Forms.TextBox
        Me.RdbSensSynchro = New System.Windows.Forms.RadioButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.RdbSensPrintHeadDown = New System.Windows.Forms.RadioButton
        Me.Label32 = New System.Windows.Forms.Label
        Me.RdbSensRibbonFlag = New System.Windows.Forms.RadioButton
        Me.Label31 = New System.Windows.Forms.Label
        Me.RdbSensFlipAngle = New System.Windows.Forms.RadioButton
        Me.Label30 = New System.Windows.Forms.Label
        Me.RdbSensFlipCard = New System.Windows.Forms.RadioButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.RdbSensSmart = New System.Windows.Forms.RadioButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.BtnSensCloseCon = New System.Windows.Forms.Button
        Me.BtnSensOpenCon = New System.Windows.Forms.Button
        Me.BtnStopSensors = New System.Windows.Forms.Button
        Me.GrpBoxSensors = New System.Windows.Forms.GroupBox
        Me.GrpBoxOthers = New System.Windows.Forms.GroupBox
        Me.LblSensor7 = New System.Windows.Forms.Label
        Me.RdbSensor8 = New System.Windows.Forms.RadioButton
        Me.LblSensor26 = New System.Windows.Forms.Label
        Me.RdbSensor26 = New System.Windows.Forms.RadioButton
        Me.LblSensor8 = New System.Windows.Forms.Label
        Me.RdbSensor7 = New System.Windows.Forms.RadioButton
        Me.GrpBoxTipper = New System.Windows.Forms.GroupBox
        Me.RdbSensor21 = New System.Windows.Forms.RadioButton
        Me.LblSensor21 = New System.Windows.Forms.Label
        Me.RdbSensor22 = New System.Windows.Forms.RadioButton
        Me.LblSensor22 = New System.Windows.Forms.Label
        Me.RdbSensor20 = New System.Windows.Forms.RadioButton
        Me.LblSensor20 = New System.Windows.Forms.Label
        Me.RdbSensor19 = New System.Windows.Forms.RadioButton
        Me.LblSensor19 = New System.Windows.Forms.Label
        Me.RdbSensor18 = New System.Windows.Forms.RadioButton
        Me.LblSensor18 = New System.Windows.Forms.Label
        Me.GrpBoxEmbosser = New System.Windows.Forms.GroupBox
        Me.RdbSensor17 = New System.Windows.Forms.RadioButton
        Me.LblSensor17 = New System.Windows.Forms.Label
        Me.RdbSensor13 = New System.Windows.Forms.RadioButton
        Me.LblSensor13 = New System.Windows.Forms.Label
        Me.RdbSensor16 = New System.Windows.Forms.RadioButton
        Me.LblSensor16 = New System.Windows.Forms.Label
        Me.RdbSensor15 = New System.Windows.Forms.RadioButton
        Me.LblSensor15 = New System.Windows.Forms.Label
        Me.RdbSensor14 = New System.Windows.Forms.RadioButton
        Me.LblSensor14 = New System.Windows.Forms.Label
        Me.RdbSensor11 = New System.Windows.Forms.RadioButton
        Me.LblSensor11 = New System.Windows.Forms.Label
        Me.RdbSensor12 = New System.Windows.Forms.RadioButton
        Me.LblSensor12 = New System.Windows.Forms.Label
        Me.RdbSensor10 = New System.Windows.Forms.RadioButton
        Me.LblSensor10 = New System.Windows.Forms.Label
        Me.RdbSensor9 = New System.Windows.Forms.RadioButton
        Me.LblSensor9 = New System.Windows.Forms.Label
        Me.GrpBoxFeeders = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RdbSensF1OutbinFull = New System.Windows.Forms.RadioButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.RdbSensF1NearEnd = New System.Windows.Forms.RadioButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.RdbSensF1CardPathInput = New System.Windows.Forms.RadioButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.RdbSensF1Empty = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.RdbSensor53 = New System.Windows.Forms.RadioButton
        Me.RdbSensor49 = New System.Windows.Forms.RadioButton
        Me.LblSensor53 = New System.Windows.Forms.Label
        Me.LblSensor49 = New System.Windows.Forms.Label
        Me.RdbSensor48 = New System.Windows.Forms.RadioButton
        Me.LblSensor48 = New System.Windows.Forms.Label
        Me.RdbSensor47 = New System.Windows.Forms.RadioButton
        Me.LblSensor47 = New System.Windows.Forms.Label
        Me.LblSensor51 = New System.Windows.Forms.Label
        Me.RdbSensor51 = New System.Windows.Forms.RadioButton
        Me.RdbSensor50 = New System.Windows.Forms.RadioButton
        Me.LblSensor50 = New System.Windows.Forms.Label
        Me.RdbSensor46 = New System.Windows.Forms.RadioButton
        Me.LblSensor46 = New System.Windows.Forms.Label
        Me.RdbSensor45 = New System.Windows.Forms.RadioButton
        Me.RdbSensor42 = New System.Windows.Forms.RadioButton
        Me.LblSensor42 = New System.Windows.Forms.Label
        Me.LblSensor45 = New System.Windows.Forms.Label
        Me.RdbSensor41 = New System.Windows.Forms.RadioButton
        Me.LblSensor41 = New System.Windows.Forms.Label
        Me.RdbSensor44 = New System.Windows.Forms.RadioButton
        Me.RdbSensor40 = New System.Windows.Forms.RadioButton
        Me.LblSensor44 = New System.Windows.Forms.Label
        Me.LblSensor40 = New System.Windows.Forms.Label
        Me.LblSensor43 = New System.Windows.Forms.Label
        Me.RdbSensor43 = New System.Windows.Forms.RadioButton
        Me.RdbSensor39 = New System.Windows.Forms.RadioButton
        Me.LblSensor39 = New System.Windows.Forms.Label
        Me.RdbSensor38 = New System.Windows.Forms.RadioButton
        Me.LblSensor38 = New System.Windows.Forms.Label
        Me.RdbSensor37 = New System.Windows.Forms.RadioButton
        Me.LblSensor37 = New System.Windows.Forms.Label
        Me.RdbSensor36 = New System.Windows.Forms.RadioButton
        Me.LblSensor36 = New System.Windows.Forms.Label
        Me.RdbSensor35 = New System.Windows.Forms.RadioButton
        Me.LblSensor35 = New System.Windows.Forms.Label
        Me.RdbSensor34 = New System.Windows.Forms.RadioButton
        Me.LblSensor34 = New System.Windows.Forms.Label
        Me.RdbSensor33 = New System.Windows.Forms.RadioButton
        Me.LblSensor33 = New System.Windows.Forms.Label
        Me.RdbSensor32 = New System.Windows.Forms.RadioButton
        Me.LblSensor32 = New System.Windows.Forms.Label
        Me.RdbSensor31 = New System.Windows.Forms.RadioButton
        Me.LblSensor31 = New System.Windows.Forms.Label
        Me.RdbSensor30 = New System.Windows.Forms.RadioButton
        Me.LblSensor30 = New System.Windows.Forms.Label
        Me.RdbSensor29 = New System.Windows.Forms.RadioButton
        Me.LblSensor29 = New System.Windows.Forms.Label
        Me.RdbSensor28 = New System.Windows.Forms.RadioButton
        Me.LblSensor28 = New System.Windows.Forms.Label
        Me.RdbSensor27 = New System.Windows.Forms.RadioButton
        Me.LblSensor27 = New System.Windows.Forms.Label
        Me.GrpBoxSensCarro = New System.Windows.Forms.GroupBox
        Me.RdbSensor25 = New System.Windows.Forms.RadioButton
        Me.LblSensor25 = New System.Windows.Forms.Label
        Me.RdbSensor24 = New System.Windows.Forms.RadioButton
        Me.LblSensor24 = New System.Windows.Forms.Label
        Me.RdbSensor23 = New System.Windows.Forms.RadioButton
        Me.LblSensor23 = New System.Windows.Forms.Label
        Me.RdbSensor4 = New System.Windows.Forms.RadioButton
        Me.LblSensor5 = New System.Windows.Forms.Label
        Me.RdbSensor5 = New System.Windows.Forms.RadioButton
        Me.LblSensor4 = New System.Windows.Forms.Label
        Me.RdbSensor6 = New System.Windows.Forms.RadioButton
        Me.LblSensor6 = New System.Windows.Forms.Label
        Me.RdbSensor3 = New System.Windows.Forms.RadioButton
        Me.RdbSensor2 = New System.Windows.Forms.RadioButton
        Me.LblSensor3 = New System.Windows.Forms.Label
        Me.LblSensor1 = New System.Windows.Forms.Label
        Me.LblSensor2 = New System.Windows.Forms.Label
        Me.RdbSensor1 = New System.Windows.Forms.RadioButton
        Me.LblSRTime = New System.Windows.Forms.Label
        Me.TxtSRTime = New System.Windows.Forms.TextBox
        Me.ChkBoxReadContinuosly = New System.Windows.Forms.CheckBox
        Me.BtnReadSensors = New System.Windows.Forms.Button
        Me.TbpCarro = New System.Windows.Forms.TabPage
        Me.BtnCR_AutoCalibXYaxis = New System.Windows.Forms.Button
        Me.BtnCR_FinalTest = New System.Windows.Forms.Button
        Me.BtnCR_StopCycle = New System.Windows.Forms.Button
        Me.BtnCR_CycleInY = New System.Windows.Forms.Button
        Me.BtnCR_CycleInX = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.BtnCR_StopMotor = New System.Windows.Forms.Button
        Me.BtnCR_UnLoadCard = New System.Windows.Forms.Button
        Me.BtnCR_LoadCard0 = New System.Windows.Forms.Button
        Me.NuD_CR_PwmY = New System.Windows.Forms.NumericUpDown
        Me.NuD_CR_PwmX = New System.Windows.Forms.NumericUpDown
        Me.BtnCR_AlignedToY = New System.Windows.Forms.Button
        Me.BtnCR_AlignedToX = New System.Windows.Forms.Button
        Me.BtnCR_LifterUp = New System.Windows.Forms.Button
        Me.LblCR_msg0 = New System.Windows.Forms.Label
        Me.BtnCR_LifterDown = New System.Windows.Forms.Button
        Me.BtnCR_EjectCard = New System.Windows.Forms.Button
        Me.LblCR_msg4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.NuD_CR_PrinterOffset = New System.Windows.Forms.NumericUpDown
        Me.BtnCR_PrinterPeload = New System.Windows.Forms.Button
        Me.LblCR_msg3 = New System.Windows.Forms.Label
        Me.BtnCR_LoadCard = New System.Windows.Forms.Button
        Me.LblCR_msg2 = New System.Windows.Forms.Label
        Me.LblCR_msg1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.NuD_CR_Yoffset = New System.Windows.Forms.NumericUpDown
        Me.NuD_CR_PreloadfromFeeder = New System.Windows.Forms.NumericUpDown
        Me.BtnCR_PreloadCard = New System.Windows.Forms.Button
        Me.BtnCarroCloseCon = New System.Windows.Forms.Button
        Me.BtnCarroOpenCon = New System.Windows.Forms.Button
        Me.TbpCarrEmboss = New System.Windows.Forms.TabPage
        Me.BtnCREM_EmbossDrum = New System.Windows.Forms.Button
        Me.BtnCREM_GetXhomeXend = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.BtnCREM_XhomeXend = New System.Windows.Forms.Button
        Me.BtnWriteStartXYParam = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.BtnCREM_EjectCard = New System.Windows.Forms.Button
        Me.BtnCREM_EmbossCard = New System.Windows.Forms.Button
        Me.BtnCREM_LoadCard = New System.Windows.Forms.Button
        Me.NuD_CREM_Ystart = New System.Windows.Forms.NumericUpDown
        Me.NuD_CREM_Xstart = New System.Windows.Forms.NumericUpDown
        Me.BtnCarEmbossCloseCon = New System.Windows.Forms.Button
        Me.BtnCarEmbosOpenCon = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.NuD_CREM_PreloadfromFeeder = New System.Windows.Forms.NumericUpDown
        Me.TbpCommands = New System.Windows.Forms.TabPage
        Me.BtnReset = New System.Windows.Forms.Button
        Me.TxtMachineSN = New System.Windows.Forms.TextBox
        Me.BtnWriteSN = New System.Windows.Forms.Button
        Me.NuD_DisplayCloseTimeout = New System.Windows.Forms.NumericUpDown
        Me.NuD_DisplayOpenTimeout = New System.Windows.Forms.NumericUpDown
        Me.BtnCommandCloseCon = New System.Windows.Forms.Button
        Me.BtnCommandOpenCon = New System.Windows.Forms.Button
        Me.BtnReadSN = New System.Windows.Forms.Button
        Me.BtnFeederFwVersion = New System.Windows.Forms.Button
        Me.LockNegativeReject = New System.Windows.Forms.Button
        Me.BtnUnlockNegativeReject = New System.Windows.Forms.Button
        Me.BtnLockTopCover = New System.Windows.Forms.Button
        Me.BtnUnlockTopCover = New System.Windows.Forms.Button
        Me.BtnLockFeeders = New System.Windows.Forms.Button
        Me.BtnUnlockFeeders = New System.Windows.Forms.Button
        Me.PrgBarFw = New System.Windows.Forms.ProgressBar
        Me.BtnInfillFrontIn = New System.Windows.Forms.Button
        Me.BtnInfillFrontOut = New System.Windows.Forms.Button
        Me.BtnGetFwVer = New System.Windows.Forms.Button
        Me.BtnFWdownload = New System.Windows.Forms.Button
        Me.BtnCloseDisplay = New System.Windows.Forms.Button
        Me.BtnOpenDisplay = New System.Windows.Forms.Button
        Me.btnDisableReset = New System.Windows.Forms.Button
        Me.BtnCarroStopCycle = New System.Windows.Forms.Button
        Me.BtnCarroCycleInY = New System.Windows.Forms.Button
        Me.BtnCarroCycleInX = New System.Windows.Forms.Button
        Me.BtnCarroLiftUp = New System.Windows.Forms.Button
        Me.BtnCarroLiftDown = New System.Windows.Forms.Button
        Me.BtnCarroAlignedToY = New System.Windows.Forms.Button
        Me.BtnCarroAlignedToX = New System.Windows.Forms.Button
        Me.BtnCarroStopMotor = New System.Windows.Forms.Button
        Me.BtnCarroUnLoadCard = New System.Windows.Forms.Button
        Me.BtnCarroLoadCard = New System.Windows.Forms.Button
        Me.BtnCarroLineUp = New System.Windows.Forms.Button
        Me.BtnFeederNumbers = New System.Windows.Forms.Button
        Me.TxtFeederEject = New System.Windows.Forms.TextBox
        Me.BtnFeederEject = New System.Windows.Forms.Button
        Me.TxtFeederReadParam = New System.Windows.Forms.TextBox
        Me.BtnFeederReadParam = New System.Windows.Forms.Button
        Me.TxtFeederPhotoCalib = New System.Windows.Forms.TextBox
        Me.BtnFeederPhotoCalib = New System.Windows.Forms.Button
        Me.BtnTipperPadDown = New System.Windows.Forms.Button
        Me.BtnTipperPadUp = New System.Windows.Forms.Button
        Me.TxtTipperTemp = New System.Windows.Forms.TextBox
        Me.BtnGetTipperTemp = New System.Windows.Forms.Button
        Me.BtnTipperResOn = New System.Windows.Forms.Button
        Me.BtnTipperResOff = New System.Windows.Forms.Button
        Me.BtnDrumMotorRewind = New System.Windows.Forms.Button
        Me.BtnDrumMotorForward = New System.Windows.Forms.Button
        Me.BtnDrumMotorStop = New System.Windows.Forms.Button
        Me.TxtInfillStep = New System.Windows.Forms.TextBox
        Me.BtnReadInfillStep = New System.Windows.Forms.Button
        Me.TxtPunch = New System.Windows.Forms.TextBox
        Me.BtnPunch = New System.Windows.Forms.Button
        Me.BtnResetDrum = New System.Windows.Forms.Button
        Me.BtnInfillIn = New System.Windows.Forms.Button
        Me.BtnInfillOut = New System.Windows.Forms.Button
        Me.BtnGetParametes = New System.Windows.Forms.Button
        Me.TbpCleaning = New System.Windows.Forms.TabPage
        Me.BtnCleaningCloseCon = New System.Windows.Forms.Button
        Me.BtnCleaningOpenCon = New System.Windows.Forms.Button
        Me.GrpBoxFeedersCleaning = New System.Windows.Forms.GroupBox
        Me.Btn_CL_CleanFeeder = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.NuD_CL_Feeders = New System.Windows.Forms.NumericUpDown
        Me.GrpBoxEspressoCleaning = New System.Windows.Forms.GroupBox
        Me.Btn_CL_ThermoAdvancedClean = New System.Windows.Forms.Button
        Me.Btn_CL_ThermoBasicClean = New System.Windows.Forms.Button
        Me.TimerSensors = New System.Windows.Forms.Timer(Me.components)
        Me.LblConnection = New System.Windows.Forms.Label
        Me.LblStatus = New System.Windows.Forms.Label
        Me.TimerTemp = New System.Windows.Forms.Timer(Me.components)
        Me.TabCtrl.SuspendLayout()
        Me.TbpEmbosser.SuspendLayout()
        CType(Me.Num_EM_MoveTape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_EM_FinalTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_EM_Punch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_EM_ChangeOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpTipper.SuspendLayout()
        CType(Me.NuD_TP_PadPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpFeeder.SuspendLayout()
        Me.GrpBoxFeederSensors.SuspendLayout()
        CType(Me.NuD_FD_NumEject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_FD_EjectionFeeder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpSensori.SuspendLayout()
        Me.GrpBoxSensPrinter.SuspendLayout()
        Me.GrpBoxSensors.SuspendLayout()
        Me.GrpBoxOthers.SuspendLayout()
        Me.GrpBoxTipper.SuspendLayout()
        Me.GrpBoxEmbosser.SuspendLayout()
        Me.GrpBoxFeeders.SuspendLayout()
        Me.GrpBoxSensCarro.SuspendLayout()
        Me.TbpCarro.SuspendLayout()
        CType(Me.NuD_CR_PwmY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CR_PwmX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CR_PrinterOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CR_Yoffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CR_PreloadfromFeeder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpCarrEmboss.SuspendLayout()
        CType(Me.NuD_CREM_Ystart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CREM_Xstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_CREM_PreloadfromFeeder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpCommands.SuspendLayout()
        CType(Me.NuD_DisplayCloseTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NuD_DisplayOpenTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpCleaning.SuspendLayout()
        Me.GrpBoxFeedersCleaning.SuspendLayout()
        CType(Me.NuD_CL_Feeders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBoxEspressoCleaning.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabCtrl
        '
        Me.TabCtrl.Controls.Add(Me.TbpEmbosser)
        Me.TabCtrl.Controls.Add(Me.TbpTipper)
        Me.TabCtrl.Controls.Add(Me.TbpFeeder)
        Me.TabCtrl.Controls.Add(Me.TbpSensori)
        Me.TabCtrl.Controls.Add(Me.TbpCarro)
        Me.TabCtrl.Controls.Add(Me.TbpCarrEmboss)
        Me.TabCtrl.Controls.Add(Me.TbpCommands)
        Me.TabCtrl.Controls.Add(Me.TbpCleaning)
        Me.TabCtrl.Location = New System.Drawing.Point(3, 1)
        Me.TabCtrl.Margin = New System.Windows.Forms.Padding(4)
        Me.TabCtrl.Name = "TabCtrl"
        Me.TabCtrl.SelectedIndex = 0
        Me.TabCtrl.Size = New System.Drawing.Size(879, 512)
        Me.TabCtrl.TabIndex = 9
        '
        'TbpEmbosser
        '
        Me.TbpEmbosser.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpEmbosser.Controls.Add(Me.CmbEM_InfillerFront)
        Me.TbpEmbosser.Controls.Add(Me.CmbEM_InfillerRear)
        Me.TbpEmbosser.Controls.Add(Me.Num_EM_MoveTape)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_MoveTapeInfillFront)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_MoveTapeInfillRear)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_InfillForntIn)
        Me.TbpEmbosser.Controls.Add(Me.Label17)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_InfillFrontIn)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_InfillFrontOut)
        Me.TbpEmbosser.Controls.Add(Me.CmbEM_DrumType)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_Punch0)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_msg0)
        Me.TbpEmbosser.Controls.Add(Me.NuD_EM_FinalTest)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_FinalTest)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_InfillIn)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_msg4)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_InfillIn)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_InfillOut)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_DrumMotorForward)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_msg3)
        Me.TbpEmbosser.Controls.Add(Me.Num_EM_Punch)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_Punch)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_msg2)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_msg1)
        Me.TbpEmbosser.Controls.Add(Me.NuD_EM_ChangeOffset)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_ChangeOffset)
        Me.TbpEmbosser.Controls.Add(Me.LblEM_ResetDrum)
        Me.TbpEmbosser.Controls.Add(Me.BtnEM_ResetDrum)
        Me.TbpEmbosser.Controls.Add(Me.BtnEmbCloseCon)
        Me.TbpEmbosser.Controls.Add(Me.BtnEmbOpenCon)
        Me.TbpEmbosser.Location = New System.Drawing.Point(4, 25)
        Me.TbpEmbosser.Margin = New System.Windows.Forms.Padding(4)
        Me.TbpEmbosser.Name = "TbpEmbosser"
        Me.TbpEmbosser.Padding = New System.Windows.Forms.Padding(4)
        Me.TbpEmbosser.Size = New System.Drawing.Size(871, 483)
        Me.TbpEmbosser.TabIndex = 0
        Me.TbpEmbosser.Text = "EMBOSSER"
        '
        'CmbEM_InfillerFront
        '
        Me.CmbEM_InfillerFront.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEM_InfillerFront.FormattingEnabled = True
        Me.CmbEM_InfillerFront.Location = New System.Drawing.Point(19, 368)
        Me.CmbEM_InfillerFront.Name = "CmbEM_InfillerFront"
        Me.CmbEM_InfillerFront.Size = New System.Drawing.Size(120, 24)
        Me.CmbEM_InfillerFront.TabIndex = 39
        '
        'CmbEM_InfillerRear
        '
        Me.CmbEM_InfillerRear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEM_InfillerRear.FormattingEnabled = True
        Me.CmbEM_InfillerRear.Location = New System.Drawing.Point(19, 288)
        Me.CmbEM_InfillerRear.Name = "CmbEM_InfillerRear"
        Me.CmbEM_InfillerRear.Size = New System.Drawing.Size(120, 24)
        Me.CmbEM_InfillerRear.TabIndex = 38
        '
        'Num_EM_MoveTape
        '
        Me.Num_EM_MoveTape.Location = New System.Drawing.Point(285, 449)
        Me.Num_EM_MoveTape.Maximum = New Decimal(New Integer() {113, 0, 0, 0})
        Me.Num_EM_MoveTape.Name = "Num_EM_MoveTape"
        Me.Num_EM_MoveTape.Size = New System.Drawing.Size(40, 22)
        Me.Num_EM_MoveTape.TabIndex = 37
        '
        'BtnEM_MoveTapeInfillFront
        '
        Me.BtnEM_MoveTapeInfillFront.Location = New System.Drawing.Point(331, 446)
        Me.BtnEM_MoveTapeInfillFront.Name = "BtnEM_MoveTapeInfillFront"
        Me.BtnEM_MoveTapeInfillFront.Size = New System.Drawing.Size(144, 26)
        Me.BtnEM_MoveTapeInfillFront.TabIndex = 36
        Me.BtnEM_MoveTapeInfillFront.Text = "MOVE TAPE FRONT"
        Me.BtnEM_MoveTapeInfillFront.UseVisualStyleBackColor = True
        '
        'BtnEM_MoveTapeInfillRear
        '
        Me.BtnEM_MoveTapeInfillRear.Location = New System.Drawing.Point(145, 446)
        Me.BtnEM_MoveTapeInfillRear.Name = "BtnEM_MoveTapeInfillRear"
        Me.BtnEM_MoveTapeInfillRear.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_MoveTapeInfillRear.TabIndex = 35
        Me.BtnEM_MoveTapeInfillRear.Text = "MOVE TAPE REAR"
        Me.BtnEM_MoveTapeInfillRear.UseVisualStyleBackColor = True
        '
        'LblEM_InfillForntIn
        '
        Me.LblEM_InfillForntIn.AutoSize = True
        Me.LblEM_InfillForntIn.Location = New System.Drawing.Point(285, 418)
        Me.LblEM_InfillForntIn.Name = "LblEM_InfillForntIn"
        Me.LblEM_InfillForntIn.Size = New System.Drawing.Size(375, 16)
        Me.LblEM_InfillForntIn.TabIndex = 34
        Me.LblEM_InfillForntIn.Text = "CHECK tape position (should be completely out of the window)"
        Me.LblEM_InfillForntIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(151, 395)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(528, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Infill TAPE should be CENTERED into the Windowd. Otherwise ADJUST the POSITION. "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnEM_InfillFrontIn
        '
        Me.BtnEM_InfillFrontIn.Location = New System.Drawing.Point(145, 414)
        Me.BtnEM_InfillFrontIn.Name = "BtnEM_InfillFrontIn"
        Me.BtnEM_InfillFrontIn.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_InfillFrontIn.TabIndex = 32
        Me.BtnEM_InfillFrontIn.Text = "INFILL FRONT IN"
        Me.BtnEM_InfillFrontIn.UseVisualStyleBackColor = True
        '
        'BtnEM_InfillFrontOut
        '
        Me.BtnEM_InfillFrontOut.Location = New System.Drawing.Point(145, 366)
        Me.BtnEM_InfillFrontOut.Name = "BtnEM_InfillFrontOut"
        Me.BtnEM_InfillFrontOut.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_InfillFrontOut.TabIndex = 31
        Me.BtnEM_InfillFrontOut.Text = "INFILL FRONT OUT"
        Me.BtnEM_InfillFrontOut.UseVisualStyleBackColor = True
        '
        'CmbEM_DrumType
        '
        Me.CmbEM_DrumType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEM_DrumType.FormattingEnabled = True
        Me.CmbEM_DrumType.Location = New System.Drawing.Point(19, 59)
        Me.CmbEM_DrumType.Name = "CmbEM_DrumType"
        Me.CmbEM_DrumType.Size = New System.Drawing.Size(120, 24)
        Me.CmbEM_DrumType.TabIndex = 30
        '
        'BtnEM_Punch0
        '
        Me.BtnEM_Punch0.Location = New System.Drawing.Point(145, 137)
        Me.BtnEM_Punch0.Name = "BtnEM_Punch0"
        Me.BtnEM_Punch0.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_Punch0.TabIndex = 29
        Me.BtnEM_Punch0.Text = "PUNCH One Shot"
        Me.BtnEM_Punch0.UseVisualStyleBackColor = True
        '
        'LblEM_msg0
        '
        Me.LblEM_msg0.AutoSize = True
        Me.LblEM_msg0.Location = New System.Drawing.Point(151, 118)
        Me.LblEM_msg0.Name = "LblEM_msg0"
        Me.LblEM_msg0.Size = New System.Drawing.Size(441, 16)
        Me.LblEM_msg0.TabIndex = 28
        Me.LblEM_msg0.Text = "SENSOR PUNCH: rotate the shaft of the punch to center the relative photo"
        Me.LblEM_msg0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NuD_EM_FinalTest
        '
        Me.NuD_EM_FinalTest.Location = New System.Drawing.Point(642, 449)
        Me.NuD_EM_FinalTest.Maximum = New Decimal(New Integer() {113, 0, 0, 0})
        Me.NuD_EM_FinalTest.Name = "NuD_EM_FinalTest"
        Me.NuD_EM_FinalTest.Size = New System.Drawing.Size(40, 22)
        Me.NuD_EM_FinalTest.TabIndex = 27
        Me.NuD_EM_FinalTest.Value = New Decimal(New Integer() {61, 0, 0, 0})
        '
        'BtnEM_FinalTest
        '
        Me.BtnEM_FinalTest.Location = New System.Drawing.Point(500, 446)
        Me.BtnEM_FinalTest.Name = "BtnEM_FinalTest"
        Me.BtnEM_FinalTest.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_FinalTest.TabIndex = 26
        Me.BtnEM_FinalTest.Text = "FINAL TEST"
        Me.BtnEM_FinalTest.UseVisualStyleBackColor = True
        '
        'LblEM_InfillIn
        '
        Me.LblEM_InfillIn.AutoSize = True
        Me.LblEM_InfillIn.Location = New System.Drawing.Point(285, 338)
        Me.LblEM_InfillIn.Name = "LblEM_InfillIn"
        Me.LblEM_InfillIn.Size = New System.Drawing.Size(375, 16)
        Me.LblEM_InfillIn.TabIndex = 25
        Me.LblEM_InfillIn.Text = "CHECK tape position (should be completely out of the window)"
        Me.LblEM_InfillIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblEM_msg4
        '
        Me.LblEM_msg4.AutoSize = True
        Me.LblEM_msg4.Location = New System.Drawing.Point(151, 315)
        Me.LblEM_msg4.Name = "LblEM_msg4"
        Me.LblEM_msg4.Size = New System.Drawing.Size(528, 16)
        Me.LblEM_msg4.TabIndex = 24
        Me.LblEM_msg4.Text = "Infill TAPE should be CENTERED into the Windowd. Otherwise ADJUST the POSITION. "
        Me.LblEM_msg4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnEM_InfillIn
        '
        Me.BtnEM_InfillIn.Location = New System.Drawing.Point(145, 334)
        Me.BtnEM_InfillIn.Name = "BtnEM_InfillIn"
        Me.BtnEM_InfillIn.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_InfillIn.TabIndex = 23
        Me.BtnEM_InfillIn.Text = "INFILL REAR IN"
        Me.BtnEM_InfillIn.UseVisualStyleBackColor = True
        '
        'BtnEM_InfillOut
        '
        Me.BtnEM_InfillOut.Location = New System.Drawing.Point(145, 286)
        Me.BtnEM_InfillOut.Name = "BtnEM_InfillOut"
        Me.BtnEM_InfillOut.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_InfillOut.TabIndex = 22
        Me.BtnEM_InfillOut.Text = "INFILL REAR OUT"
        Me.BtnEM_InfillOut.UseVisualStyleBackColor = True
        '
        'BtnEM_DrumMotorForward
        '
        Me.BtnEM_DrumMotorForward.Location = New System.Drawing.Point(145, 254)
        Me.BtnEM_DrumMotorForward.Name = "BtnEM_DrumMotorForward"
        Me.BtnEM_DrumMotorForward.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_DrumMotorForward.TabIndex = 21
        Me.BtnEM_DrumMotorForward.Text = "DRUM Motor FW"
        Me.BtnEM_DrumMotorForward.UseVisualStyleBackColor = True
        '
        'LblEM_msg3
        '
        Me.LblEM_msg3.AutoSize = True
        Me.LblEM_msg3.Location = New System.Drawing.Point(151, 235)
        Me.LblEM_msg3.Name = "LblEM_msg3"
        Me.LblEM_msg3.Size = New System.Drawing.Size(174, 16)
        Me.LblEM_msg3.TabIndex = 20
        Me.LblEM_msg3.Text = "REMOVE manually the card"
        Me.LblEM_msg3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Num_EM_Punch
        '
        Me.Num_EM_Punch.Location = New System.Drawing.Point(285, 209)
        Me.Num_EM_Punch.Maximum = New Decimal(New Integer() {113, 0, 0, 0})
        Me.Num_EM_Punch.Name = "Num_EM_Punch"
        Me.Num_EM_Punch.Size = New System.Drawing.Size(40, 22)
        Me.Num_EM_Punch.TabIndex = 19
        Me.Num_EM_Punch.Value = New Decimal(New Integer() {51, 0, 0, 0})
        '
        'BtnEM_Punch
        '
        Me.BtnEM_Punch.Location = New System.Drawing.Point(145, 206)
        Me.BtnEM_Punch.Name = "BtnEM_Punch"
        Me.BtnEM_Punch.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_Punch.TabIndex = 18
        Me.BtnEM_Punch.Text = "PUNCH One Shot"
        Me.BtnEM_Punch.UseVisualStyleBackColor = True
        '
        'LblEM_msg2
        '
        Me.LblEM_msg2.AutoSize = True
        Me.LblEM_msg2.Location = New System.Drawing.Point(151, 187)
        Me.LblEM_msg2.Name = "LblEM_msg2"
        Me.LblEM_msg2.Size = New System.Drawing.Size(332, 16)
        Me.LblEM_msg2.TabIndex = 17
        Me.LblEM_msg2.Text = "INSERT manually a CARD and PRESS PUNCH button"
        Me.LblEM_msg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblEM_msg1
        '
        Me.LblEM_msg1.AutoSize = True
        Me.LblEM_msg1.Location = New System.Drawing.Point(151, 166)
        Me.LblEM_msg1.Name = "LblEM_msg1"
        Me.LblEM_msg1.Size = New System.Drawing.Size(343, 16)
        Me.LblEM_msg1.TabIndex = 16
        Me.LblEM_msg1.Text = "ADJUST distance between PUNCH and CHARACTERS"
        Me.LblEM_msg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NuD_EM_ChangeOffset
        '
        Me.NuD_EM_ChangeOffset.Location = New System.Drawing.Point(285, 92)
        Me.NuD_EM_ChangeOffset.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NuD_EM_ChangeOffset.Name = "NuD_EM_ChangeOffset"
        Me.NuD_EM_ChangeOffset.Size = New System.Drawing.Size(40, 22)
        Me.NuD_EM_ChangeOffset.TabIndex = 15
        '
        'BtnEM_ChangeOffset
        '
        Me.BtnEM_ChangeOffset.Location = New System.Drawing.Point(145, 89)
        Me.BtnEM_ChangeOffset.Name = "BtnEM_ChangeOffset"
        Me.BtnEM_ChangeOffset.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_ChangeOffset.TabIndex = 14
        Me.BtnEM_ChangeOffset.Text = "CHANGE OFFSET"
        Me.BtnEM_ChangeOffset.UseVisualStyleBackColor = True
        '
        'LblEM_ResetDrum
        '
        Me.LblEM_ResetDrum.AutoSize = True
        Me.LblEM_ResetDrum.Location = New System.Drawing.Point(285, 54)
        Me.LblEM_ResetDrum.Name = "LblEM_ResetDrum"
        Me.LblEM_ResetDrum.Size = New System.Drawing.Size(0, 16)
        Me.LblEM_ResetDrum.TabIndex = 13
        Me.LblEM_ResetDrum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnEM_ResetDrum
        '
        Me.BtnEM_ResetDrum.Location = New System.Drawing.Point(145, 57)
        Me.BtnEM_ResetDrum.Name = "BtnEM_ResetDrum"
        Me.BtnEM_ResetDrum.Size = New System.Drawing.Size(136, 26)
        Me.BtnEM_ResetDrum.TabIndex = 12
        Me.BtnEM_ResetDrum.Text = "RESET DRUM"
        Me.BtnEM_ResetDrum.UseVisualStyleBackColor = True
        '
        'BtnEmbCloseCon
        '
        Me.BtnEmbCloseCon.Location = New System.Drawing.Point(694, 17)
        Me.BtnEmbCloseCon.Name = "BtnEmbCloseCon"
        Me.BtnEmbCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnEmbCloseCon.TabIndex = 1
        Me.BtnEmbCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnEmbCloseCon.UseVisualStyleBackColor = True
        '
        'BtnEmbOpenCon
        '
        Me.BtnEmbOpenCon.Location = New System.Drawing.Point(23, 17)
        Me.BtnEmbOpenCon.Name = "BtnEmbOpenCon"
        Me.BtnEmbOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnEmbOpenCon.TabIndex = 0
        Me.BtnEmbOpenCon.Text = "OPEN CONNECTION"
        Me.BtnEmbOpenCon.UseVisualStyleBackColor = True
        '
        'TbpTipper
        '
        Me.TbpTipper.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpTipper.Controls.Add(Me.Label16)
        Me.TbpTipper.Controls.Add(Me.NuD_TP_PadPressure)
        Me.TbpTipper.Controls.Add(Me.BtnTP_StopTest)
        Me.TbpTipper.Controls.Add(Me.Label3)
        Me.TbpTipper.Controls.Add(Me.TxtTP_timeout)
        Me.TbpTipper.Controls.Add(Me.Label2)
        Me.TbpTipper.Controls.Add(Me.BtnTP_TipperResOff)
        Me.TbpTipper.Controls.Add(Me.TxtTP_temp)
        Me.TbpTipper.Controls.Add(Me.Label1)
        Me.TbpTipper.Controls.Add(Me.TxtTP_TimerInterval)
        Me.TbpTipper.Controls.Add(Me.BtnTP_TestTemp)
        Me.TbpTipper.Controls.Add(Me.BtnTP_TipperResOn)
        Me.TbpTipper.Controls.Add(Me.BtnTP_TipperPadUp)
        Me.TbpTipper.Controls.Add(Me.LblTP_msg3)
        Me.TbpTipper.Controls.Add(Me.BtnTP_TipperPadDown)
        Me.TbpTipper.Controls.Add(Me.LblTP_msg2)
        Me.TbpTipper.Controls.Add(Me.LblTP_msg1)
        Me.TbpTipper.Controls.Add(Me.BtnTipCloseCon)
        Me.TbpTipper.Controls.Add(Me.BtnTipOpenCon)
        Me.TbpTipper.Location = New System.Drawing.Point(4, 25)
        Me.TbpTipper.Margin = New System.Windows.Forms.Padding(4)
        Me.TbpTipper.Name = "TbpTipper"
        Me.TbpTipper.Padding = New System.Windows.Forms.Padding(4)
        Me.TbpTipper.Size = New System.Drawing.Size(871, 483)
        Me.TbpTipper.TabIndex = 1
        Me.TbpTipper.Text = "TIPPER"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(295, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 16)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Pad pressure"
        '
        'NuD_TP_PadPressure
        '
        Me.NuD_TP_PadPressure.Location = New System.Drawing.Point(244, 126)
        Me.NuD_TP_PadPressure.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NuD_TP_PadPressure.Name = "NuD_TP_PadPressure"
        Me.NuD_TP_PadPressure.Size = New System.Drawing.Size(43, 22)
        Me.NuD_TP_PadPressure.TabIndex = 38
        '
        'BtnTP_StopTest
        '
        Me.BtnTP_StopTest.Enabled = False
        Me.BtnTP_StopTest.Location = New System.Drawing.Point(452, 285)
        Me.BtnTP_StopTest.Name = "BtnTP_StopTest"
        Me.BtnTP_StopTest.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_StopTest.TabIndex = 37
        Me.BtnTP_StopTest.Text = "STOP TEST"
        Me.BtnTP_StopTest.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(350, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Timeout"
        '
        'TxtTP_timeout
        '
        Me.TxtTP_timeout.Location = New System.Drawing.Point(353, 287)
        Me.TxtTP_timeout.Name = "TxtTP_timeout"
        Me.TxtTP_timeout.Size = New System.Drawing.Size(50, 22)
        Me.TxtTP_timeout.TabIndex = 35
        Me.TxtTP_timeout.Text = "120000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(241, 268)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Temperature"
        '
        'BtnTP_TipperResOff
        '
        Me.BtnTP_TipperResOff.Location = New System.Drawing.Point(257, 230)
        Me.BtnTP_TipperResOff.Name = "BtnTP_TipperResOff"
        Me.BtnTP_TipperResOff.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_TipperResOff.TabIndex = 33
        Me.BtnTP_TipperResOff.Text = "TP Resistance Off"
        Me.BtnTP_TipperResOff.UseVisualStyleBackColor = True
        '
        'TxtTP_temp
        '
        Me.TxtTP_temp.Location = New System.Drawing.Point(257, 287)
        Me.TxtTP_temp.Name = "TxtTP_temp"
        Me.TxtTP_temp.Size = New System.Drawing.Size(50, 22)
        Me.TxtTP_temp.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 268)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Interval ms"
        '
        'TxtTP_TimerInterval
        '
        Me.TxtTP_TimerInterval.Location = New System.Drawing.Point(23, 287)
        Me.TxtTP_TimerInterval.Name = "TxtTP_TimerInterval"
        Me.TxtTP_TimerInterval.Size = New System.Drawing.Size(50, 22)
        Me.TxtTP_TimerInterval.TabIndex = 30
        Me.TxtTP_TimerInterval.Text = "1000"
        '
        'BtnTP_TestTemp
        '
        Me.BtnTP_TestTemp.Location = New System.Drawing.Point(102, 285)
        Me.BtnTP_TestTemp.Name = "BtnTP_TestTemp"
        Me.BtnTP_TestTemp.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_TestTemp.TabIndex = 29
        Me.BtnTP_TestTemp.Text = "TEST TEMP"
        Me.BtnTP_TestTemp.UseVisualStyleBackColor = True
        '
        'BtnTP_TipperResOn
        '
        Me.BtnTP_TipperResOn.Location = New System.Drawing.Point(102, 230)
        Me.BtnTP_TipperResOn.Name = "BtnTP_TipperResOn"
        Me.BtnTP_TipperResOn.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_TipperResOn.TabIndex = 28
        Me.BtnTP_TipperResOn.Text = "TP Resistance On"
        Me.BtnTP_TipperResOn.UseVisualStyleBackColor = True
        '
        'BtnTP_TipperPadUp
        '
        Me.BtnTP_TipperPadUp.Location = New System.Drawing.Point(102, 189)
        Me.BtnTP_TipperPadUp.Name = "BtnTP_TipperPadUp"
        Me.BtnTP_TipperPadUp.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_TipperPadUp.TabIndex = 27
        Me.BtnTP_TipperPadUp.Text = "TP Pad Up"
        Me.BtnTP_TipperPadUp.UseVisualStyleBackColor = True
        '
        'LblTP_msg3
        '
        Me.LblTP_msg3.AutoSize = True
        Me.LblTP_msg3.Location = New System.Drawing.Point(110, 161)
        Me.LblTP_msg3.Name = "LblTP_msg3"
        Me.LblTP_msg3.Size = New System.Drawing.Size(149, 16)
        Me.LblTP_msg3.TabIndex = 26
        Me.LblTP_msg3.Text = "LOCK the 4 PAD screws"
        Me.LblTP_msg3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnTP_TipperPadDown
        '
        Me.BtnTP_TipperPadDown.Location = New System.Drawing.Point(102, 123)
        Me.BtnTP_TipperPadDown.Name = "BtnTP_TipperPadDown"
        Me.BtnTP_TipperPadDown.Size = New System.Drawing.Size(127, 26)
        Me.BtnTP_TipperPadDown.TabIndex = 25
        Me.BtnTP_TipperPadDown.Text = "TP Pad Down"
        Me.BtnTP_TipperPadDown.UseVisualStyleBackColor = True
        '
        'LblTP_msg2
        '
        Me.LblTP_msg2.AutoSize = True
        Me.LblTP_msg2.Location = New System.Drawing.Point(110, 94)
        Me.LblTP_msg2.Name = "LblTP_msg2"
        Me.LblTP_msg2.Size = New System.Drawing.Size(271, 16)
        Me.LblTP_msg2.TabIndex = 18
        Me.LblTP_msg2.Text = "PUT a card under the PAD (1,2 mm tickness)"
        Me.LblTP_msg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTP_msg1
        '
        Me.LblTP_msg1.AutoSize = True
        Me.LblTP_msg1.Location = New System.Drawing.Point(110, 72)
        Me.LblTP_msg1.Name = "LblTP_msg1"
        Me.LblTP_msg1.Size = New System.Drawing.Size(169, 16)
        Me.LblTP_msg1.TabIndex = 17
        Me.LblTP_msg1.Text = "UNLOCK the 4 PAD screws"
        Me.LblTP_msg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnTipCloseCon
        '
        Me.BtnTipCloseCon.Location = New System.Drawing.Point(694, 17)
        Me.BtnTipCloseCon.Name = "BtnTipCloseCon"
        Me.BtnTipCloseCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnTipCloseCon.TabIndex = 3
        Me.BtnTipCloseCon.Text = "CLOSE CONNECTION"
        Me.BtnTipCloseCon.UseVisualStyleBackColor = True
        '
        'BtnTipOpenCon
        '
        Me.BtnTipOpenCon.Location = New System.Drawing.Point(23, 17)
        Me.BtnTipOpenCon.Name = "BtnTipOpenCon"
        Me.BtnTipOpenCon.Size = New System.Drawing.Size(153, 34)
        Me.BtnTipOpenCon.TabIndex = 2
        Me.BtnTipOpenCon.Text = "OPEN CONNECTION"
        Me.BtnTipOpenCon.UseVisualStyleBackColor = True
        '
        'TbpFeeder
        '
        Me.TbpFeeder.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TbpFeeder.Controls.Add(Me.BtnCR_StopMotor1)
        Me.TbpFeeder.Controls.Add(Me.BtnCR_LoadCard1)
        Me.TbpFeeder.Controls.Add(Me.Label10)
        Me.TbpFeeder.Controls.Add(Me.Label6)
        Me.TbpFeeder.Controls.Add(Me.GrpBoxFeederSensors)
        Me.TbpFeeder.Controls.Add(Me.Label5)
        Me.TbpFeeder.Controls.Add(Me.Label4)
        Me.TbpFeeder.Controls.Add(Me.NuD_FD_NumEject)
        Me.TbpFeeder.Controls.Add(Me.NuD_FD_EjectionFeeder)
        Me.TbpFeeder.Controls.Add(Me.BtnFD_EjectionTest)
        Me.TbpFeeder.Controls.Add(Me.BtnFeeCloseCon)
        Me.TbpFeeder.Controls.Add(Me.BtnFeeOpenCon)
        Me.TbpFeeder.Controls.Add(Me.BtnFD_PhotoCalib)
        Me.TbpFeeder.Location = New System.Drawing.Point(4, 25)
        Me.TbpFeeder.Name = "TbpFeeder"
        Me.TbpFeeder.Size = New System.Drawing.Size(871, 483)
        Me.TbpFeeder.TabIndex = 5
        Me.TbpFeeder.Text = "FEEDER"
        '
        'BtnCR_StopMotor1
        '
        Me.BtnCR_StopMotor1.Location = New System.Drawing.Point(163, 236)
        Me.BtnCR_StopMotor1.Name = "BtnCR_StopMotor1"
        Me.BtnCR_StopMotor1.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_StopMotor1.TabIndex = 57
        Me.BtnCR_StopMotor1.Text = "STOP MOTOR"
        Me.BtnCR_StopMotor1.UseVisualStyleBackColor = True
        '
        'BtnCR_LoadCard1
        '
        Me.BtnCR_LoadCard1.Location = New System.Drawing.Point(23, 236)
        Me.BtnCR_LoadCard1.Name = "BtnCR_LoadCard1"
        Me.BtnCR_LoadCard1.Size = New System.Drawing.Size(108, 26)
        Me.BtnCR_LoadCard1.TabIndex = 56
        Me.BtnCR_LoadCard1.Text = "LOAD CARD"
        Me.BtnCR_LoadCard1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 16)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Set 0 for all other feeder"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(401, 16)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Feeder with outbin box have to be calibrated with dip switch set to 2"
        '
        'GrpBoxFeederSensors
        '
        Me.GrpBoxFeederSensors.Controls.Add(Me.RdbFeederCoverOpen)
        Me.GrpBoxFeederSensors.Controls.Add(Me.Label22)
        Me.GrpBoxFeederSensors.Controls.Add(Me.BtnFD_SensorRead)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
End Sub
End Class
