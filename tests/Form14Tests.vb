' The start: the dashboard Form14, its clock and its two login buttons.
<TestFixture>
Public Class Form14Tests

    ''' <summary>
    ''' Pumps the message loop every 20 ms so the form's timers can tick on the test thread; a bare
    ''' Sleep would hold their ticks back.
    ''' </summary>
    Private Shared Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Test>
    Public Sub StartFormLoadsAndItsClockTicks()
        Dim app As New WindowsApplication10.My.MyApplication()
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Invoking the protected OnCreateMainForm through reflection builds the form the
        ' application starts with, which MainForm then returns.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim form As WindowsApplication10.Form14 = app.GetType().GetProperty("MainForm", hidden).GetValue(app)
        form.Show()
        Dim first As String = form.lblSec.Text
        Wait(2500)
        Assert.That(form.lblSec.Text, [Is].Not.EqualTo(first))
        ' The hour label is expected between 0 and 12 inclusive.
        Assert.That(CInt(form.lblHour.Text), [Is].InRange(0, 12))
        form.Close()
    End Sub

    <Test>
    Public Sub ButtonsOpenTheTwoLogins()
        Dim form As WindowsApplication10.Form14 = WindowsApplication10.My.MyProject.Forms.Form14
        form.Show()
        form.Button2.PerformClick()
        form.Button1.PerformClick()
        Assert.That(WindowsApplication10.My.MyProject.Forms.LoginForm1.Visible, [Is].True)
        Assert.That(WindowsApplication10.My.MyProject.Forms.LoginForm2.Visible, [Is].True)
        ' Cancel's handler is inherited from LoginForm1 and closes only the purchases login.
        WindowsApplication10.My.MyProject.Forms.LoginForm2.Cancel.PerformClick()
        Assert.That(WindowsApplication10.My.MyProject.Forms.LoginForm2.Visible, [Is].False)
        form.Close()
    End Sub

End Class
