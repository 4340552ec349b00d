' Stand-in for the outside, licensed high-precision timer component that Form1 uses; the real one
' can't be had here. It knows no valid licence key and makes none, so it refuses every licence:
' StartTimer never starts ticking and Tick is never raised.
Namespace VSProTimer

    Public Class Timer

        Public Enum Status
            Ok
        End Enum

        Public Event Tick(ByVal Result As Status)

        Public Property License As String

        'Milliseconds between ticks
        Public Property Interval As Integer

        'Refused: no licence is valid for the stand-in
        Public Sub StartTimer()
        End Sub

        Public Sub StopTimer()
        End Sub

    End Class

End Namespace
