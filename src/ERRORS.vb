' Turns runtime errors into message boxes and numeric return codes for callers. globalErrortrap
' reads the pending global Err object and Erl, then picks an icon, a button set and a resource
' message by error number. It maps the user's answer to 0, 1 or 2. fileerrors gives its own fixed
' texts for file and device error numbers and hands every other number to globalErrortrap, so 0, 1
' and 2 mean the same on both paths. DisplayError only shows a caller-supplied message. Option
' Strict Off lets If test integer results such as InStr and Erl directly.
Option Strict Off
Option Explicit On 

Module ERRORS
	Public gCurrentFiles As String

	''' <summary>
	''' Must be called while Err still holds the error, for example from an On Error handler before
	''' anything else resets Err. With Err.Number zero or negative nothing is shown, and the
	''' function returns the default 0, the same value as Retry.
	''' </summary>
	Function globalErrortrap(ByVal thisRoutine As String) As Short

		Dim MessageBoxTitle As String = ""
        Dim MsgBoxStyle As MsgBoxStyle
        Dim FlagString As String = ""
		Dim MessageText As String = ""
		Dim sRet As MsgBoxResult

		If Err.Number > 0 Then
			Beep()
			' Len gives 0 for an empty or Nothing routine name.
			If Len(thisRoutine) = 0 Then
				MessageBoxTitle = "Error in unidentified routine."
			Else
				MessageBoxTitle = "Error in " & thisRoutine
			End If
			FlagString = Err.Description
			' InStr gives the match position or 0, and Or of the two integers is nonzero when
			' either text appears. The '#####' format has no padding, so number 1004 gives the
			' prefix "[1004]  ".
			If InStr(FlagString, "User-defined") Or InStr(FlagString, "Unexpected") Then
				FlagString = "[" & Err.Number.ToString("#####") & "]  " & FlagString
			End If
			' Erl is 0 unless the failing statement carried a numeric line label, so the line
			' suffix appears only for labelled code.
			If Erl() Then
				FlagString = FlagString & " on line number " & Erl() & ". "
			End If
			' Select Case takes the first matching branch, and no number appears in two branches,
			' so branch order does not matter. The chosen style sets both the icon and the
			' buttons, and the buttons decide which answers the mapping below can receive.
			Select Case Err.Number
				Case 3, 9, 10, 13, 16, 17, 19, 20, 28, 35, 48, 51, 52, 54, 55, 59, 63, 67
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_Standard
				Case 5
					' AbortRetryIgnore (2) Or Critical (16) Or Question (32) gives 50. Because 16
					' Or 32 is 48, the same bits as Exclamation, these dialogs show that icon.
					MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_5
				Case 6
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_6
				Case 7
					MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_7
				Case 11
					' OkCancel (1) Or YesNo (4) is 5, the RetryCancel button set, so these errors
					' offer Retry and Cancel rather than OK or Yes and No.
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_11
				Case 14
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_14
				Case 53
					MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_53
				Case 57
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_57
				Case 58
					MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_58
				Case 61
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_61
				Case 62
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_62
				Case 64
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_64
				Case 68
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_68
				Case 70
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_70
				Case 71
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_71
				Case 74
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_74
				Case 75, 76
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_75
				' Range cases include both ends, so 280 and 297 both get this message.
				Case 280 To 297
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_DDL
				Case 320
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_320
				Case 321
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_321
				Case 340, 341, 343, 344
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_340
				Case 342, 345
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_342
				Case 360
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_360
				Case 361, 362
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_361
				Case 364
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_364
				Case 363
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_363
				Case 380, 381, 385
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_380
				Case 382, 383, 386, 387, 388
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_382
				Case 384
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_384
				Case 400
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_400
				Case 401, 402
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_401
				Case 420 To 425
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_420
				Case 430, 431
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_430
				Case 460, 461
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_460
				Case 480, 481
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_480
				Case 482
					MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_482
				Case 520, 521
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question
					MessageText = FlagString & My.Resources.Error_Const_Error_520
				Case 30000, 30001
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30000
				Case 30002, 30009, 30010
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30002
				Case 30003
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30003
				Case 30004, 30005
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30004
				Case 30011
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_30011
				Case 30008
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30008
				Case 30013, 30014
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30013
				Case 30015
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_30015
				Case 31645, 31647, 31648, 31656, 31657, 31658, 31660
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_31645
				Case 31646, 31649, 31650, 31651, 31652, 31653, 31654, 31655
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_31646
				Case 31659
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_31659
				Case 28665, 32765
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_28665
				' G_CANCEL_ERROR is 32755 in the enum below. No other branch lists that number.
				Case Gen_Error_Const.G_CANCEL_ERROR
					' self imposed cancel error
					MsgBoxStyle = MsgBoxStyle.Exclamation
					MessageText = FlagString & My.Resources.Error_Const_Error_32755
				Case 20478, 28661, 28662, 28666, 28667, 28668, 28670, 28671, 32751, 32752, 32757, 32758, 32759, 32760, 32761
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_20478
				Case 28669
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_28669
				Case 28664
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_28664
				Case 28663
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_28663
				Case 28660
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_28660
				Case 24574
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_24574
				Case 20477
					' Without Question this shows OK and Cancel. OK is later folded into Cancel,
					' so either button returns 2.
					MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_20477
					'***NOTE:  If you want to include other VB errors that won't cause the
					' app to halt, then just put Case statements with MsgBoxStyle.OkOnly
				Case Else
					' Critical alone shows only an OK button. Here, and in every branch whose
					' style is just Critical or Exclamation, the function therefore returns 2.
					MsgBoxStyle = MsgBoxStyle.Critical
					MessageText = FlagString & My.Resources.Error_Const_Error_Else
			End Select
			sRet = MsgBox(MessageText, MsgBoxStyle, MessageBoxTitle)
			' After this line sRet can only be Retry, Ignore or Cancel, so every path through the
			' Select below assigns a return value.
			If sRet <> MsgBoxResult.Retry And sRet <> MsgBoxResult.Ignore Then sRet = MsgBoxResult.Cancel
			' Return codes are 0 for Retry and 1 for Ignore, as in fileerrors, and 2 for Cancel,
			' Abort or any other answer, such as OK.
			Select Case sRet
				Case MsgBoxResult.Cancel, MsgBoxResult.Abort
					globalErrortrap = 2
				Case MsgBoxResult.Retry
					globalErrortrap = 0
				Case MsgBoxResult.Ignore
					globalErrortrap = 1
			End Select

		End If
	End Function

	''' <summary>
	''' G_CANCEL_ERROR has its own branch in globalErrortrap. 407 and 33000
	''' have no branch of their own and reach Case Else there. 387 shares the Case 382 message.
	''' </summary>
	Enum Gen_Error_Const
		Error_Not_Installed = 407
		No_Licence_Msg = 387
		G_SILENT_ERROR_NUMBER = 33000
        G_CANCEL_ERROR = 32755  ' this my usage for Cancel keys pressed by user.
	End Enum
	Public g_RaisingSilentError As Boolean
	Public g_internalErrorString As String
	Public g_ErrorLineNumber As Integer
	Public g_RoutineContainingError As String

	''' <summary>
	''' Shows ErrorMessage below an "Error in TargetName" line in an OK-only critical box and
	''' returns nothing, so a caller cannot offer a retry through it. For example, TargetName
	''' "Import" with DetailedName "Reader" gives the title "Error in Reader" and a prompt starting
	''' "Error in Import". An empty DetailedName leaves the title as "Error".
	''' </summary>
	Sub DisplayError(ByVal ErrorMessage As String, ByVal TargetName As String, Optional ByVal DetailedName As String = "")
		Dim MsgBoxTitle As String = ""
		Dim MsgBoxPrompt As String = ""

		MsgBoxTitle = "Error"
		MsgBoxPrompt = "Error in " & TargetName & vbCrLf
		MsgBoxPrompt = MsgBoxPrompt & ErrorMessage

		If Len(DetailedName) > 0 Then MsgBoxTitle = "Error in " & DetailedName

		MsgBox(MsgBoxPrompt, MsgBoxStyle.Critical, MsgBoxTitle)
	End Sub

	''' <summary>
	''' Numbers handled here get a fixed English text. Any other number goes to globalErrortrap,
	''' which reads the global Err rather than errval, so errval should be that same pending error.
	''' Answers map to 0 for OK or Retry, 1 for Ignore, 2 for Cancel or Abort and 3 for anything
	''' else.
	''' </summary>
	Public Function fileerrors(ByVal errval As ErrObject, ByVal FilE As String, ByVal thisRoutine As String) As Integer

		Dim MessageText As String = ""
		Dim MessageBoxTitle As String = ""
		' 33 is OkCancel (1) plus Question (32). Branches that add 4 make 37, RetryCancel (5) plus
		' Question. Unavailable device, drive not ready, device I/O, not found and access errors
		' therefore offer Retry and Cancel, while the rest offer OK and Cancel.
		Dim MsgBoxStyle As MsgBoxStyle = 33S
        Dim sRet As MsgBoxResult

		Select Case errval.Number
			Case 68		'Device Unavailable
				MessageText = "Device unavailable."
				MsgBoxStyle += 4S
			Case 71		'Drive Not Ready
				MessageText = "Drive not ready: insert disc in drive and close door."
				MsgBoxStyle += 4S
			Case 57		'Device I/O Error
				MessageText = "Internal disc error."
				MsgBoxStyle += 4S
			Case 61		'Disk Full
				MessageText = "Disc is full."
			Case 52, 64		'Bad File Name Or Number, Bad File Name
				MessageText = "Illegal filename."
			Case 76		'Path Not Found
				MessageText = "Path does not exist."
			Case 54		'Bad File Mode
				MessageText = "Cannot open file for type of access specified."
			Case 55		' File Already Open
				MessageText = "File already open."
			Case 62		' Input Past End Of File
				MessageText = "Attempt made to read past end of file."
			Case 53		 ' File not found
				MessageText = "File does not exist."
				MsgBoxStyle += 4S
			Case 75		' Path/File access error
				MessageText = "File access error (possibly a network error)."
				MsgBoxStyle += 4S
			Case Else
				' Returns globalErrortrap's code unchanged and skips the drive note and title
				' built below.
				fileerrors = globalErrortrap(thisRoutine)
				Exit Function
		End Select
		' A file name starting with "a:" gets an extra line pointing at the disc.
		If Microsoft.VisualBasic.Left$(FilE, 2) = "a:" Then
			MessageText = MessageText & vbCrLf & "There may be a problem with the disc you are using."
		End If
		' The routine prefix is added only when a name is given. For example, thisRoutine
		' "SaveData" with FilE "data.txt" gives the title "SaveData: File Error in data.txt".
		If Len(thisRoutine) > 0 Then MessageBoxTitle = thisRoutine & ": "
		' An empty or Nothing file name gives the generic title.
		If Len(FilE) = 0 Then
			MessageBoxTitle = MessageBoxTitle & "Unidentified File Error"
		Else
			MessageBoxTitle = MessageBoxTitle & "File Error in " & FilE
		End If

		sRet = MsgBox(MessageText, _
		 MsgBoxStyle, _
		 MessageBoxTitle)
		' OK and Retry both return 0, so the first button of either set means try again, and
		' Cancel returns 2.
		Select Case sRet

			Case MsgBoxResult.Ok, MsgBoxResult.Retry
				fileerrors = 0
			Case MsgBoxResult.Ignore
				fileerrors = 1
			Case MsgBoxResult.Cancel, MsgBoxResult.Abort
				fileerrors = 2
			' Neither button set used in this function offers an answer outside the cases above.
			Case Else
				fileerrors = 3
        End Select
    End Function

End Module
