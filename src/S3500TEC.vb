' Wraps the native matidesk.dll so callers can configure, open and close the machine connection,
' send raw commands to two devices and read sensors, with every outcome reported through one
' shared ErrorInfo. Each public method clears LastError, calls one DLL entry point, maps that
' entry point's own documented codes to fixed messages, and hands any other code to GetDLLError,
' which asks the DLL for its message text. Device 1 commands travel hex-encoded and their answers
' are checked for a status character that indexes the ErrorCode table. Device 2 commands travel as
' plain text. The ConnOpen failure message points to SetConfiguration having to run before
' ConnOpen.
Imports System.IO
Imports System.Management

Public Class S3500TEC


#Region "Error Definition"


	''' <summary>
	''' Lookup from a status character to a name, indexed by the character's Asc value; indexes 0 to
	''' 48 are all "Unknown Error", so '1' (Asc 49) maps to ERROR_GENERIC and '2' (Asc 50) to
	''' ERROR_COMMAND, while '0' (Asc 48) is treated as success before this table is consulted.
	''' </summary>
	Private ErrorCode() As String = {"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
	"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"ERROR_GENERIC", "ERROR_COMMAND", "ERROR_I2C_FEED", "ERROR_NUM_FEED", "ERROR_MEM_PARAM_EMOS", _
		"ERROR_MEM_PARAM_TIPP", "ERROR_TOP_COVER_OPEN", "WARN_TOP_COVER_OPEN", "ERROR_MLTFEED_COVER_OPEN", "WARN_MLTFEED_COVER_OPEN", _
		"ERROR_ESP_FEED_COVER_OPEN", "ERROR_ESP_FEED_COVER_OPEN", "NEGATIVE_BIN_FULL_OPEN", "INIT_REQUIRE", "Unknown Error", _
		"Unknown Error", "ERROR_CARRIAGE", "ERROR_MOVE_LIFT", "ERROR_PINZA", "ERROR_XAXIS", _
		"ERROR_YAXIS", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "ERROR_CASSETTA_REAR_MOV", "ERROR_PUNCH", "ERROR_EMBOSS", "ERROR_INFILL_REAR", _
		"ERROR_INFILL_FRONT", "ERROR_EMBOSS_OPEN", "WARN_EMBOSS_OPEN", "ERROR_EMBOSS_XAXIS", "ERROR_EMBOSS_YAXIS", _
		"ERROR_EMBOSS_DRUM", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "ERROR_TIPP_LOW_TEMP", "ERROR_TIPP_NO_NASTRO", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "ERROR_FEEDER2_EMPTY", "ERROR_FEEDER2_JAM", _
		"ERROR_PHOTO_PATH_IN", "ERROR_PHOTO_BINFULL", "ERROR_PHOTO_NEAR_END", "ERROR_FEEDER3_JAM", "ERROR_FEEDER4_JAM", _
		"ERROR_FEEDER5_JAM", "ERROR_FEEDER6_JAM", "ERROR_FEEDER7_JAM", "ERROR_FEEDER3_EMPTY", "ERROR_FEEDER4_EMPTY", _
		"ERROR_FEEDER5_EMPTY", "ERROR_FEEDER6_EMPTY", "ERROR_FEEDER7_EMPTY", "ERROR_PHOTO_COVER_OPEN", "ERROR_FEED2_COVER_OPEN", _
		"WARN_FEED2_COVER_OPEN", "ERROR_FEED3_COVER_OPEN", "WARN_FEED3_COVER_OPEN", "ERROR_FEED4_COVER_OPEN", "WARN_FEED4_COVER_OPEN", _
		"ERROR_FEED5_COVER_OPEN", "WARN_FEED5_COVER_OPEN", "ERROR_FEED6_COVER_OPEN", "WARN_FEED6_COVER_OPEN", "ERROR_FEED7_COVER_OPEN", _
	"WARN_FEED7_COVER_OPEN", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", _
		"Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error", "Unknown Error"}

	''' <summary>
	''' Mutable result record that the outer class reuses across calls rather than creating a new
	''' one per call.
	''' </summary>
	Public Class ErrorInfo
		'----------------------------------------------------------------
		Private _Code As Integer
		Public ReadOnly Property Code() As Integer
			Get
				Return Me._Code
			End Get
		End Property
		'----------------------------------------------------------------
		Private _Msg As String
		Public ReadOnly Property Msg() As String
			Get
				Return _Msg
			End Get
		End Property
		'----------------------------------------------------------------
		Public ReadOnly Property Succeeded() As Boolean
			Get
				' Any nonzero code counts as failure, including the positive buffer sizes and the
				' -999 set elsewhere in this class.
				Return _Code = 0
			End Get
		End Property
		'----------------------------------------------------------------
		Public Sub Clear()
			Me._Code = 0
			Me._Msg = ""
		End Sub
		'----------------------------------------------------------------
		Public Sub New()
			Me._Code = 0
			Me._Msg = ""
		End Sub
		'----------------------------------------------------------------
		Public Sub SetError(ByVal Code As Integer, ByVal Msg As String)
			Me._Code = Code
			Me._Msg = Msg
		End Sub
		'----------------------------------------------------------------
	End Class

#End Region

#Region "Serial Number"
#End Region

#Region "Constants and Structures"
	''' <summary>
	''' StringBuilder capacities passed to the DLL together with the same number as the buffer
	''' length, so the two must stay equal; MaxBufferSize works out to 1024.
	''' </summary>
	Private Const DefaultBufferSize As Integer = 512
	Private Const MaxBufferSize As Integer = DefaultBufferSize * 2
	''' <summary>
	''' Single instance overwritten by every call, so its contents describe only the most recent
	''' operation.
	''' </summary>
	Private _LastError As New ErrorInfo

	''' <summary>
	''' Text command mnemonics grouped by prefix; letter case is significant, since "DCl" and "DCL",
	''' and "DCX" and "DCx", are distinct commands.
	''' </summary>
	Friend Structure DCMD

		' Constants for DCMD_**: S3500 command
		Public Const InfillFrontOut As String = "DEI3"
		Public Const InfillFrontIn As String = "DEI2"
		Public Const InfillRearOut As String = "DEI1"
		Public Const InfillRearIn As String = "DEI0"
		Public Const ResetDrum As String = "DED"
		Public Const PunchOneShot As String = "DEP"
		Public Const ReadInfillerStep As String = "DEN"
		Public Const TestMotorDrumStop As String = "DEM0"
		Public Const TestMotorDrumFW As String = "DEMF"
		Public Const TestMotorDrumRW As String = "DEMR"
		Public Const TipperResistanceOff As String = "DTR0"
		Public Const TipperResistanceOn As String = "DTR1"
		Public Const TipperPadUp As String = "DTP0"
		Public Const TipperPadDown As String = "DTP1"
		Public Const TipperReadTemp As String = "DTT"
		Public Const FeederPhotoCalib As String = "DFC"
		Public Const FeederReadPhoto As String = "DFR"
		Public Const FeederEjectCard As String = "DFE"
		Public Const FeederNumber As String = "DFN"
		Public Const FeederFwVer As String = "DFV"
		Public Const CarroAutoCalibXYaxis As String = "DCA"
		Public Const CarroLineUp As String = "DCL"
		Public Const CarroLoadCard As String = "DCML"
		Public Const CarroUnloadCard As String = "DCMU"
		Public Const CarroStoptMotor As String = "DCMS"
		Public Const CarroAlignedToX As String = "DCMX"
		Public Const CarroAlignedToY As String = "DCMY"
		Public Const CarroMoveLiftDown As String = "DCMD"
		Public Const CarroMoveLiftUp As String = "DCMP"
		Public Const CarroCycleInX As String = "DCMO"
		Public Const CarroCycleInY As String = "DCMV"
		Public Const CarroStopCycle As String = "DCMB"
		Public Const CarroPrinterPreload As String = "DCl"

		Public Const EvalXhomeXendDistance As String = "DCX"
		Public Const GetXhomeXendDistance As String = "DCx"

		Public Const ReadSerialNumber As String = "DSR"
		Public Const WriteSerialNumber As String = "DSW"


	End Structure


	''' <summary>
	''' Byte-sized identifiers for the machine's covers, numbered from 1.
	''' </summary>
	Friend Enum Cover As Byte
		'Defines cover id
		MultiFeeder = 1
		S3000TopCover = 2
		RejectNegative = 3
		Display = 4
	End Enum

	''' <summary>
	''' One-byte command codes; Broadcast is zero, so it sets no bits.
	''' </summary>
	Friend Enum CMD As Byte
		'Set all bit in the id field
		Broadcast = &H0

		'M->S Commands
		HwReset = &H7E
		'Reset Hardware procedure
		Polling = &H70
		'Handshaking with the machine
		GetVers = &H56
		'get firmware and hardware version
		Restore = &H21
		'Restore the machine

		'X-Y & Reegy
		CardSearch = &H63
		'Search for card in feeder
		PreLoad = &H6C
		'PreLoading: feed MLT card till sensor IN (0.5s)
		LoadCard = &H4C
		'Insert card
		EjectCard = &H45
		'Eject card
		Rotate = &H52
		'Trigger a rotation
		StationPos = &H72
		'Get all station pos
		Personalize = &H50

		'DRUM
		'Punch a hole
		SetParam = &H53
		'Scrive un parametro
		GetParam = &H73
		'Legge un parametro
		SetJobParam = &H4A
		'Scrive parametro di lavorazione
		GetJobParam = &H6A
		'Legge parametro di lavorazione

		GetWarning = &H77
		'ID di tutti le zone allarmate(warning)
		getSensors = &H78

		TestMotors = &H54
		'Test all motor

		CleanCycle = &H43
		CoverOpen = &H28
		CoverClose = &H29


		FwDownload = &H58
		'Send SW to the Embos

		PreEjectCard = &H65
	End Enum
#End Region

#Region "DLL (wrapper) function definition"
	' Open or close communication
	'
	'Set
	'Imposta pathLogFile come file di log (to be executed as first method)
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="SetLogFileName", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLSetLogFileName(ByVal path As String, ByVal enable As Boolean) As Integer
	End Function

	'Read All parameter from XML file. validate XML file and set all parameter in single struct
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="SetConfiguration", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)>
	Private Shared Function DLLSetConfiguration(ByVal Configuration As String) As Integer
	End Function


	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="Comm_Open", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLComm_Open() As Integer
		' Method has no arguments
	End Function

	'Close communication
	'End of execution
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="Comm_Close", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLComm_Close() As Integer
		' Method has no arguments
	End Function

	' Get error message in list
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="Mch_GetErrorMessage", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLGetErrorMessage(ByRef errorGroup As Integer, _
		ByVal ErrorCodeText As System.Text.StringBuilder, _
		ByVal MsgText As System.Text.StringBuilder, _
		ByVal BufLength As Integer) As Integer
	End Function
	'	DEVICE_EMBOS=1
	'	DEVICE_TIPPER=2
	'	Byte1	ID: Destination (usually Embos: &H0) (1 Byte)
	'	Byte2	ADDRESS: cmd to be executed
	'	Byte3	and following data
	' Get DLL version
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="GetDllVersion", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLGetDLLVersion(ByVal MsgText As System.Text.StringBuilder, ByVal BufLength As Integer) As Integer
	End Function

	''' <summary>
	''' The HEX variant takes the command and returns the answer as hexadecimal text, while
	''' PassThrough exchanges plain text; the class uses the HEX variant for device 1 and the plain
	''' one for device 2.
	''' </summary>
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="PassThrough", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLPassThrough(ByVal device As Integer, ByVal command As String, ByVal answer As System.Text.StringBuilder, ByVal answerLength As Integer) As Integer
	End Function
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="PassThroughHEX", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)> _
	Private Shared Function DLLPassThroughHEX(ByVal device As Integer, ByVal command As String, ByVal answer As System.Text.StringBuilder, ByVal answerLength As Integer) As Integer
	End Function
#End Region

#Region "Methods"
	'----------------------------------------------------------------
	Public ReadOnly Property LastError() As ErrorInfo
		Get
			' Returns the shared instance itself, so a reference kept by a caller changes when the
			' next method runs.
			Return _LastError
		End Get
	End Property

	Public Function SetLogFileName(ByVal fileName As String) As Boolean

		_LastError.Clear()
		' Logging is always enabled here; the DLL flag is never passed as False.
		Dim res As Integer = DLLSetLogFileName(fileName, True)
		Select Case res
			Case 0
			Case -1
				_LastError.SetError(res, "Invalid path")
			Case Else
				Me.GetDLLError(res)
		End Select

		If res = 0 Then
			Return True
		Else
			Return False
		End If

	End Function
	'----------------------------------------------------------------
	Public Function ConnOpen() As Boolean
		_LastError.Clear()
		' A result of 1 is passed to GetDLLError so that the DLL's own message text replaces the
		' generic code.
		Dim res As Integer = DLLComm_Open()

		Select Case res
			Case 0
				'OK
			Case 1
				' Generic error. Use MCH_GetErrorMessage to know more about error
				Me.GetDLLError(res)
			Case -3
				' communication Error
				_LastError.SetError(res, "Error sending initial parameter")
			Case -5
				'Error opening connection(EMBOS)
				_LastError.SetError(res, "Error opening connection(EMBOS)")
			Case -6
				'Error setting port parameter(EMBOS)
				_LastError.SetError(res, "Error setting port parameter(EMBOS)")
			Case -7
				'Error communication parameters(maybe SetConfiguration not called)
				_LastError.SetError(res, "Error communication parameters(maybe SetConfiguration not called)")
			Case -8
				'Error opening connection(THERMO)
				_LastError.SetError(res, "Error opening connection(THERMO)")
			Case Else
				Me.GetDLLError(res)
		End Select

		If res = 0 Then Return True Else Return False
	End Function
	'----------------------------------------------------------------
	Public Function SetConfiguration(ByVal Configuration As String) As Boolean
		_LastError.Clear()
		' The configuration string is handed to the DLL unchanged, and failures -1 to -3
		' distinguish loading, parsing and value errors.
		Dim res As Integer = DLLSetConfiguration(Configuration)

		Select Case res
			Case 0
				'OK
			Case -1
				'Load file(XML) error
				_LastError.SetError(res, "File error")
			Case -2
				'Parse file(XML) error
				_LastError.SetError(res, "Parse error")
			Case -3
				_LastError.SetError(res, "Values error")
			Case Else
				Me.GetDLLError(res)
		End Select

		If res = 0 Then Return True Else Return False
	End Function

	'----------------------------------------------------------------
	Public Function ConnClose() As Boolean

		_LastError.Clear()
		' Any nonzero result is resolved through the DLL's error message.
		Dim res As Integer = DLLComm_Close()
		Select Case res
			Case 0
			Case Else
				GetDLLError(res)
		End Select

		If res = 0 Then Return True Else Return False

	End Function

	'----------------------------------------------------------------
	Public Function GetDLLVersion(ByRef Version As String) As Boolean

		Dim Msg As New System.Text.StringBuilder(DefaultBufferSize)
		' Version is only assigned when the call returns 0; on any error the caller's ByRef value
		' is left as it was.
		Dim res As Integer = DLLGetDLLVersion(Msg, DefaultBufferSize)

		_LastError.Clear()
		Select Case res
			Case 0
				Version = Msg.ToString
			Case -1
				_LastError.SetError(res, "Null buffer")
			Case -2
				_LastError.SetError(res, "Buffer too short")
			Case Else
				GetDLLError(res)
		End Select

		If res = 0 Then Return True Else Return False
	End Function

	'----------------------------------------------------------------
	Private Sub GetDLLError(ByVal code As Integer)
		Dim errorGroup As Integer
		Dim errorCodeBuffer As New System.Text.StringBuilder(DefaultBufferSize)
		Dim Msg As New System.Text.StringBuilder(DefaultBufferSize)
		' Asks the DLL to describe its most recent error, and the return value of that query
		' decides what ends up in LastError.
		Dim retCode As Integer = DLLGetErrorMessage(errorGroup, errorCodeBuffer, Msg, DefaultBufferSize)

		Select Case retCode
			Case 0
				_LastError.SetError(code, Msg.ToString)
			Case 1
				' For cases 1 and 3 and for negative results, the stored code is the query's own
				' return value, not the code that was passed in.
				_LastError.SetError(retCode, "Undefined error")
			Case 3
				_LastError.SetError(retCode, "No error condition")
			Case Is < 0
				' A negative result is the required buffer size with its sign flipped; for
				' example, -600 produces a message asking for 600 bytes.
				_LastError.SetError(retCode, "The buffer is null or too short. Al least " & (retCode * -1).ToString & "bytes are needed")
			Case Else
				' For any other result the query is repeated once and whatever text is then in Msg
				' is stored, replacing what the first query wrote.
				DLLGetErrorMessage(errorGroup, errorCodeBuffer, Msg, DefaultBufferSize)
				_LastError.SetError(retCode, Msg.ToString)
		End Select
	End Sub

#Region "Command"


	Public Function ExecuteCommand(ByVal command As String, ByRef answer As String) As Boolean
		' Sends to device 1, hex-encoded, and fails when the answer carries a nonzero status
		' character.
		Return InternalExecuteCommand(command, answer)
	End Function
	Public Function ExecuteThermoCommand(ByVal command As String, ByRef answer As String) As Boolean
		' Sends to device 2 as plain text; see InternalExecuteThermoCommand for how failures are
		' reported.
		Return InternalExecuteThermoCommand(command, answer)
	End Function

	Public Function GetSensors(ByRef answer As String)
		' No As clause, so the result is returned as Object holding the DLL's integer code, where
		' 0 means success, rather than a Boolean.
		Return GetDLLSensors(answer)
	End Function

#End Region
#End Region

	Public Function SampleTestFunction1() As Boolean
		Dim strAns As String = ""
		' Sends "V" to device 1 and discards the answer, so the result reflects only the transport
		' outcome and the status character.
		Return InternalExecuteCommand("V", strAns)
	End Function

	'Comments: Execute command S and check the expected number of 1 in the answer
	'Input: expectedNumberOfOne
	Public Function SampleTestFunction2(ByVal expectedNumberOfOne As Integer) As Boolean
		Dim strAns As String
		Dim i As Integer
		Dim bSuccess As Boolean = False
		strAns = ""
		i = 0
		' Sends lowercase "s"; if the command fails, LastError keeps the failure details and the
		' method returns False.
		If InternalExecuteCommand("s", strAns) Then
			Dim index As Integer
			' Every character of the answer is counted, including the leading and status
			' characters, so "A0110" holds two '1's.
			For index = 0 To strAns.Length - 1 Step 1
				If strAns.Chars(index).ToString = "1" Then
					i = i + 1
				End If
			Next
			If (i >= expectedNumberOfOne) Then
				bSuccess = True
			Else
				' With the answer "A0110", an expectedNumberOfOne of 2 succeeds and 3 ends up
				' here; a value of 0 or less always passes once the command succeeds.
				_LastError.SetError(-999, "Minimum number of 1 not reached!")
			End If
		End If

		Return bSuccess
	End Function

#Region "Private Methods"
	Private Function StringToHex(ByVal value As String) As String
		Dim chars() As Char
		Dim sRes As String = String.Empty
		Dim c As Integer
		chars = value.ToCharArray

		For c = 0 To chars.Length - 1
			' Each character becomes its Asc value as uppercase hex padded to two digits, so "V"
			' becomes "56" and "AB" becomes "4142"; the two-digits-per-character pairing holds
			' only while Asc is at most 255.
			sRes += Asc(chars(c)).ToString("X").PadLeft(2, "0"c)
		Next

		Return sRes
	End Function

	Private Function HexToString(ByVal value As String) As String
		Dim sRes As String = String.Empty

		For c As Integer = 0 To value.Length - 1 Step 2
			' Reads two hex digits per character, so "4130" becomes "A0"; an odd-length input
			' makes Substring throw on the final single digit.
			sRes += Chr(Integer.Parse(value.Substring(c, 2), Globalization.NumberStyles.HexNumber))
		Next

		Return sRes
	End Function

	Private Function InternalExecuteCommand(ByVal command As String, ByRef answer As String) As Boolean
		_LastError.Clear()
		Dim AnswerBuffer As New System.Text.StringBuilder(MaxBufferSize)
		' Device 1 is the only device whose commands and answers go through the hex conversion.
		Dim res As Integer = DLLPassThroughHEX(1, StringToHex(command), AnswerBuffer, MaxBufferSize)

		Select Case res
			Case 0
				'OK
				answer = HexToString(AnswerBuffer.ToString)
				' The second character of the decoded answer is its status; an answer of one
				' character or less skips this check and falls through to the final return as
				' success.
				If answer <> "" And (answer.Length > 1) Then
					If answer.Substring(1, 1) = "0" Then
						Return (_LastError.Succeeded)
					Else
						' The status character's Asc value becomes the error code and selects the
						' table entry; for example, status '2' stores code 50 with
						' "ERROR_COMMAND".
						_LastError.SetError(Asc(answer.Substring(1, 1)), ErrorCode(Asc(answer.Substring(1, 1))))
						Return (False)
					End If
				End If
			Case Is > 0
				' Generic error. Use MCH_GetErrorMessage to know more about error
				answer = AnswerBuffer.ToString
				_LastError.SetError(1, answer)
				Return (False)
			Case Is < 0
				' Buffer too short - Return value indicates minimum size for buffer
				_LastError.SetError(res * -1, "Too short buffer. At least " & (res * -1).ToString & " bytes are needed")
				Return (False)
		End Select
		' Reached only from the short-answer path in case 0, where LastError is still clear, so
		' the result is True.
		Return (_LastError.Succeeded)
	End Function
	Private Function InternalExecuteThermoCommand(ByVal command As String, ByRef answer As String) As Boolean
		_LastError.Clear()
		Dim AnswerBuffer As New System.Text.StringBuilder(MaxBufferSize)
		' Device 2 takes plain text, and the raw buffer is returned whatever the result.
		Dim res As Integer = DLLPassThrough(2, command, AnswerBuffer, MaxBufferSize)
		Select Case res
			Case 0
				'OK
				answer = AnswerBuffer.ToString
				Return (_LastError.Succeeded)
			' Neither failure branch writes LastError, which stays cleared from the start of the
			' method, so only the False return signals the failure.
			Case 1
				answer = AnswerBuffer.ToString
				Return (False)
			Case Else
				answer = AnswerBuffer.ToString
				Return (False)
		End Select
	End Function

	Private Function GetDLLSensors(ByRef answer As String)
		_LastError.Clear()
		Dim AnswerBuffer As New System.Text.StringBuilder(MaxBufferSize)
		Dim res As Integer = Mch_GetSensors(AnswerBuffer, MaxBufferSize)
		' Two spaces are prepended to the buffer on every path, so any positions a caller reads
		' are shifted by two from the DLL's output.
		answer = "  " + AnswerBuffer.ToString
		Select Case res
			Case 0
				'OK
			Case Else
				' Generic error. Use MCH_GetErrorMessage to know more about error
				GetDLLError(res)
		End Select
		' The raw DLL code is returned, while LastError carries the text from GetDLLError whenever
		' that code is nonzero.
		Return (res)

	End Function

#End Region


	''' <summary>
	''' Declared with the same StdCall and buffer conventions as the other imports; the answer
	''' buffer and its length come from GetDLLSensors.
	''' </summary>
	<System.Runtime.InteropServices.DllImport("matidesk.dll", EntryPoint:="Mch_GetSensors", ExactSpelling:=True, SetLastError:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall)>
	Private Shared Function Mch_GetSensors(ByVal answer As System.Text.StringBuilder, ByVal answerLength As Integer) As Integer
	End Function
End Class
