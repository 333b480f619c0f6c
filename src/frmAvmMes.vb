' A popup form shows a vehicle name and a status in two labels, can close itself after five
' seconds, and can play a WAV file from a "sound" folder. Callers set these values through msgtaxi
' or the properties before the form is shown, because Load reads them. A single SoundPlayer field
' is stopped and released before a new sound starts, when the timer fires and when the form is
' disposed.
Imports System.IO
Imports System.Media

Public Class frmAvmMes

    Dim player As SoundPlayer = Nothing
    Public LoopFlg As Integer = -1
    Public WavFileName As String = ""


    Public Sub New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Only stores the values; nothing is displayed or played until Load runs.
    ''' </summary>
    Public Sub msgtaxi(ByVal s As String, ByVal n As String, alarmf As Integer, timerf As Integer, soundf As String, loopf As Integer)
        Me.carname = n
        Me.status = s
        Me.alarmf = alarmf
        Me.timerf = timerf
        Me.WavFileName = soundf
        Me.LoopFlg = loopf
    End Sub

    Private Sub frmAvmMes_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.label1.Text = carname
        Me.label2.Text = status

        If Me.timerf = 1 Then
            Me.timer1.Enabled = True
            Me.timer1.Interval = 5000
            Me.timer1.Start()
        End If

        ' The sound folder is resolved against the process working directory, not the executable
        ' folder.
        Dim spath As String = Directory.GetCurrentDirectory()
        If alarmf = 1 Then
            If File.Exists(spath & "\sound\" & WavFileName) Then
                If (WavFileName.Length > 0) Then
                    PlaySound(spath & "\sound\" & WavFileName)
                End If
            End If
        End If

    End Sub
    Private Sub PlaySound(ByVal waveFile As String)


        If player IsNot Nothing Then
            StopSound()
        End If

        player = New SoundPlayer(waveFile)

        ' LoopFlg values other than 0 and 1, including the default -1, create a player that never
        ' plays.
        Select Case LoopFlg
            Case 0
                player.Play()
            Case 1
                player.PlayLooping()
        End Select

    End Sub

    Private Sub StopSound()

        If player IsNot Nothing Then
            player.Stop()
            player.Dispose()
            player = Nothing
        End If

    End Sub

    Private Sub timer1_Tick(sender As Object, e As EventArgs) Handles timer1.Tick
        ' Stopping first keeps a looping sound from continuing after the form closes.
        StopSound()
        Me.Close()

    End Sub

    Private Sub frmAvmMes_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Re-applies the labels so etname or etstatus changes made after Load still appear.
        label1.Text = carname
        label2.Text = status
    End Sub

    Public Property etname() As String
        Get
            Return carname
        End Get
        Set(ByVal Value As String)
            carname = Value
        End Set
    End Property
    Public Property etstatus() As String
        Get
            Return status
        End Get
        Set(ByVal Value As String)
            status = Value
        End Set
    End Property
    Public timerf As Integer = 0
    Public alarmf As Integer = 0
    Private Sub frmAvmMes_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        StopSound()
    End Sub
End Class
