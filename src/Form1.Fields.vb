Imports System
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim RxBuff As String = ""
    Dim Timer1ONTime As String = "0000"
    Dim Timer1OFFTime As String = "0000"
    Dim Timer2ONTime As String = "0000"
    Dim Timer2OFFTime As String = "0000"
    Dim Timer3ONTime As String = "0000"
    Dim Timer3OFFTime As String = "0000"
    Dim Timer4ONTime As String = "0000"
    Dim Timer4OFFTime As String = "0000"
    Dim Timer5ONTime As String = "0000"
    Dim Timer5OFFTime As String = "0000"
    Dim Timer6ONTime As String = "0000"
    Dim Timer6OFFTime As String = "0000"
    Dim Timer7ONTime As String = "0000"
    Dim Timer7OFFTime As String = "0000"
    Dim Timer8ONTime As String = "0000"
    Dim Timer8OFFTime As String = "0000"
    Dim Timer9ONTime As String = "0000"
    Dim Timer9OFFTime As String = "0000"
    Dim Timer10ONTime As String = "0000"
    Dim Timer10OFFTime As String = "0000"
    Dim Timer11ONTime As String = "0000"
    Dim Timer11OFFTime As String = "0000"
    Dim Timer12ONTime As String = "0000"
    Dim Timer12OFFTime As String = "0000"

    ''' <summary>
    ''' A VB array bound is the upper index, so Ports holds 51 entries (0 to 50) and each of the
    ''' next four arrays holds 100 (0 to 99).
    ''' </summary>
    Dim Ports(50) As String
    Dim NewPorts(99) As String
    Dim CurrentPorts(99) As String
    Dim StatusReport(99) As String
    Dim Commands(99) As String
    ''' <summary>
    ''' Holds 12 names, indices 0 to 11.
    ''' </summary>
    Dim RXNames(11) As String
    Dim NewNames As Boolean = True
    'Status flags
    Dim C1R1Stat As TriState = TriState.UseDefault
    Dim C1R2Stat As TriState = TriState.UseDefault
    Dim C1R3Stat As TriState = TriState.UseDefault
    Dim C2R1Stat As TriState = TriState.UseDefault
    Dim C2R2Stat As TriState = TriState.UseDefault
    Dim C2R3Stat As TriState = TriState.UseDefault
    Dim C3R1Stat As TriState = TriState.UseDefault
    Dim C3R2Stat As TriState = TriState.UseDefault
    Dim C3R3Stat As TriState = TriState.UseDefault
    Dim C4R1Stat As TriState = TriState.UseDefault
    Dim C4R2Stat As TriState = TriState.UseDefault
    Dim C4R3Stat As TriState = TriState.UseDefault

    Dim Timeout2 As Integer = 11
    Dim LoadAttemps As Integer = 3
    ''' <summary>
    ''' Both stopwatches are created stopped, so they measure nothing until Start is called.
    ''' </summary>
    Private Elapsedtime As New Stopwatch
    Private AlarmTimeElapsed As New Stopwatch
    Private Music As New System.Media.SoundPlayer
    ''' <summary>
    ''' The thread is created here but not started; a Thread object can be started only once, so
    ''' MusicGo runs at most once on this instance.
    ''' </summary>
    Private MusicThread As New Thread(AddressOf MusicGo)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit Dispose, not from finalization,
            ' when other managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block lets the base form release its own resources even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
