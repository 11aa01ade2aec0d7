' Counts down whole seconds from InitialTime. A timer fires every 1000 ms, and each tick lowers
' the remaining count and runs the interval action. When the count drops below 1, the timer stops
' and the elapse action runs. StartTimer resets the count on every call, and GetDuration reports
' what is left.
Imports System.Timers

Public Class SarawakPayTimer

    Private _Querytimer As System.Timers.Timer = New System.Timers.Timer()
    Const INTERVAL As Integer = 1000 'set interval 1000 ms (1 s)

    Private _initialTimeSecond As Integer
    Private _timeLeft As Integer
    Private _IntervalAction As Action
    Private _ElapseAction As Action


    Public Sub New(ByVal InitialTime As Integer, ByVal IntervalAction As Action, ByVal ElapseAction As Action, ByVal SynchronizedObject As System.ComponentModel.ISynchronizeInvoke)

        _Querytimer.Interval = INTERVAL
        _Querytimer.AutoReset = True 'autoreset timer so it will elapse again
        _initialTimeSecond = InitialTime

        AddHandler _Querytimer.Elapsed, AddressOf Timer_Elapsed

        _ElapseAction = ElapseAction
        _IntervalAction = IntervalAction

        ' When an object is given, Elapsed is marshalled onto its thread. With Nothing, ticks run
        ' on thread-pool threads.
        _Querytimer.SynchronizingObject = SynchronizedObject

    End Sub

    Public Sub StartTimer()
        _timeLeft = _initialTimeSecond
        _Querytimer.Start()
    End Sub

    Public Sub StopTimer()
        _Querytimer.Stop()
    End Sub

    Public Function GetDuration() As Integer
        Return _timeLeft
    End Function


    Private Sub Timer_Elapsed(sender As Object, e As EventArgs)
        _timeLeft -= 1
        _IntervalAction.Invoke()
        ' With InitialTime 3, ticks leave 2, 1 and then 0, and the third tick stops the timer. On
        ' that last tick the interval action runs before the elapse action.
        If _timeLeft < 1 Then
            StopTimer()
            _ElapseAction.Invoke()
        End If
    End Sub

End Class
