''' <summary>
''' Drives the program's main form through its own controls and checks what it shows. Each test
''' takes the default Form1 from My.Forms, sets radio buttons, clicks BtStart with PerformClick, and
''' reads BtStart's text, Timer1's state and the Results label. Standard-timer ticks only run while
''' window messages are pumped, so WaitFor calls Application.DoEvents while polling. The Protimer
''' tick is reached by calling the form's private handler through reflection. Using disposes the
''' form after each test, and My.Forms makes a new one on the next access.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Anchored at both ends, so the whole label must be six digits, a dot and four digits, e.g.
    ''' "000123.4567".
    ''' </summary>
    Private Const Elapsed As String = "^\d{6}\.\d{4}$"  'Form1's "000000.0000"

    'The main form as the program makes it (My.Forms' Form1), shown
    Private Shared Function OpenForm() As Form1
        Dim form As Form1 = Global.Timer.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    'Pumps the form's messages until the condition holds or the time is up
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' The condition is checked before the first pump, so WaitFor returns at once if it already
        ' holds; Sleep(1) keeps the loop from spinning.
        Do Until condition() OrElse sw.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        ' Checked once more so a condition that became true at the timeout still counts; False
        ' means it timed out.
        Return condition()
    End Function

    <Fact>
    Public Sub ProgramOpensItsMainForm()
        Using form As Form1 = OpenForm()
            Assert.True(form.Visible)
            Assert.False(String.IsNullOrEmpty(form.Text))
            Assert.NotNull(form.Icon)
            Assert.True(form.RbStandard.Checked)
            Assert.True(form.RadioButton2.Checked)
            Assert.Equal("Start", form.BtStart.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StandardTimerShowsAGrowingElapsedTimeUntilStopped()
        Using form As Form1 = OpenForm()
            form.RadioButton3.Checked = True
            Dim watch As Stopwatch = Stopwatch.StartNew()
            form.BtStart.PerformClick()
            Assert.Equal("Stop", form.BtStart.Text)
            Threading.Thread.Sleep(50)   'no tick is handled while the test sleeps
            Assert.True(WaitFor(Function() form.Results.Text <> "00000.0000", 2000))
            Dim first As String = form.Results.Text
            Assert.Matches(Elapsed, first)
            ' The stopwatch starts before the click, so it bounds the shown value from above, and
            ' the 50 ms sleep bounds it from below.
            Assert.InRange(CDbl(first), 50, watch.Elapsed.TotalMilliseconds)   'milliseconds, as its label says
            Assert.True(WaitFor(Function() form.Results.Text <> first, 2000))
            Assert.True(CDbl(form.Results.Text) > CDbl(first))

            form.BtStart.PerformClick()
            Assert.Equal("Start", form.BtStart.Text)
            Dim last As String = form.Results.Text
            ' Pumps messages for 200 ms; a False result means no tick changed the label after
            ' Stop.
            Assert.False(WaitFor(Function() form.Results.Text <> last, 200))
        End Using
    End Sub

    <Fact>
    Public Sub EachIntervalChoiceGivesTheStandardTimerItsIntervalAtStart()
        Using form As Form1 = OpenForm()
            ' Each radio button is paired with its expected interval in milliseconds, and each
            ' choice is started then stopped, so the next choice begins with BtStart at "Start".
            For Each choice In {(form.RadioButton1, 1000), (form.RadioButton2, 100), (form.RadioButton3, 10)}
                choice.Item1.Checked = True
                form.BtStart.PerformClick()
                Assert.True(form.Timer1.Enabled)
                Assert.Equal(choice.Item2, form.Timer1.Interval)
                form.BtStart.PerformClick()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ProtimerRunsInsteadOfTheStandardTimerAndItsTickShowsTheElapsedTime()
        Using form As Form1 = OpenForm()
            form.RbProtimer.Checked = True
            form.BtStart.PerformClick()
            Assert.Equal("Stop", form.BtStart.Text)
            Assert.False(form.Timer1.Enabled)

            'The stand-in refuses the licence and never ticks, so the form's own handler is called
            Threading.Thread.Sleep(20)
            Dim tick As MethodInfo = GetType(Form1).GetMethod("Protimer_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The handler's only parameter is the Status enum, and CreateInstance on an enum gives
            ' its zero value, Ok; the 20 ms sleep is why the elapsed time must be at least 20.
            tick.Invoke(form, {Activator.CreateInstance(tick.GetParameters()(0).ParameterType)})
            Assert.Matches(Elapsed, form.Results.Text)
            Assert.True(CDbl(form.Results.Text) >= 20)

            form.BtStart.PerformClick()
            Assert.Equal("Start", form.BtStart.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingTheTimerTypeStopsTheRunningTimer()
        Using form As Form1 = OpenForm()
            form.BtStart.PerformClick()
            Assert.True(form.Timer1.Enabled)

            form.RbProtimer.Checked = True
            Assert.False(form.Timer1.Enabled)
            Assert.Equal("Start", form.BtStart.Text)
            form.BtStart.PerformClick()
            Assert.Equal("Stop", form.BtStart.Text)
        End Using
    End Sub

End Class
