Imports VSProTimer

Public Class Form1
    Private sw As New Stopwatch
    Private Running As Boolean
    Private mInterval As Integer = 100                          'Timer Interval
    ''' <summary>
    ''' Stopwatch ticks per millisecond, rounded to Integer; e.g. 10,000,000 Hz gives 10000.
    ''' </summary>
    Private mFrequency As Integer = Stopwatch.Frequency / 1000  'Timer Event Frequency to Give it in Milliseconds
    Private WithEvents Protimer As New VSProTimer.Timer         'Protimer timer instance

    Private Sub BtStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtStart.Click
        ' Reset zeroes and stops the stopwatch on both Start and Stop, so every run counts from
        ' zero.
        sw.Reset()
        If Running Then
            Running = False
            BtStart.Text = "Start"
            Timer1.Enabled = False
            Protimer.StopTimer()
        Else
            Running = True
            BtStart.Text = "Stop"
            If RbStandard.Checked Then
                Timer1.Interval = mInterval
                Timer1.Enabled = True
            Else
                Protimer.Interval = mInterval
                Protimer.StartTimer()
            End If
            sw.Start()
        End If
    End Sub

    'Standard timer Tick event
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Ticks divided by ticks-per-ms gives milliseconds; e.g. 25,000,000 ticks at 10000 per ms
        ' shows 002500.0000.
        Results.Text = Format(Math.Round(sw.ElapsedTicks / mFrequency, 4), "000000.0000")
    End Sub

    'Reset timer if changed
    Private Sub RbStandard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbStandard.CheckedChanged, RbProtimer.CheckedChanged
        ' Handles both radio buttons, so it runs twice per switch. The stopwatch keeps running
        ' until the next Start resets it.
        Timer1.Enabled = False
        Protimer.StopTimer()
        Running = False
        BtStart.Text = "Start"
    End Sub

    'Set Interval = 1 second
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Read only at Start, so a running timer keeps its old interval.
        mInterval = 1000
    End Sub

    'Set Interval = 100 milliseconds
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        mInterval = 100
    End Sub

    'Set Interval = 10 milliseconds
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        mInterval = 10
    End Sub

    'VSProTimer.Timer Tick Event
    Private Sub Protimer_Tick(ByVal Result As VSProTimer.Timer.Status) Handles Protimer.Tick
        Results.Text = Format(Math.Round(sw.ElapsedTicks / mFrequency, 4), "000000.0000")
    End Sub

    'Add your license here
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Protimer.License = "Enter license here"   'Your license goes in here..
    End Sub
End Class
