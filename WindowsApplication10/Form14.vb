' Runs a clock that counts its own seconds, minutes and hours rather than reading the system time.
' Each second tmrSec advances the count, updates the digital labels and repaints plClock, whose
' Paint handler turns the shared counters into hand end points. The first rollover of seconds
' starts tmrMin, and the first rollover of minutes starts tmrHour, so each timer begins counting
' after the one below it. The MinTick and HourTick flags tell Paint when to recompute the minute
' and hour hands.
Public Class Form14
    Private Sub plClock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        Dim g As Graphics = e.Graphics

        Dim clockPen As New Pen(Brushes.Black, 2)
        Dim secPen As New Pen(Brushes.Blue, 4)

        'Paint Second Clock'Hand
        myxAngle = ((90 - (6 * mySec)) * Math.PI / 180)
        myxLength = Math.Cos(myxAngle) * 100

        myyAngle = ((90 - (6 * mySec)) * Math.PI / 180)
        myyLength = Math.Sin(myyAngle) * 100

        ' Y is subtracted because screen y grows downward; with the designer size the centre is
        ' (107, 91).
        g.DrawLine(clockPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxLength), plClock.Height \ 2 - CInt(myyLength))

        If FirstDamnedTick = True Then
            ' The minutes are cut down to a multiple of 12 and add 6/12 of a degree each, so the
            ' hour hand moves 6 degrees every 12 minutes; for 3:30 the angle is 90 - (12 + 90) =
            ' -12 degrees.
            myxHourAngle = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngle) * 70

            myyHourAngle = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngle) * 70

            g.DrawLine(clockPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))

            FirstDamnedTick = False
        End If

        ' The minute and hour end points stay in the shared fields between paints and are
        ' recomputed only when a flag is set.
        If MinTick = True Then
            myxMinAngle = ((90 - (6 * myMin)) * Math.PI / 180)
            myxMinLength = Math.Cos(myxMinAngle) * 95

            myyMinAngle = ((90 - (6 * myMin)) * Math.PI / 180)
            myyMinLength = Math.Sin(myyMinAngle) * 95

            g.DrawLine(clockPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), plClock.Height \ 2 - CInt(myyMinLength))

            MinTick = False
        End If

        If HourTick = True Then
            myxHourAngle = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngle) * 90

            myyHourAngle = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngle) * 90

            g.DrawLine(clockPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))

            HourTick = False
        End If

        ' Both the minute and hour hands are redrawn from the stored end points on every paint, so
        ' they stay visible on paints that leave the flags unset.
        g.DrawLine(secPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), plClock.Height \ 2 - CInt(myyMinLength))
        g.DrawLine(secPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))
        clockPen.Dispose()
        secPen.Dispose()
    End Sub

    Private Sub tmrMin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMin.Tick
        myMin = myMin + 1
        lblMin.Text = myMin

        ' Every twelfth minute triggers one 6-degree step of the hour hand.
        If myMin Mod 12 = 0 Then
            HourTick = True
        End If

        If myMin > 59 Then
            myMin = 0
            lblMin.Text = 0

            ' Only the first minute rollover advances the hour and starts tmrHour; after that
            ' tmrHour counts hours.
            If FirstHour = True Then
                myHour = myHour + 1
                lblHour.Text = myHour
                tmrHour.Enabled = True
                FirstHour = False
            End If
            If myHour > 12 Then
                myHour = myHour Mod 12
                lblHour.Text = myHour
            End If
        End If
    End Sub

    Private Sub tmrSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSec.Tick
        mySec = mySec + 1
        lblSec.Text = mySec
        ' Refresh paints at once, before the reset below, so 60 seconds is drawn at 360 degrees,
        ' the same spot as 0.
        plClock.Refresh()

        If mySec > 59 Then
            mySec = 0
            lblSec.Text = 0
            MinTick = True
            If FirstMin = True Then
                myMin = myMin + 1
                lblMin.Text = myMin
                tmrMin.Enabled = True
                FirstMin = False
            End If

        End If
    End Sub

    Private Sub tmrHour_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrHour.Tick
        myHour = myHour + 1
        lblHour.Text = myHour

        ' Wraps 13 back to 1, so the hour runs from 1 to 12.
        If myHour > 12 Then
            myHour = 1
            lblHour.Text = 1
        End If

    End Sub

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lblSec.Text = mySec
            lblMin.Text = myMin
            lblHour.Text = myHour


            ' Brings an hour above 12 down to the 12-hour range, for example 15 becomes 3.
            If myHour > 12 Then
                myHour = myHour Mod 12
                lblHour.Text = myHour
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Show opens the window without blocking this dashboard.
        LoginForm1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoginForm2.Show()
    End Sub
End Class
