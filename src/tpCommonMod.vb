' Shared state and helpers for a time-clock program. Module-level records hold the rounding,
' on-time and snap-to settings, and a shift table is loaded from a binary file. The routines here
' read both to classify punch transactions. tpCheckTrans screens a transaction's fields.
' tpResolveOnTime loads the shift file and labels the punch early, late, on time or unscheduled.
' tpResolveSnapTo marks whether the punch falls in a snap window around a scheduled time, and
' tpRound and its helpers move punch times onto minute steps. Other helpers read and store data
' paths in the registry, detect a second running instance and clean buffers returned by a native
' call.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.Win32


Module tpCommonMod

    ''' <summary>
    ''' Registry path of the Windows Run key, whose values name programs started at logon.
    ''' </summary>
    Public Const Reg_Startup_Path As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    Public tpPassFail_F As Boolean

    'timec structure keys Value
    Public Const TP_USER_KEY_TRANS As String = "01"
    ''' <summary>
    ''' The codes are two-digit strings because they are compared with the two-character Type field
    ''' of a transaction. Each code's number equals the matching TPTransTypeValue member, so "02" is
    ''' iButton and "20" is Note.
    ''' </summary>
    Public Const TP_USER_BUTTON_TRANS As String = "02"
    Public Const TP_USER_PC_TRANS As String = "03"
    Public Const TP_INSERTED_TRANS As String = "04"
    Public Const TP_MODIFIED_TRANS As String = "05"
    Public Const TP_LUNCH_AUTO_TRANS As String = "06"
    Public Const TP_LUNCH_MANUAL_TRANS As String = "07"
    Public Const TP_VAC_AUTO_TRANS As String = "08"
    Public Const TP_VAC_MAN_TRANS As String = "09"
    Public Const TP_SICK_MAN_TRANS As String = "10"
    Public Const TP_SICK_AUTO_TRANS As String = "11"
    Public Const TP_HOL_MAN_TRANS As String = "12"
    Public Const TP_HOL_AUTO_TRANS As String = "13"
    Public Const TP_COMP_MAN_TRANS As String = "14"
    Public Const TP_COMP_AUTO_TRANS As String = "15"
    Public Const TP_UNEXCUSED_TRANS As String = "16"
    Public Const TP_OTHER_TRANS As String = "17"
    Public Const TP_NOTES_TRANS As String = "20"
    Public Const TP_PAY_TRANS As String = "21"
    Public Const TP_TIME_TRANS As String = "22"
    Public Const TP_TIME_BONUS As String = "23"
    Public Const TP_PAY_BONUS As String = "24"

    'Ontime constats
    Public Const TP_ONTIME As Integer = 0
    ''' <summary>
    ''' These values are written into Trans.OnTime by tpResolveOnTime. TP_UNKNOWN (9) means no
    ''' window of the tried day matched, and it is what makes tpResolveOnTime go on to the next day
    ''' and then the previous day.
    ''' </summary>
    Public Const TP_InEARLY As Integer = 1
    Public Const TP_InLATE As Integer = 2
    Public Const TP_OutEARLY As Integer = 3
    Public Const TP_OutLATE As Integer = 4
    Public Const TP_UnSCHEDULED As Integer = 5
    Public Const TP_APPROVED As Integer = 6
    Public Const TP_UNKNOWN As Integer = 9

    ''' <summary>
    ''' These codes are written into Trans.Snap_To by tpResolveSnapTo and equal the TP_SNAPTO
    ''' members below.
    ''' </summary>
    Public Const TP_SNAP_NoSnap As Integer = 0
    Public Const TP_SNAP_InBefore As Integer = 1
    Public Const TP_SNAP_InAfter As Integer = 2
    Public Const TP_SNAP_OutBefore As Integer = 3
    Public Const TP_SNAP_OutAfter As Integer = 4
    Public Const TP_SNAP_InLunchBefore As Integer = 5
    Public Const TP_SNAP_InLunchAfter As Integer = 6
    Public Const TP_SNAP_OutLunchBefore As Integer = 7
    Public Const TP_SNAP_OutLunchAfter As Integer = 8


    ''' <summary>
    ''' Members without an explicit value count up from None = 0, so Keypad is 1, Note is 20,
    ''' BonusPenaltyPay is 24 and Bereavement is 30. Where both exist, these match the two-digit
    ''' TP_*_TRANS codes; the last two members jump to 69 and 70.
    ''' </summary>
    Public Enum TPTransTypeValue
        None
        Keypad
        iButton
        PC
        Inserted
        Modified
        AutoLunch
        ManualLunch
        Vacation
        VacationX
        Sick
        SickX
        HolidayManual
        HolidayAuto
        CompTimeManual
        CompTimeAuto
        Unexcused
        Other
        ''' <summary>
        ''' None1 and None2 take 18 and 19, which keeps Note at 20 in step with TP_NOTES_TRANS.
        ''' </summary>
        None1
        None2
        Note
        PayAddSub
        RegularTime
        BonusPenaltyTime
        BonusPenaltyPay
        Fingerprint
        CellPhone
        Extreme
        PTO
        JuryDuty
        Bereavement
		ExcessBreakTime = 69
		SalaryHours = 70
    End Enum


    Public Enum TP_SNAPTO
        NoSnap = 0
        InBefore = 1
        InAfter = 2
        OutBefore = 3
        OutAfter = 4
        InLunchBefore = 5
        InLunchAfter = 6
        OutLunchBefore = 7
        OutLunchAfter = 8
    End Enum

    Public tpComputerName As String
    ''' <summary>
    ''' Filled by TPGetDataPath. Root and Root1 through Root9 come from the registry values "0" to
    ''' "9", and Drive, UNC and Database are derived from Root.
    ''' </summary>
    Public Structure TPDataPath_Rec
        Dim Drive As String
        Dim Root As String
        Dim UNC As String
        Dim Database As String
        Dim Root1 As String
        Dim Root2 As String
        Dim Root3 As String
        Dim Root4 As String
        Dim Root5 As String
        Dim Root6 As String
        Dim Root7 As String
        Dim Root8 As String
        Dim Root9 As String
        Dim currentPayPeriod As Boolean
    End Structure

    Public tpDataPath As TPDataPath_Rec
    Public tpAppVersion As String
    Public tpCommValue As Integer
    Public tpCommStatus As String

    ''' <summary>
    ''' Holds 101 names, indexes 0 to 100, read from the shift file by tpReadShifts.
    ''' </summary>
    Public ShiftName(100) As String

    ''' <summary>
    ''' The per-day shift tables hold 701 entries each. Shift s on weekday d (0 = Monday to 6 =
    ''' Sunday, as tpGetWeekDayValue returns) sits at s * 7 + d, so shift 2 on Wednesday is entry
    ''' 16. Times are clock strings without a date, and callers prefix a date before comparing.
    ''' </summary>
    Public ShiftDayEnable(700) As Boolean
    Public ShiftIN(700) As String
    Public ShiftOUT(700) As String
    Public ShiftLunchIN(700) As String
    Public ShiftLunchOUT(700) As String
    ''' <summary>
    ''' A bound of 16 gives 17 station option records, indexes 0 to 16.
    ''' </summary>
    Public tpStnOpt(16) As tpStnOptions

    Public Structure tpStnOptions
        Dim KeyPad As Boolean
        Dim PIN As Boolean
        Dim InOut As Boolean
        Dim OnSiteOffSite As Boolean
        Dim Messaging As Boolean
        Dim Hours As Boolean
        Dim LogicalName As String
        Dim Language As String
    End Structure


    Public Structure tpSystem
        Dim AmPm As Boolean
        Dim AutoLunchHours As Double
        Dim ExcessMinutes As Integer
        Dim Forced_Before As Integer
        Dim Forced_After As Integer
        Dim Ignore_Enable As Boolean
        Dim Ignore_Time As Integer
        ''' <summary>
        ''' Round_Value picks the mode in tpRound (1, 4, 5 or 6) and Round_Minutes is the step in
        ''' minutes. Those modes divide by Round_Minutes, so it must not be zero while one of them
        ''' is selected.
        ''' </summary>
        Dim Round_Value As Integer
        Dim Round_Minutes As Integer
    End Structure

    Public tpSys As tpSystem

    ''' <summary>
    ''' Each Boolean turns on one early or late check in tpGetOnTimeINStatus or
    ''' tpGetOnTimeOUTStatus. Its Time partner is the grace in minutes around the scheduled time.
    ''' </summary>
    Public Structure tpOnTime_Rec
        Dim InEarly As Boolean
        Dim InEarlyTime As Integer
        Dim InLate As Boolean
        Dim InLateTime As Integer
        Dim OutEarly As Boolean
        Dim OutEarlyTime As Integer
        Dim OutLate As Boolean
        Dim OutLateTime As Integer
    End Structure

    Public tpOnTime As tpOnTime_Rec

    ''' <summary>
    ''' Each flag enables one snap window in tpResolveSnapTo, and its Time field is the window's
    ''' width in minutes before or after the scheduled time.
    ''' </summary>
    Public Structure tpSnapTo_Rec
        Dim InBefore As Boolean
        Dim InBeforeTime As Integer
        Dim InAfter As Boolean
        Dim InAfterTime As Integer
        Dim OutBefore As Boolean
        Dim OutBeforeTime As Integer
        Dim OutAfter As Boolean
        Dim OutAfterTime As Integer
        Dim LunchInBefore As Boolean
        Dim LunchInBeforeTime As Integer
        Dim LunchInAfter As Boolean
        Dim LunchInAfterTime As Integer
        Dim LunchOutBefore As Boolean
        Dim LunchOutBeforeTime As Integer
        Dim LunchOutAfter As Boolean
        Dim LunchOutAfterTime As Integer
    End Structure

    Public tpSnapTo As tpSnapTo_Rec

    Public tpDebug As Boolean

	''' <summary>
	''' Status decides direction: "&gt;" takes the in-punch path in tpResolveOnTime and
	''' tpResolveSnapTo, and any other status takes the out-punch path. OnTime and Snap_To are
	''' strings, so the integer codes assigned to them are stored as their digit text.
	''' </summary>
	Public Structure tpTransaction_Rec
		Dim ID As String ' @ 6, 4 characters
		Dim Status As String ' @ 10, 1 character
		Dim Name As String ' @ 11, 13 characters
		Dim DateStr As String ' @ 25, 6 characters MM/DD/YY
		Dim Time As String ' @ 31, 5 characters HH:MM
		Dim Type As String ' @ 42, 2 characters
		Dim OnTime As String ' @ 46, 1 character
		Dim Dept As String ' @ 48, 2 characters
		Dim Shift As String ' @ 50, 1 character
		Dim Company As String ' @ 52, 1 character
		Dim Snap_To As String ' @ 55, 1 character
	End Structure

	'Patch to handle fuzzing create meal structure
	Public Structure Acc_Mins_Rec
		Dim Date1 As String ' @ 63-62, 7 characters MM/DD/YY
		Dim Time As String ' @ 69-70, 5 characters HH:MM
		Dim Acc_Mins As Short ' @ 75, 2 characters
		Dim Exceptions As String ' @ 78-79, 2 characters
		Dim In_Out As String '@ 81 1 Char
	End Structure


	Public hEvent As Integer
	Public res As Long
	Public RxBytes As Integer
	Public RxBuf As String
	Public RxFail As Integer
	Public Done_F As Boolean
	Public tpCompanyIdx As Double
	Public tpPayPeriod As String

	''' <summary>
	''' Read whole from the employee file by tpGetEmpRecByID, so field order and types must match
	''' how the file was written. Of its fields, this module reads only ID (through Val) and
	''' Snap_To.
	''' </summary>
	Public Structure tpEmployee_Rec
		Dim ID As String
		Dim Status As String
		Dim Name As String
		Dim LCD2 As String
		Dim Acc_Hrs As String
		Dim Button_No As String
		Dim PIN_No As String
		Dim Active As Boolean
		Dim Shift As String
		Dim Company As String
		Dim Dept As String
		Dim PayType As String
		Dim Holiday As String
		Dim AutoLunch As Boolean
		Dim Forced As Boolean
		Dim WCC As String
		Dim Location As String
		Dim Snap_To As Boolean
		Dim Bonus1 As String
		Dim Bonus2 As String
		Dim Junk As String
		Dim CR As String
		Dim LF As String
	End Structure



	''' <summary>
	''' Gets a time stamp from the storage behind Location by creating an empty file named after
	''' ComputerName there and returning its last-write time. A missing folder or any I/O error
	''' yields 1 January 1900, converted from the string on return, so callers can treat that date
	''' as failure.
	''' </summary>
	Function GetRemoteTime(ByRef Location As String, ByRef ComputerName As String) As DateTime
		Dim FileName As String
		FileName = Path.Combine(Location, ComputerName + ".tmp")
		Try
			If Not Directory.Exists(Location) Then
				Return "Jan 1, 1900"
			End If
			If File.Exists(FileName) Then
				' Any older file of that name is removed, so the stamp read below belongs to the
				' file created now.
				File.Delete(FileName)
			End If
			Dim tempFileStream As FileStream = New FileStream(FileName, FileMode.Create)
			tempFileStream.Close()
			Dim updateFileInfo As FileInfo = New FileInfo(FileName)
			updateFileInfo.Refresh()
			' The return converts the time to text and back into a DateTime, which drops fractions
			' of a second.
			Return updateFileInfo.LastWriteTime.ToString
		Catch
			Return "Jan 1, 1900"
		End Try

	End Function

	''' <summary>
	''' Renders each character as its two-digit upper-case hex code in brackets, so "AB" becomes
	''' "[41][42]". Each pass takes the leftmost character and then cuts it off S1, so Idx only
	''' counts passes.
	''' </summary>
	Function HexString(ByVal S1 As String) As String
		Dim Idx As Object
		Dim Char_Hold As String
		HexString = ""
		For Idx = 0 To Len(S1) - 1
			HexString = HexString & "["
			Char_Hold = Hex(Asc(Left(S1, 1)))
			If Len(Char_Hold) < 2 Then Char_Hold = "0" & Char_Hold
			HexString = HexString & Char_Hold & "]"
			S1 = Mid(S1, 2)
		Next Idx
	End Function

	'Round Back to nearest period
	Function tpRoundBack(ByVal TValue As Date) As Date
		Dim Minutes As Object
		Dim Hours As Object
		Dim Hours1 As Object
		Dim DateStr As Object

		' Integer division floors the minute to a multiple of Round_Minutes. With a 15-minute
		' step, 37 \ 15 * 15 = 30, so 10:37 becomes 10:30.
		Minutes = (Val(Format(TValue, "mm")) \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)
		Hours = Format(TValue, "HH")
		Hours1 = Hours

		If Minutes >= 60 Then
			Minutes = 0
			Hours = Hours + 1
		End If

		DateStr = Format(TValue, "MM/dd/yyyy ")

		If Hours >= 24 Then
			Hours = 0
			If Hours1 = 23 Then
				DateStr = Format(DateAdd("d", 1, DateStr), "MM/dd/yyyy ")
			End If
		End If
		' Only the date, hour and minute are rebuilt, so seconds are dropped and 10:37:40 rounds
		' back to 10:30:00.
		tpRoundBack = CDate(DateStr & Hours.ToString().PadLeft(2, "0"c) & ":" & Minutes.ToString().PadLeft(2, "0"c))

	End Function
	'Round Forward to nearest period
	Function tpRoundForward(ByVal TValue As Date) As Date
		Dim Minutes1 As Object
		Dim Minutes As Object
		Dim Hours As Object
		Dim Hours1 As Object
		Dim DateStr As Object

		Minutes1 = Val(Format(TValue, "mm"))
		Minutes = (Minutes1 \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)

		' Any remainder pushes the minute up to the next step. With a 15-minute step, 10:52 gives
		' 45 + 15 = 60, which the carry below turns into 11:00, while 10:45 stays as it is.
		If Minutes1 Mod tpSys.Round_Minutes > 0 Then
			Minutes = Minutes + tpSys.Round_Minutes
		End If

		Hours = Format(TValue, "HH")
		Hours1 = Hours

		If Minutes >= 60 Then
			Minutes = 0
			Hours = Hours + 1
		End If

		DateStr = Format(TValue, "MM/dd/yyyy ")

		' Hours comes from Format as text and is added to numerically under Option Strict Off.
		' 23:50 with a 15-minute step reaches hour 24, which resets to 0 and moves DateStr to the
		' next day.
		If Hours >= 24 Then
			Hours = 0
			If Hours1 = 23 Then
				DateStr = Format(DateAdd("d", 1, DateStr), "MM/dd/yyyy ")
			End If
		End If
		tpRoundForward = CDate(DateStr & Hours.ToString().PadLeft(2, "0"c) & ":" & Minutes.ToString().PadLeft(2, "0"c))

	End Function

	Function tpRoundAfter(ByVal x As Integer) As Integer

		Return x

	End Function

	'----------------------------------------------------------------------------------------------
	Function tpRound(ByVal TValue As Date, ByVal InOut As String) As Date
		Dim TempDate As Object
		Dim Minutes As Integer
		Dim Minute As Object
		Dim Hours1 As Object
		Dim Hours As Integer
		Dim DateStr As Object

		' The two-digit year is rebuilt with a fixed century: values below 90 become 20xx and 90
		' to 99 become 19xx, so a date in 2095 is read back as 1995. This normalized time, without
		' seconds, is the result for any Round_Value other than 1, 4, 5 or 6.
		TempDate = Format(TValue, "yy")

		If TempDate < 90 Then
			TValue = CDate(Format(TValue, "MM/dd") & "/20" & TempDate & " " & Format(TValue, "HH:mm"))
		Else
			TValue = CDate(Format(TValue, "MM/dd") & "/19" & TempDate & " " & Format(TValue, "HH:mm"))
		End If

		' The default result is set before Select Case, which has no Case Else.
		tpRound = CDate(Format(TValue, "MM/dd/yyyy HH:mm"))


		Select Case tpSys.Round_Value
			Case 1
				Minute = Val(Format(TValue, "mm"))
				Minutes = (Minute \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)

				' In nearest rounding, only a remainder strictly above half a step rounds up. With
				' 15 minutes, 10:08 becomes 10:15 and 10:07 becomes 10:00; with a step of 10, a
				' remainder of exactly 5 rounds down.
				If Minute Mod Val(tpSys.Round_Minutes) > Val(tpSys.Round_Minutes) \ 2 Then
					Minutes = Minutes + Val(tpSys.Round_Minutes)
				End If

				Hours = CInt(Format(TValue, "HH"))
				Hours1 = Hours

				If Minutes >= 60 Then
					Minutes = 0
					Hours = Hours + 1
				End If

				DateStr = Format(TValue, "MM/dd/yyyy ")

				If Hours >= 24 Then
					Hours = 0
					If Hours1 = 23 Then
						DateStr = Format(DateAdd("d", 1, DateStr), "MM/dd/yyyy ")
					End If
				End If
				tpRound = CDate(DateStr & Hours.ToString().PadLeft(2, "0"c) & ":" & Minutes.ToString().PadLeft(2, "0"c))

			Case 4 '  Round In-Away, Out-Towards
				' ">" is the in-punch status, so in-punches round forward to the next step and
				' every other status rounds back.
				If InOut = ">" Then
					tpRound = tpRoundForward(TValue)
				Else
					tpRound = tpRoundBack(TValue)
				End If

			Case 5 ' Always Round Forward
				tpRound = tpRoundForward(TValue)

			Case 6 ' Always Round Back
				tpRound = tpRoundBack(TValue)

		End Select

	End Function

	''' <summary>
	''' Returns False at the first failed check. DateStr must parse as a date, and Time must parse
	''' unless Status is *, $ or ±. ID and Type must be numeric, and Status must be one of eight
	''' characters, the space included.
	''' </summary>
	Function tpCheckTrans(ByVal Trans As tpTransaction_Rec) As Boolean
		tpCheckTrans = True
		If Not IsDate(Trans.DateStr) Then
			tpCheckTrans = False
		ElseIf Trans.Status <> "*" And Trans.Status <> "$" And Trans.Status <> "±" AndAlso Not IsDate(Trans.Time) Then
			tpCheckTrans = False
		ElseIf Not IsNumeric(Trans.ID) Then
			tpCheckTrans = False
		ElseIf Trans.Status <> ">" And Trans.Status <> " " And Trans.Status <> "<" And Trans.Status <> "*" And Trans.Status <> "$" And Trans.Status <> "±" And Trans.Status <> "/" And Trans.Status <> "\" Then
			tpCheckTrans = False
		ElseIf Not IsNumeric(Trans.Type) Then
			tpCheckTrans = False
		End If
	End Function

	Sub tpResolveOnTime(ByRef Trans As tpTransaction_Rec, ByVal FileName As String)
		Dim result As Integer
		Dim DayOfWeek As Object
		Dim DateF As Object
		Dim DayOfWeekF As Object
		Dim DayOfWeekB As Object
		Dim DateB As Object
		Dim Shft As Object
		Dim TransT As Object

		' Only the found-or-not result of the lookup is used; an ID not in FileName leaves OnTime
		' unchanged. CInt raises an error on a non-numeric ID, so the ID must already be checked.
		tpGetEmpRecByID(FileName, CInt(Trans.ID), result)

		If result > 0 Then


			DayOfWeek = tpGetWeekDayValue(Trans.DateStr)

			DateF = DateAdd("d", 1, Trans.DateStr)
			DayOfWeekF = tpGetWeekDayValue(DateF)

			DateB = DateAdd("d", -1, Trans.DateStr)
			DayOfWeekB = tpGetWeekDayValue(DateB)

			' Turns the shift digit into a number by subtracting the code of "0", so shift "3"
			' gives 3. An empty Shift makes Asc raise an error.
			Shft = Asc(Trans.Shift) - 48
			TransT = Trans.DateStr & " " & Trans.Time

			' Reloads the shared shift arrays from Shift.int under tpDataPath.Root on every call,
			' so later readers of the arrays, such as tpResolveSnapTo, see this file's contents.
			tpReadShifts(tpDataPath.Root & "\Shift.int")

			' The punch is tried against the shift scheduled on its own date, then the next day,
			' then the previous day, so a punch near midnight can match a neighbouring day's
			' shift. The first answer other than TP_UNKNOWN wins; if none is found, the result is
			' TP_UnSCHEDULED.
			If Trans.Status = ">" Then
				Trans.OnTime = tpGetOnTimeINStatus(Shft, TransT, CDate(Trans.DateStr))
				If Trans.OnTime = TP_UNKNOWN Then
					Trans.OnTime = tpGetOnTimeINStatus(Shft, TransT, CDate(DateF))
					If Trans.OnTime = TP_UNKNOWN Then
						Trans.OnTime = tpGetOnTimeINStatus(Shft, TransT, CDate(DateB))
						If Trans.OnTime = TP_UNKNOWN Then
							Trans.OnTime = TP_UnSCHEDULED
						End If
					End If
				End If
			Else
				' Any status other than ">" is scored as an out-punch, tried in the same three-day
				' order.
				Trans.OnTime = tpGetOnTimeOUTStatus(Shft, TransT, CDate(Trans.DateStr))
				If Trans.OnTime = TP_UNKNOWN Then
					Trans.OnTime = tpGetOnTimeOUTStatus(Shft, TransT, CDate(DateF))
					If Trans.OnTime = TP_UNKNOWN Then
						Trans.OnTime = tpGetOnTimeOUTStatus(Shft, TransT, CDate(DateB))
						If Trans.OnTime = TP_UNKNOWN Then
							Trans.OnTime = TP_UnSCHEDULED
						End If
					End If
				End If
			End If
		End If

	End Sub

	Sub tpResolveSnapTo(ByRef Trans As tpTransaction_Rec, ByVal FileName As String)

		Dim result As Object
		Dim EmpRec As tpEmployee_Rec
		' Uses the shift arrays as they stand and does not read Shift.int, so they must already be
		' loaded, for example by tpResolveOnTime.
		EmpRec = tpGetEmpRecByID(FileName, CInt(Trans.ID), result)
		If result > 0 Then
			Dim upDateBefore As Object
			Dim upDateAfter As Object
			Dim DateTimeShift As Object
			Dim lunchDate As Object
			Dim DayOfWeekB As Object
			Dim DateB As Object
			Dim DayOfWeekF As Object
			Dim DateF As Object
			Dim DayOfWeek As Object
			Dim Shft As Object
			Dim TransT As Object
			' Reset first, so a punch with no matching window, or an employee without Snap_To,
			' ends with NoSnap. Each later match overwrites the code, so when windows overlap the
			' last one checked in this order wins.
			Trans.Snap_To = TP_SNAP_NoSnap

			If EmpRec.Snap_To Then
				DayOfWeek = tpGetWeekDayValue(Trans.DateStr)

				DateF = DateAdd("d", 1, Trans.DateStr)
				DayOfWeekF = tpGetWeekDayValue(DateF)

				DateB = DateAdd("d", -1, Trans.DateStr)
				DayOfWeekB = tpGetWeekDayValue(DateB)

				Shft = Asc(Trans.Shift) - 48
				TransT = Trans.DateStr & " " & Trans.Time

				If Trans.Status = ">" Then ' IN status
					If tpSnapTo.InBefore Then

						' A before-window match needs the punch strictly earlier than the
						' scheduled time and no more than InBeforeTime minutes earlier. With start
						' 08:00 and 10 minutes, 07:50 to 07:59 match and 08:00 does not.
						DateTimeShift = Trans.DateStr & " " & ShiftIN(Shft * 7 + DayOfWeek)

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.InBeforeTime), Trans.DateStr & " " & ShiftIN(Shft * 7 + DayOfWeek))
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_InBefore
							End If
						End If

						' The next day's start is checked too, so a punch at 23:55 can snap to a
						' shift that starts at 00:00.
						DateTimeShift = DateF & " " & ShiftIN(Shft * 7 + DayOfWeekF)

						If ShiftDayEnable(Shft * 7 + DayOfWeekF) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.InBeforeTime), DateF & " " & ShiftIN(Shft * 7 + DayOfWeekF))

							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_InBefore
							End If

						End If
					End If

					If tpSnapTo.InAfter Then

						lunchDate = DayOfWeek

						' An after-window matches from one minute past the scheduled time up to
						' and including InAfterTime minutes past it. With 08:00 and 5 minutes,
						' 08:01 to 08:05 match.
						DateTimeShift = Trans.DateStr & " " & ShiftIN(Shft * 7 + DayOfWeek)
						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.InAfterTime), Trans.DateStr & " " & ShiftIN(Shft * 7 + DayOfWeek))
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_InAfter
							End If
						End If

						lunchDate = DayOfWeekB

						' The previous day's start covers a punch just after midnight for a shift
						' that began the day before.
						DateTimeShift = DateB & " " & ShiftIN(Shft * 7 + DayOfWeekB)
						If ShiftDayEnable(Shft * 7 + DayOfWeekB) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.InAfterTime), (DateB & " " & ShiftIN(Shft * 7 + DayOfWeekB)))
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_InAfter
							End If
						End If
					End If

					' Lunch-in windows use the same before and after tests around ShiftLunchIN.
					' The before test covers the transaction's date and the next day; the after
					' test covers the transaction's date and the previous day.
					If tpSnapTo.LunchInBefore Then
						lunchDate = DayOfWeek
						DateTimeShift = Trans.DateStr & " " & ShiftLunchIN(Shft * 7 + DayOfWeek)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftLunchOUT(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.LunchInBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_InLunchBefore
							End If
						End If

						lunchDate = DayOfWeekF
						DateTimeShift = DateF & " " & ShiftLunchIN(Shft * 7 + DayOfWeekF)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekF), ShiftLunchIN(Shft * 7 + DayOfWeekF)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If


						lunchDate = DayOfWeekF
						DateTimeShift = DateF & " " & ShiftLunchIN(Shft * 7 + DayOfWeekF)
						If ShiftDayEnable(Shft * 7 + DayOfWeekF) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.LunchInBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_InLunchBefore
							End If
						End If
					End If

					If tpSnapTo.LunchInAfter Then

						lunchDate = DayOfWeek
						DateTimeShift = Trans.DateStr & " " & ShiftLunchIN(Shft * 7 + DayOfWeek)

						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftLunchIN(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If


						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.LunchInAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_InLunchAfter
							End If
						End If

						lunchDate = DayOfWeekB
						DateTimeShift = DateB & " " & ShiftLunchIN(Shft * 7 + DayOfWeekB)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekB), ShiftLunchIN(Shft * 7 + DayOfWeekB)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeekB) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.LunchInAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_InLunchAfter
							End If
						End If

					End If
				Else '  OUT Status

					' Out-punches are tested against ShiftOUT and ShiftLunchOUT with the same
					' window rules, using the OutBefore, OutAfter, LunchOutBefore and
					' LunchOutAfter widths.
					If tpSnapTo.OutBefore Then
						lunchDate = DayOfWeek
						DateTimeShift = Trans.DateStr & " " & ShiftOUT(Shft * 7 + DayOfWeek)

						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftOUT(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.OutBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutBefore
							End If
						End If

						lunchDate = DayOfWeekF
						DateTimeShift = DateF & " " & ShiftOUT(Shft * 7 + DayOfWeekF)

						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekF), ShiftOUT(Shft * 7 + DayOfWeekF)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeekF) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.OutBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutBefore
							End If
						End If

					End If

					If tpSnapTo.OutAfter Then
						lunchDate = DayOfWeek

						DateTimeShift = Trans.DateStr & " " & ShiftOUT(Shft * 7 + DayOfWeek)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftOUT(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.OutAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutAfter
							End If
						End If

						lunchDate = DayOfWeekB
						DateTimeShift = DateB & " " & ShiftOUT(Shft * 7 + DayOfWeekB)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekB), ShiftOUT(Shft * 7 + DayOfWeekB)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeekB) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.OutAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutAfter
							End If
						End If
					End If

					If tpSnapTo.LunchOutBefore Then
						lunchDate = DayOfWeek
						DateTimeShift = Trans.DateStr & " " & ShiftLunchOUT(Shft * 7 + DayOfWeek)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftLunchOUT(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.LunchOutBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutLunchBefore
							End If
						End If

						lunchDate = DayOfWeekF
						DateTimeShift = DateF & " " & ShiftLunchOUT(Shft * 7 + DayOfWeekF)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekF), ShiftLunchOUT(Shft * 7 + DayOfWeekF)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeekF) Then
							upDateBefore = DateAdd("n", -Val(tpSnapTo.LunchOutBeforeTime), DateTimeShift)
							If DateDiff("n", TransT, DateTimeShift) > 0 And DateDiff("n", upDateBefore, TransT) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutLunchBefore
							End If
						End If

					End If

					' LunchOutAfter is tested last, so it overrides any earlier match for the same
					' out-punch.
					If tpSnapTo.LunchOutAfter Then
						lunchDate = DayOfWeek
						DateTimeShift = Trans.DateStr & " " & ShiftLunchOUT(Shft * 7 + DayOfWeek)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftLunchOUT(Shft * 7 + DayOfWeek)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeek) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.LunchOutAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutLunchAfter
							End If
						End If

						lunchDate = DayOfWeekB
						DateTimeShift = DateB & " " & ShiftLunchOUT(Shft * 7 + DayOfWeekB)
						If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeekB), ShiftLunchOUT(Shft * 7 + DayOfWeekB)) < 0 Then
							lunchDate = lunchDate + 1
							If lunchDate = 7 Then lunchDate = 0
						End If

						If ShiftDayEnable(Shft * 7 + DayOfWeekB) Then
							upDateAfter = DateAdd("n", Val(tpSnapTo.LunchOutAfterTime), DateTimeShift)
							If DateDiff("n", DateTimeShift, TransT) > 0 And DateDiff("n", TransT, upDateAfter) >= 0 Then
								Trans.Snap_To = TP_SNAP_OutLunchAfter
							End If

						End If
					End If
				End If
			End If
		End If

	End Sub


	Function tpGetOnTimeINStatus(ByVal Shft As Integer, ByVal TransT As Date, ByVal DateStr As Date) As Integer
		Dim DayOfWeek As Object
		Dim tpBeforeTime As Object
		Dim tpAfterlunchTime As Object
		Dim lunchDate As Object
		Dim DateString As Object
		DayOfWeek = tpGetWeekDayValue(DateStr)
		DateString = Format(DateStr, "MM/dd/yy")
		' The result stays TP_UNKNOWN when the weekday is disabled for the shift or the punch
		' falls outside the band checked below; the caller then tries another day.
		tpGetOnTimeINStatus = TP_UNKNOWN

		If ShiftDayEnable(Shft * 7 + DayOfWeek) Then

			tpBeforeTime = DateString & " " & ShiftIN(Shft * 7 + DayOfWeek)

			lunchDate = DateString

			'if the difference from the scheduled start time an the start of lunch time is negative
			If DateDiff("n", ShiftIN(Shft * 7 + DayOfWeek), ShiftLunchIN(Shft * 7 + DayOfWeek)) < 0 Then
				lunchDate = DateAdd("d", 1, lunchDate)
			End If

			tpAfterlunchTime = lunchDate & " " & ShiftLunchIN(Shft * 7 + DayOfWeek)

			'Only process further if in-early or in-late (late binding) is checked in
			If (tpOnTime.InEarly = False And tpOnTime.InLate = False) Then Return TP_ONTIME

			'Calculate half way between scheduled start and start of lunch and use that
			'time to adjust the scheduled start time based on in-early or in-late
			Dim toff As Object = (DateDiff("n", tpBeforeTime, tpAfterlunchTime) / 2)
			' With start S, lunch L and half-gap H = (L - S) / 2: tplo is the midpoint S + H, tphi
			' is S - H and tplo1 is L + H. tpbf and tpaf are the early and late grace edges around
			' S (1) and L (2). For S 08:00 and L 12:00, H is 120 minutes and the band checked
			' below runs from 06:00 to 14:00.
			Dim tplo As Object = DateAdd("n", toff, tpBeforeTime)
			Dim tphi As Object = DateAdd("n", -toff, tpBeforeTime)
			Dim tpbf1 As Object = DateAdd("n", -Val(tpOnTime.InEarlyTime), tpBeforeTime) 'lower limit if inearly checked
			Dim tpaf1 As Object = DateAdd("n", Val(tpOnTime.InLateTime), tpBeforeTime)   'higher limit if inlate checked
			Dim tplo1 As Object = DateAdd("n", toff, tpAfterlunchTime)                   'half-way lower limit if inlate checked
			Dim tpbf2 As Object = DateAdd("n", -Val(tpOnTime.InEarlyTime), tpAfterlunchTime) 'lower limit if inearly checked
			Dim tpaf2 As Object = DateAdd("n", Val(tpOnTime.InLateTime), tpAfterlunchTime)   'higher limit if inlate checked

			'adjust the scheduled times with the in-early and in-late
			'if within this range, return ontime
			If DateDiff("n", tpbf1, TransT) >= 0 And DateDiff("n", TransT, tpaf1) > 0 Then
				Return TP_ONTIME
			ElseIf DateDiff("n", tpbf2, TransT) >= 0 And DateDiff("n", TransT, tpaf2) > 0 Then
				Return TP_ONTIME
			ElseIf DateDiff("n", tphi, TransT) >= 0 And DateDiff("n", TransT, tplo1) > 0 Then
				'not ontime; check on in-early and in-late
				If tpOnTime.InEarly Then
					' Early means from tphi to just before the early edge of the start, or from
					' the midpoint to just before the early edge of lunch. With early grace 10, a
					' punch at 07:30 falls in 06:00 to 07:49 and returns TP_InEARLY.
					If DateDiff("n", tphi, TransT) >= 0 And DateDiff("n", TransT, tpbf1) > 0 Then
						Return TP_InEARLY
					ElseIf DateDiff("n", tplo, TransT) >= 0 And DateDiff("n", TransT, tpbf2) > 0 Then
						Return TP_InEARLY
					End If
				End If
				' Late means after a late edge and before the next midpoint or tplo1. With late
				' grace 5, 08:20 lies between 08:05 and 10:00 and returns TP_InLATE. A punch
				' inside the band that fits neither test, such as an early one while InEarly is
				' off, is reported on time.
				If tpOnTime.InLate Then
					If DateDiff("n", tpaf1, TransT) > 0 And DateDiff("n", TransT, tplo) > 0 Then
						Return TP_InLATE
					ElseIf DateDiff("n", tpaf2, TransT) > 0 And DateDiff("n", TransT, tplo1) > 0 Then
						Return TP_InLATE
					End If
				End If
				Return TP_ONTIME
			End If


		End If
	End Function

	Function tpGetOnTimeOUTStatus(ByVal Shft As Integer, ByVal TransT As Date, ByVal DateStr As Date) As Integer
		Dim DayOfWeek As Object
		Dim tpBeforeTime As Object
		Dim tpAfterlunchTime As Object
		Dim lunchDate As Object
		Dim DateString As Object
		DayOfWeek = tpGetWeekDayValue(DateStr)
		DateString = Format(DateStr, "MM/dd/yy")
		' The result stays TP_UNKNOWN for a disabled weekday or a punch outside the band below,
		' which sends the caller on to another day.
		tpGetOnTimeOUTStatus = TP_UNKNOWN

		If ShiftDayEnable(Shft * 7 + DayOfWeek) Then

			tpBeforeTime = DateString & " " & ShiftOUT(Shft * 7 + DayOfWeek)
			lunchDate = DateString

			' When the shift-end clock time is earlier than lunch-out, lunch is placed on the
			' previous calendar day.
			If DateDiff("n", ShiftLunchOUT(Shft * 7 + DayOfWeek), ShiftOUT(Shft * 7 + DayOfWeek)) < 0 Then
				lunchDate = DateAdd("d", -1, lunchDate)
			End If

			tpAfterlunchTime = lunchDate & " " & ShiftLunchOUT(Shft * 7 + DayOfWeek)

			'Only process further if in-early or in-late (late binding) is checked in
			If (tpOnTime.OutEarly = False And tpOnTime.OutLate = False) Then Return TP_ONTIME

			'Calculate half way between scheduled start and start of lunch and use that
			'time to adjust the scheduled start time based on out-early or out-late
			Dim toff As Object = DateDiff("n", tpBeforeTime, tpAfterlunchTime) / 2
			' The shift end comes after lunch-out here, so the half-gap is negative. End 17:00 and
			' lunch-out 12:00 give toff -150, making tplo 14:30 (the midpoint), tphi 19:30 and
			' tplo1 09:30, so the band checked below runs from 09:30 to 19:30.
			Dim tplo As Object = DateAdd("n", toff, tpBeforeTime)
			Dim tphi As Object = DateAdd("n", -toff, tpBeforeTime)
			Dim tpbf1 As Object = DateAdd("n", -Val(tpOnTime.OutEarlyTime), tpBeforeTime) 'lower limit if out-early checked
			Dim tpaf1 As Object = DateAdd("n", Val(tpOnTime.OutLateTime), tpBeforeTime)   'higher limit if out-late checked
			Dim tplo1 As Object = DateAdd("n", toff, tpAfterlunchTime)                      'half-way lower limit if out-late checked
			Dim tpbf2 As Object = DateAdd("n", -Val(tpOnTime.OutEarlyTime), tpAfterlunchTime) 'lower limit if out-early checked
			Dim tpaf2 As Object = DateAdd("n", Val(tpOnTime.OutLateTime), tpAfterlunchTime)   'higher limit if out-late checked

			'adjust the scheduled times with the out-early and out-late
			'if within this range, return ontime
			If DateDiff("n", tpbf1, TransT) >= 0 And DateDiff("n", TransT, tpaf1) > 0 Then
				Return TP_ONTIME
			ElseIf DateDiff("n", tpbf2, TransT) >= 0 And DateDiff("n", TransT, tpaf2) >= 0 Then
				Return TP_ONTIME
			ElseIf DateDiff("n", tplo1, TransT) >= 0 And DateDiff("n", TransT, tphi) > 0 Then
				'not ontime; check on out-early and out-late
				If tpOnTime.OutEarly Then
					' With 10 minutes early grace, 16:40 lies between the midpoint 14:30 and 16:50
					' and returns TP_OutEARLY. A punch from 09:30 to just before lunch-out minus
					' the grace counts as early for lunch.
					If DateDiff("n", tplo1, TransT) >= 0 And DateDiff("n", TransT, tpbf2) > 0 Then
						Return TP_OutEARLY
					ElseIf DateDiff("n", tplo, TransT) >= 0 And DateDiff("n", TransT, tpbf1) > 0 Then
						Return TP_OutEARLY
					End If
				End If
				If tpOnTime.OutLate Then
					' With 5 minutes late grace, 17:20 lies between 17:05 and 19:30 and returns
					' TP_OutLATE. After lunch-out, lateness runs until the midpoint.
					If DateDiff("n", tpaf2, TransT) > 0 And DateDiff("n", TransT, tplo) > 0 Then
						Return TP_OutLATE
					ElseIf DateDiff("n", tpaf1, TransT) > 0 And DateDiff("n", TransT, tphi) > 0 Then
						Return TP_OutLATE
					End If
				End If
				Return TP_ONTIME
			End If

		End If
	End Function

	''' <summary>
	''' Maps Monday to 0 through Sunday to 6. Weekday with Sunday first gives Sunday 1 and Monday 2;
	''' subtracting 2 gives Sunday -1, which the wrap turns into 6. DateStr must be parseable by
	''' CDate.
	''' </summary>
	Function tpGetWeekDayValue(ByVal DateStr As String) As Integer
		tpGetWeekDayValue = Weekday(CDate(DateStr), FirstDayOfWeek.Sunday) - 2
		If tpGetWeekDayValue < 0 Then tpGetWeekDayValue = tpGetWeekDayValue + 7
	End Function

	Function TPGetDataPath() As Boolean
		Dim KeyOrig As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
		' Reads the data-path key under the current user; a missing key returns False and leaves
		' tpDataPath unchanged. Values "0" to "9" fill Root through Root9, and a missing value
		' gives an empty string.
		Dim Key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyOrig, True)

		If Key Is Nothing Then
			Return False
		Else
			tpDataPath.Root = CStr(Key.GetValue("0", ""))
			tpDataPath.Root1 = CStr(Key.GetValue("1", ""))
			tpDataPath.Root2 = CStr(Key.GetValue("2", ""))
			tpDataPath.Root3 = CStr(Key.GetValue("3", ""))
			tpDataPath.Root4 = CStr(Key.GetValue("4", ""))
			tpDataPath.Root5 = CStr(Key.GetValue("5", ""))
			tpDataPath.Root6 = CStr(Key.GetValue("6", ""))
			tpDataPath.Root7 = CStr(Key.GetValue("7", ""))
			tpDataPath.Root8 = CStr(Key.GetValue("8", ""))
			tpDataPath.Root9 = CStr(Key.GetValue("9", ""))

			' An empty Root still returns True, with the derived fields cleared.
			If tpDataPath.Root = "" Then
				Key.Close()

				tpDataPath.Database = ""
				tpDataPath.Drive = ""
				tpDataPath.Root = ""
				tpDataPath.UNC = ""
				Return True
			Else
				Key.Close()
				Dim UNCPath As String = New String(" ", 260)
				Dim UNCPathSize As Integer = 260

				' The drive is the path root without backslashes, so a Root of X:\Data\ gives X:,
				' the letter-and-colon form passed to the network call.
				tpDataPath.Drive = Path.GetPathRoot(tpDataPath.Root).Replace("\", "")

				' Asks Windows for the network path behind the drive letter and writes it into the
				' 260-character buffer. If the buffer comes back as spaces only, the trims below
				' reduce it to an empty UNC.
				Call WNetGetConnection(tpDataPath.Drive, UNCPath, UNCPathSize)

				' TrimNull cuts at the first null the native call writes, and TPTrimNull then
				' removes spaces and line breaks.
				UNCPath = TrimNull(UNCPath)
				UNCPath = TPTrimNull(UNCPath)

				tpDataPath.UNC = UNCPath
				' Root is joined by plain concatenation, so it must end in a separator: X:\Data\
				' gives X:\Data\tpData.mdb.
				tpDataPath.Database = tpDataPath.Root & "tpData.mdb"
				Return True
			End If
		End If

	End Function


	Function TPTrimNull(ByVal inStr As String) As String

        ' Trim removes surrounding spaces only; the replacements then delete every CR and LF,
        ' including ones inside the string.
        inStr = Trim(inStr)

        inStr = inStr.Replace(vbCrLf, "")
        inStr = inStr.Replace(vbCr, "")
        inStr = inStr.Replace(vbLf, "")

        Return inStr
    End Function

    Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String
        ' Builds an OLE DB connection string whose Data Source is newdatapath, with the other
        ' settings fixed.
        TPChangeDatabaseDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
    End Function


    ''' <summary>
    ''' Bound to the ANSI entry point, so the strings are marshalled as ANSI. cbRemoteName is passed
    ''' by reference so the call can report the buffer size it needs.
    ''' </summary>
    Public Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer

    Function tpSetDataPath(ByVal newDataPath As String) As Boolean
        Dim KeyOrig As String = "Software\ZalvaRex Corporation\Time and Attendance\"
		Dim Key As RegistryKey = Registry.LocalMachine.OpenSubKey(KeyOrig, True)

		' Writes "Data Path" under the local machine's key, which needs write access there. When
		' the key is missing, the message is shown and End stops the whole program, so Key.Close
		' below runs only with an open key.
		If Key Is Nothing = False Then
			'save registry
			Key.SetValue("Data Path", newDataPath)
			tpSetDataPath = True

		Else
			MessageBox.Show("Error retrieving the data path.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tpSetDataPath = False
            End
        End If

        Key.Close()

    End Function


    Function GetApplicationVersion() As String
        Dim AssemblyName As System.Reflection.AssemblyName
        AssemblyName = System.Reflection.Assembly.GetExecutingAssembly.GetName
        ' Joins the four parts of the running assembly's version with dots, in the order
        ' Major.Minor.Build.Revision.
        GetApplicationVersion = CStr(AssemblyName.Version.Major) & "." & _
            CStr(AssemblyName.Version.Minor) & "." & CStr(AssemblyName.Version.Build) & "." & CStr(AssemblyName.Version.Revision)
    End Function

    Sub CheckForExistingInstance()

        ' Counts running processes with this process's name, itself included, so a count above one
        ' means another copy is running. Application.Exit asks the message loops to close and
        ' returns, so the caller keeps running until control gets back to a loop.
        If (Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1) Then

            MessageBox.Show("This application is already running.", "Multiple Instances are not allowed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Application.Exit()

        End If

    End Sub

	Function TrimNull(ByVal StrIn As String) As String

		Dim nullpos As Long

		' Keeps what precedes the first null character: "ab", a null and "cd" give "ab", and a
		' leading null gives "". With no null, the string is only trimmed of spaces.
		nullpos = InStr(StrIn, vbNullChar)

		Select Case nullpos
			Case Is > 1
				TrimNull = Left$(StrIn, nullpos - 1)
			Case 1
				TrimNull = ""
			Case 0
				TrimNull = Trim(StrIn)
		End Select

	End Function

	''' <summary>
	''' Reads the employee file, tpEmployee_Rec records as FilePut writes them in Binary mode, and
	''' returns the first record whose ID matches. result is that record's number from 1, or 0 when
	''' no record matches.
	''' </summary>
	Function tpGetEmpRecByID(ByVal FileName As String, ByVal ID As Integer, ByRef result As Integer) As tpEmployee_Rec
		Dim EmpRec As tpEmployee_Rec = Nothing
		Dim RecNo As Integer = 0
		Dim FileNo As Integer = FreeFile()
		result = 0
		FileOpen(FileNo, FileName, OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
		Do While Not EOF(FileNo)
			FileGet(FileNo, EmpRec)
			RecNo = RecNo + 1
			' Val reads the leading number of the stored ID, so " 12" and "12x" both match 12. A
			' blank or non-numeric ID reads as 0 and matches a request for ID 0.
			If Val(EmpRec.ID) = ID Then
				result = RecNo
				Exit Do
			End If
		Loop
		FileClose(FileNo)
		' With no match, the structure's default is returned, with every string Nothing and every
		' flag False, so callers must test result rather than the fields.
		Return If(result > 0, EmpRec, Nothing)
	End Function

	''' <summary>
	''' Loads the shift tables as FilePut writes them in Binary mode: ShiftName, ShiftDayEnable,
	''' ShiftIN, ShiftOUT, ShiftLunchIN and ShiftLunchOUT, in that order.
	''' </summary>
	Sub tpReadShifts(ByVal FileName As String)
		' FreeFile picks an unused file number. The arrays are overwritten in the file's order,
		' and each FileGet fills the whole array as sized in this module, so the sizes must match
		' what was written.
		Dim FileNo As Integer = FreeFile()
		FileOpen(FileNo, FileName, OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
		FileGet(FileNo, ShiftName)
		FileGet(FileNo, ShiftDayEnable)
		FileGet(FileNo, ShiftIN)
		FileGet(FileNo, ShiftOUT)
		FileGet(FileNo, ShiftLunchIN)
		FileGet(FileNo, ShiftLunchOUT)
		FileClose(FileNo)
	End Sub

End Module
