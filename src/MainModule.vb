''' <summary>
''' Works out where a given moment falls in a fixed school-day timetable and reports it as a segment
''' code, the time in that segment and a progress ratio, and Class2Period turns the code into a
''' Japanese label. makedata builds a dictionary of the same day's boundary times. getnowclass scans
''' that dictionary to find the two boundaries around a moment and the percentage elapsed between
''' them. SIMEIconf holds four colors, and returning carries getnowclass results. Code1 stands apart
''' from the timetable: it writes text as bit-inverted binary and reads it back.
''' </summary>
Module MainModule
    Class SIMEIconf
        Public before As Color
        Public nowsimei As Color
        Public after As Color
        Public back As Color
    End Class
    Class MainClass
        ''' <summary>
        ''' Segment codes go up in steps of 5. Multiples of 10 are periods, from 10 for the first to
        ''' 70 for the seventh, and the values in between are the breaks after them, with 45 for
        ''' lunch. 75 is after school and 80 is after final leave. In period and break cases
        ''' RestTime holds the time elapsed since the segment began, and the return value is the
        ''' fraction of the segment that has passed.
        ''' </summary>
        Function GetNowCT(NowTime As DateTime, SummerOrWinter As Integer, ByRef NowClass As Integer, ByRef RestTime As TimeSpan) As Double
            Dim LeaveTime As DateTime
            ' SummerOrWinter picks the final leave time: 0 is 18:00, 1 is 17:30. Any other value
            ' returns 0 at once with no outputs set.
            If SummerOrWinter = 0 Or SummerOrWinter = 1 Then
                If SummerOrWinter = 0 Then
                    LeaveTime = New DateTime(NowTime.Year, NowTime.Month, NowTime.Day, 18, 0, 0)
                ElseIf SummerOrWinter = 1 Then
                    LeaveTime = New DateTime(NowTime.Year, NowTime.Month, NowTime.Day, 17, 30, 0)
                End If
            Else
                Return 0
            End If
            ' Lesson(n) is the start of period n in minutes after midnight, so 530 is 8:50 and 835
            ' is 13:55. Periods last 45 minutes and breaks 10, and the gap from 695 to 780 leaves
            ' 40 minutes for lunch. Index 0 is never read.
            Dim Lesson() As Integer = {0, 530, 585, 640, 695, 780, 835}
            ' Seconds are dropped here, so period cases measure whole minutes while break cases
            ' add NowTime.Second back in.
            Dim Nowmin As Integer = 60 * NowTime.Hour + NowTime.Minute
            ' Adjacent ranges share their end minutes, and Select Case takes the first match. A
            ' boundary minute such as 575 therefore counts as the end of period 1 with ratio 1,
            ' not as the start of the break.
            Select Case Nowmin
                Case < Lesson(1)
                    NowClass = 0
                    RestTime = New TimeSpan(0, Nowmin, 0)
                    ' Before the first period the ratio is the share of the span from midnight to
                    ' 8:50 already passed; at 6:37, 397/530 is about 0.75.
                    Return Nowmin / Lesson(1)
                Case Lesson(1) To Lesson(1) + 45
                    NowClass = 10
                    RestTime = New TimeSpan(0, Nowmin - Lesson(1), 0)
                    Return (Nowmin - Lesson(1)) / 45
                Case Lesson(1) + 45 To Lesson(2)
                    NowClass = 15
                    ' Break progress is counted in seconds: at 9:40:30, 60*580+30-60*575 gives 330
                    ' seconds, so RestTime is 5:30 and the ratio 330/600 is 0.55.
                    RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(1) + 45))
                    Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(1) + 45)) / (60 * 10)
                Case Lesson(2) To Lesson(2) + 45
                    NowClass = 20
                    RestTime = New TimeSpan(0, Nowmin - Lesson(2), 0)
                    Return (Nowmin - Lesson(2)) / 45
                Case Lesson(2) + 45 To Lesson(3)
                    NowClass = 25
                    RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(2) + 45))
                    Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(2) + 45)) / (60 * 10)
                Case Lesson(3) To Lesson(3) + 45
                    NowClass = 30
                    RestTime = New TimeSpan(0, Nowmin - Lesson(3), 0)
                    Return (Nowmin - Lesson(3)) / 45
                Case Lesson(3) + 45 To Lesson(4)
                    NowClass = 35
                    RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(3) + 45))
                    Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(3) + 45)) / (60 * 10)
                Case Lesson(4) To Lesson(4) + 45
                    NowClass = 40
                    RestTime = New TimeSpan(0, Nowmin - Lesson(4), 0)
                    Return (Nowmin - Lesson(4)) / 45
                Case Lesson(4) + 45 To Lesson(5)
                    NowClass = 45
                    RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(4) + 45))
                    ' The lunch break divides by 40 minutes instead of 10.
                    Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(4) + 45)) / (60 * 40)
                Case Lesson(5) To Lesson(5) + 45
                    NowClass = 50
                    RestTime = New TimeSpan(0, Nowmin - Lesson(5), 0)
                    Return (Nowmin - Lesson(5)) / 45
                Case Lesson(5) + 45 To Lesson(6)
                    NowClass = 55
                    RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(5) + 45))
                    Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(5) + 45)) / (60 * 10)
                ' Reached only after 13:55, because the cases above cover every minute up to
                ' Lesson(6).
                Case Else
                    ' Tuesday and Wednesday have a seventh period: period 6 runs from 13:55 to
                    ' 14:40, a break lasts until 14:50, and period 7 ends at 15:35, matching the
                    ' times in makedata.
                    If NowTime.DayOfWeek = DayOfWeek.Tuesday Or NowTime.DayOfWeek = DayOfWeek.Wednesday Then
                        Select Case Nowmin
                            Case Lesson(6) To Lesson(6) + 45
                                NowClass = 60
                                RestTime = New TimeSpan(0, Nowmin - Lesson(6), 0)
                                Return (Nowmin - Lesson(6)) / 45
                            Case Lesson(6) + 45 To Lesson(6) + 55
                                NowClass = 65
                                RestTime = New TimeSpan(0, 0, 60 * Nowmin + NowTime.Second - 60 * (Lesson(6) + 45))
                                Return (60 * Nowmin + NowTime.Second - 60 * (Lesson(6) + 45)) / (60 * 10)
                            Case Lesson(6) + 55 To Lesson(6) + 100
                                NowClass = 70
                                RestTime = New TimeSpan(0, Nowmin - (Lesson(6) + 55), 0)
                                Return (Nowmin - (Lesson(6) + 55)) / 45
                            Case <= Lesson(6) + 100
                            Case Else
                                ' After 15:35 the rest of the day is split at 16:05 and at
                                ' LeaveTime. Until 16:05, RestTime is the time left and the ratio
                                ' is that time over itself plus 30 minutes; at 15:50 that is
                                ' 15/(15+30), about 0.33.
                                If NowTime.Ticks <= (New DateTime(NowTime.Year, NowTime.Month, NowTime.Day, 16, 5, 0)).Ticks Then
                                    NowClass = 75
                                    RestTime = New TimeSpan((New DateTime(NowTime.Year, NowTime.Month, NowTime.Day, 16, 5, 0)).Ticks - NowTime.Ticks)
                                    Return RestTime.Ticks / RestTime.Add(New TimeSpan(0, 30, 0)).Ticks
                                ElseIf NowTime.Ticks <= LeaveTime.Ticks Then
                                    ' Between 16:05 and LeaveTime the code stays at 75, RestTime
                                    ' counts down to LeaveTime and the ratio is 0.
                                    NowClass = 75
                                    RestTime = New TimeSpan(LeaveTime.Ticks - NowTime.Ticks)
                                    Return 0
                                Else
                                    ' Past LeaveTime the code becomes 80 and RestTime is left as
                                    ' the caller passed it.
                                    NowClass = 80
                                    Return 0
                                End If
                        End Select
                    ElseIf NowTime.DayOfWeek <> DayOfWeek.Saturday And NowTime.DayOfWeek <> DayOfWeek.Sunday Then
                        ' On Monday, Thursday and Friday, period 6 lasts 60 minutes and there is
                        ' no seventh period. The lower bound is strict because minute 835 was
                        ' already claimed as the end of the previous break.
                        If Lesson(6) < Nowmin And Nowmin < Lesson(6) + 60 Then
                            NowClass = 60
                            RestTime = New TimeSpan(0, Nowmin - Lesson(6), 0)
                            Return (Nowmin - Lesson(6)) / 60
                        Else
                            If Nowmin > Lesson(6) + 60 Then
                                NowClass = 80
                                Return 0
                            End If
                        End If
                    End If
                    ' Weekend times after 13:55, and any minute the weekday branch does not claim,
                    ' return -1 without setting NowClass or RestTime.
                    Return -1
            End Select
        End Function
        ''' <summary>
        ''' Maps the codes from GetNowCT to labels, and any unlisted code gives an empty string.
        ''' </summary>
        Function Class2Period(NowClass As Integer) As String
            Select Case NowClass
                Case 0
                    Class2Period = "授業開始前"
                Case 10
                    Class2Period = "一時間目"
                Case 15
                    Class2Period = "一時間目と二時間目の間"
                Case 20
                    Class2Period = "二時間目"
                Case 25
                    Class2Period = "二時間目と三時間目の間"
                Case 30
                    Class2Period = "三時間目"
                Case 35
                    Class2Period = "三時間目と四時間目の間"
                Case 40
                    Class2Period = "四時間目"
                Case 45
                    Class2Period = "昼食"
                Case 50
                    Class2Period = "五時間目"
                Case 55
                    Class2Period = "五時間目と六時間目の間"
                Case 60
                    Class2Period = "六時間目"
                Case 65
                    Class2Period = "六時間目と七時間目の間"
                Case 70
                    Class2Period = "七時間目"
                Case 75
                    Class2Period = "放課後"
                Case 80
                    Class2Period = "完全下校後"
                Case Else
                    Class2Period = ""
            End Select
        End Function
        ''' <summary>
        ''' When IsEncode is true, each character's Asc value is written in base 2 with every bit
        ''' inverted and followed by a space; when it is false the process is reversed. Example: "A"
        ''' is 65, which is 1000001 in binary and is stored as "0111110 ". Decoding flips that back
        ''' to 1000001, and Chr(65) gives "A".
        ''' </summary>
        Function Code1(IsEncode As Boolean, Value As String) As String
            On Error Resume Next
            Select Case IsEncode
                Case True
                    Dim C_Input() As Char = Value.ToCharArray
                    Dim C_Temp As String = ""
                    Dim M_Output As String = ""
                    For I As Integer = 0 To C_Input.Length - 1
                        C_Temp = Convert.ToString(Asc(C_Input(I)), 2) & " "
                        For II As Integer = 1 To C_Temp.Length
                            Select Case Mid(C_Temp, II, 1)
                                Case "0"
                                    Mid(C_Temp, II, 1) = "1"
                                Case "1"
                                    Mid(C_Temp, II, 1) = "0"
                            End Select
                        Next
                        M_Output &= C_Temp
                    Next
                    Return M_Output
                Case False
                    ' Empty entries are dropped, so repeated or trailing spaces are ignored and
                    ' each remaining group yields exactly one character.
                    Dim N_Input() As String = Value.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim N_Output(N_Input.Length - 1) As Char
                    For I As Integer = 0 To N_Input.Length - 1
                        For II As Integer = 1 To N_Input(I).Length
                            Select Case Mid(N_Input(I), II, 1)
                                Case "0"
                                    Mid(N_Input(I), II, 1) = "1"
                                Case "1"
                                    Mid(N_Input(I), II, 1) = "0"
                            End Select
                        Next
                        N_Output(I) = Chr(Convert.ToInt32(N_Input(I), 2))
                    Next
                    Return New String(N_Output)
            End Select
            Return ""
        End Function

        ''' <summary>
        ''' Keys mark boundaries: n.0 is the start of period n and n.5 its end, 0.1 and 0.2 mark
        ''' 7:30 and 8:30, and 8.0 is the end of the day. Values are todays plus fixed offsets, so
        ''' passing midnight gives clock times. Entries are added in ascending time order.
        ''' </summary>
        Function makedata(todays As DateTime) As Dictionary(Of Double, DateTime)
            makedata = New Dictionary(Of Double, DateTime)
            makedata.Add(0.0, todays)
            makedata.Add(0.1, todays.Add(New TimeSpan(7, 30, 0)))
            makedata.Add(0.2, todays.Add(New TimeSpan(8, 30, 0)))
            makedata.Add(1.0, todays.Add(New TimeSpan(8, 50, 0)))
            makedata.Add(1.5, todays.Add(New TimeSpan(9, 35, 0)))
            makedata.Add(2.0, todays.Add(New TimeSpan(9, 45, 0)))
            makedata.Add(2.5, todays.Add(New TimeSpan(10, 30, 0)))
            makedata.Add(3.0, todays.Add(New TimeSpan(10, 40, 0)))
            makedata.Add(3.5, todays.Add(New TimeSpan(11, 25, 0)))
            makedata.Add(4.0, todays.Add(New TimeSpan(11, 35, 0)))
            makedata.Add(4.5, todays.Add(New TimeSpan(12, 20, 0)))
            makedata.Add(5.0, todays.Add(New TimeSpan(13, 0, 0)))
            makedata.Add(5.5, todays.Add(New TimeSpan(13, 45, 0)))
            makedata.Add(6.0, todays.Add(New TimeSpan(13, 55, 0)))

            ' Tuesday and Wednesday add the end of period 6 and all of period 7, closing at 15:35.
            ' Other days close at 15:00, one hour after period 6 starts.
            If todays.DayOfWeek = DayOfWeek.Tuesday Or todays.DayOfWeek = DayOfWeek.Wednesday Then
                makedata.Add(6.5, todays.Add(New TimeSpan(14, 40, 0)))
                makedata.Add(7.0, todays.Add(New TimeSpan(14, 50, 0)))
                makedata.Add(8.0, todays.Add(New TimeSpan(15, 35, 0)))
            Else
                makedata.Add(8.0, todays.Add(New TimeSpan(15, 0, 0)))
            End If

        End Function

        ''' <summary>
        ''' Expects the chart entries in ascending time order, as makedata adds them. stime ends up
        ''' as the last entry at or before nowtime and etime as the first entry after it. Example
        ''' with makedata's chart at 9:00: stime is 1.0 (8:50) and etime is 1.5 (9:35), so Ds is 10
        ''' minutes, De is 35 minutes and percent rounds 100*10/45 to 22.
        ''' </summary>
        Public Function getnowclass(ByVal nowtime As DateTime, ByVal chart As Dictionary(Of Double, DateTime)) As returning
            getnowclass = New returning
            Dim etimeUnset As Boolean = True
            For Each c In chart
                If c.Value.Ticks <= nowtime.Ticks Then
                    '現在より前
                    getnowclass.stime = c
                ElseIf c.Value.Ticks >= nowtime.Ticks And etimeUnset Then
                    ' Entries equal to nowtime are already taken by the branch above, so etime is
                    ' strictly later than nowtime. The flag keeps later entries from replacing it.
                    getnowclass.etime = c
                    etimeUnset = False
                Else
                    '現在より後
                    Continue For
                End If
            Next
            ' If no entry lies on one side of nowtime, the matching field keeps its default pair,
            ' and the spans are measured from that default DateTime.
            getnowclass.Ds = nowtime.Subtract(getnowclass.stime.Value)
            getnowclass.De = getnowclass.etime.Value.Subtract(nowtime)
            getnowclass.percent = Math.Round(100 * getnowclass.Ds.Ticks / getnowclass.etime.Value.Subtract(getnowclass.stime.Value).Ticks)
        End Function

        ''' <summary>
        ''' Holds the result of getnowclass: the boundary entries around the moment, the rounded
        ''' percentage, the elapsed span in Ds and the remaining span in De.
        ''' </summary>
        Class returning
            Public stime As KeyValuePair(Of Double, DateTime)
            Public etime As KeyValuePair(Of Double, DateTime)
            Public percent As Integer
            Public Ds As TimeSpan
            Public De As TimeSpan
        End Class

    End Class
End Module
