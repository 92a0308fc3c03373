''' <summary>
''' Checks the punch rules on tpTransaction_Rec values: on-time codes, snap-to windows, rounding,
''' validity and weekday numbering. The resolvers take an employee file, read shifts from the folder
''' set as tpDataPath.Root and write their result into the punch. The rules come from the shared
''' tpOnTime, tpSnapTo and tpSys, so each test sets them first.
''' </summary>
Public Class TimeRulesTests
    ''' <summary>
    ''' Every punch falls on Wednesday 12/16/26 on shift 1. OnTime and Snap_To start as "X", which
    ''' stays for an employee missing from the file.
    ''' </summary>
    Private Function Punch(id As String, status As String, time As String) As tpTransaction_Rec
        Return New tpTransaction_Rec With {.ID = id, .Status = status, .DateStr = "12/16/26", .Time = time,
            .Type = "01", .Shift = "1", .OnTime = "X", .Snap_To = "X"}
    End Function

    ' The data folder of the on-time and snap-to rules: employees 1 (snap-to on) and 2 in the
    ' employee file, and Shift.int with shift 1 on Monday to Friday, IN 08:00, OUT 17:00, lunch
    ' OUT and IN at 12:00, and night shift 2, IN 18:00, lunch OUT 23:00, OUT 03:00, both as
    ' FilePut writes them.
    Private Function WriteEmployeeAndShiftFiles() As String
        tpDataPath.Root = NewFolder()
        Dim employees As String = tpDataPath.Root & "Employee.dat"
        FileOpen(1, employees, OpenMode.Binary)
        FilePut(1, New tpEmployee_Rec With {.ID = "1", .Name = "Smith", .Shift = "1", .Snap_To = True})
        FilePut(1, New tpEmployee_Rec With {.ID = "2", .Name = "Doe", .Shift = "1", .Snap_To = False})
        FileClose(1)
        ' Each slot is 7 × shift + weekday value, with Monday as 0. So slots 7 to 11 are shift 1,
        ' Monday to Friday, and slots 14 to 18 are shift 2.
        Dim names(100) As String, dayEnable(700) As Boolean, ins(700), outs(700), lunchIns(700), lunchOuts(700) As String
        For day As Integer = 7 To 11
            dayEnable(day) = True : ins(day) = "08:00" : outs(day) = "17:00" : lunchIns(day) = "12:00" : lunchOuts(day) = "12:00"
            dayEnable(day + 7) = True : ins(day + 7) = "18:00" : outs(day + 7) = "03:00" : lunchIns(day + 7) = "23:30" : lunchOuts(day + 7) = "23:00"
        Next
        FileOpen(1, tpDataPath.Root & "Shift.int", OpenMode.Binary)
        FilePut(1, names) : FilePut(1, dayEnable) : FilePut(1, ins) : FilePut(1, outs) : FilePut(1, lunchIns) : FilePut(1, lunchOuts)
        FileClose(1)
        ' ShiftDayEnable is shared; clearing it keeps days enabled by an earlier test out of this
        ' one.
        Array.Clear(ShiftDayEnable, 0, ShiftDayEnable.Length)
        Return employees
    End Function

    Private Function OnTime(employees As String, id As String, status As String, time As String) As String
        Dim trans As tpTransaction_Rec = Punch(id, status, time)
        tpResolveOnTime(trans, employees)
        Return trans.OnTime
    End Function

    <Fact>
    Public Sub OnTimeJudgesEachPunchAgainstTheShiftOfItsDay()
        Dim employees As String = WriteEmployeeAndShiftFiles()
        tpOnTime = New tpOnTime_Rec With {.InEarly = True, .InEarlyTime = 5, .InLate = True, .InLateTime = 5,
            .OutEarly = True, .OutEarlyTime = 5, .OutLate = True, .OutLateTime = 5}
        ' With 5-minute limits: employee 1 IN at 08:02 gives 0, IN at 07:30 gives 1, employee 2 IN
        ' at 08:30 gives 2, OUT at 16:00 gives 3 and IN at 03:00 gives 5.
        Assert.Equal({"0", "1", "2", "3", "5"}, {OnTime(employees, "1", ">", "08:02"), OnTime(employees, "1", ">", "07:30"),
            OnTime(employees, "2", ">", "08:30"), OnTime(employees, "1", "<", "16:00"), OnTime(employees, "1", ">", "03:00")})
        Assert.Equal("X", OnTime(employees, "7", ">", "08:02"))
        Dim nightOut As tpTransaction_Rec = Punch("1", "<", "02:30")
        nightOut.Shift = "2"
        tpResolveOnTime(nightOut, employees)
        ' The night shift's OUT is at 03:00, after midnight, and an OUT at 02:30 is still judged
        ' early.
        Assert.Equal("3", nightOut.OnTime)
        tpOnTime = New tpOnTime_Rec()
        Assert.Equal("0", OnTime(employees, "1", ">", "07:30"))
    End Sub

    Private Function SnapTo(employees As String, id As String, status As String, time As String) As String
        Dim trans As tpTransaction_Rec = Punch(id, status, time)
        tpResolveSnapTo(trans, employees)
        Return trans.Snap_To
    End Function

    <Fact>
    Public Sub SnapToFindsTheWindowOfEachPunch()
        Dim employees As String = WriteEmployeeAndShiftFiles()
        tpReadShifts(tpDataPath.Root & "Shift.int")
        tpSnapTo = New tpSnapTo_Rec With {.InBefore = True, .InBeforeTime = 10, .OutAfter = True, .OutAfterTime = 10}
        ' Employee 1 IN at 07:55, inside the 10 minutes before 08:00, gives 1, and exactly 08:00
        ' gives 0. Employee 2, whose Snap_To is off, gives 0. OUT at 17:05 gives 4.
        Assert.Equal({"1", "0", "0", "4", "X"}, {SnapTo(employees, "1", ">", "07:55"), SnapTo(employees, "1", ">", "08:00"),
            SnapTo(employees, "2", ">", "07:55"), SnapTo(employees, "1", "<", "17:05"), SnapTo(employees, "7", ">", "07:55")})
    End Sub

    Private Function Rounded(roundValue As Integer, roundMinutes As Integer, punch As Date, Optional inOut As String = ">") As Date
        tpSys.Round_Value = roundValue
        tpSys.Round_Minutes = roundMinutes
        Return tpRound(punch, inOut)
    End Function

    <Fact>
    Public Sub RoundingFollowsRoundValue()
        ' Round_Value 1 goes to the nearest multiple of Round_Minutes: 08:37 is 7 minutes past
        ' 08:30 and drops, 08:38 rises, and 23:56 rounds into the next day.
        Assert.Equal(#12/16/2026 08:30#, Rounded(1, 15, #12/16/2026 08:37#))
        Assert.Equal(#12/16/2026 08:45#, Rounded(1, 15, #12/16/2026 08:38#))
        Assert.Equal(#12/17/2026 00:00#, Rounded(1, 10, #12/16/2026 23:56#))
        ' Round_Value 4 rounds an IN up and an OUT down. Value 5 rounds up, even across midnight,
        ' and leaves an exact 08:30 alone. Value 6 rounds 08:44 down.
        Assert.Equal(#12/16/2026 08:45#, Rounded(4, 15, #12/16/2026 08:31#, ">"))
        Assert.Equal(#12/16/2026 08:30#, Rounded(4, 15, #12/16/2026 08:44#, "<"))
        Assert.Equal(#12/16/2026 08:45#, Rounded(5, 15, #12/16/2026 08:31#))
        Assert.Equal(#12/16/2026 08:30#, Rounded(5, 15, #12/16/2026 08:30#))
        Assert.Equal(#12/17/2026 00:00#, Rounded(5, 15, #12/16/2026 23:53#))
        Assert.Equal(#12/16/2026 08:30#, Rounded(6, 15, #12/16/2026 08:44#))
        ' Round_Value 0 leaves the minutes as they are and drops the seconds.
        Assert.Equal(#12/16/2026 08:37#, Rounded(0, 15, #12/16/2026 08:37:45#))
        Assert.Equal(#12/16/1995 08:37#, Rounded(0, 15, #12/16/2095 08:37#))
    End Sub

    <Fact>
    Public Sub CheckTransFailsAtEachBrokenRule()
        Assert.True(tpCheckTrans(Punch("12", ">", "08:00")))
        ' Status "*" is accepted with an empty time.
        Assert.True(tpCheckTrans(Punch("12", "*", "")))
        Dim badDate As tpTransaction_Rec = Punch("12", ">", "08:00")
        badDate.DateStr = "13/45/26"
        Dim badType As tpTransaction_Rec = Punch("12", ">", "08:00")
        badType.Type = "AB"
        ' Each punch breaks one field: date, time, a nonnumeric ID, status or type.
        For Each broken As tpTransaction_Rec In {badDate, Punch("12", ">", "25:99"), Punch("A1", ">", "08:00"), Punch("12", "X", "08:00"), badType}
            Assert.False(tpCheckTrans(broken))
        Next
    End Sub

    <Fact>
    Public Sub WeekDayValueStartsOnMonday()
        Assert.Equal({0, 6}, {tpGetWeekDayValue("12/14/26"), tpGetWeekDayValue("12/20/26")})
    End Sub
End Class
