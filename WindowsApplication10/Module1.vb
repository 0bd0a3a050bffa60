' The counters and hand end points that Form14's clock timers and its Paint handler share. The
' clock starts at the time of day the program starts and then counts on its own.
Module Module1
    Public mySec As Integer = Now.Second
    Public myMin As Integer = Now.Minute
    Public myHour As Integer = Now.Hour

    Public myxAngle, myyAngle, myxLength, myyLength As Double
    Public myxMinAngle, myyMinAngle, myxMinLength, myyMinLength As Double
    Public myxHourAngle, myyHourAngle, myxHourLength, myyHourLength As Double

    ' The first paint draws the hour hand; the first rollovers of seconds and minutes start
    ' tmrMin and tmrHour.
    Public FirstDamnedTick As Boolean = True
    Public FirstMin As Boolean = True
    Public FirstHour As Boolean = True
    Public MinTick As Boolean = True
    Public HourTick As Boolean = False
End Module
