' Counts down from enseiDB.tim2 on each Timer1 tick and shows the time left in Label2 as hh:mm:ss.
' At zero it hides the checkbox and nextB, loops an alarm sound and waits for Button1 to reload
' the start value. The topmost checkbox is kept in My.Settings.topmost2 as 1 or 0.
Imports System.Media


Public Class FormK2

    Dim time As Integer
    Dim H As Integer = 0 '時間
    Dim M As Integer = 0      '分
    Dim S As Integer = 0  '秒
    ''' <summary>
    ''' 0 means stopped or paused, 1 counting, and 2 finished with the alarm playing; Button1_Click
    ''' branches on it.
    ''' </summary>
    Dim flag As Integer = 0

    Dim player As SoundPlayer = Nothing   'SoundPlayer

    Private Sub FormK2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.topmost2 = 1 Then
            Me.CheckBox1.Checked = True
        Else
            Me.CheckBox1.Checked = False
        End If
        time = enseiDB.tim2
        outTime()
    End Sub

    Private Sub FormK2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        enseiDB.timer2 = 0
        StopSound()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If flag = 0 Then
            Timer1.Enabled = True
            Button1.BackColor = Color.Gray
            Button1.Text = "中止"
            flag = 1
        ElseIf flag = 1 Then
            Timer1.Enabled = False
            Button1.BackColor = Color.LightSkyBlue
            Button1.Text = "再開"
            flag = 0
        ElseIf flag = 2 Then
            CheckBox1.Visible = True
            nextB.Visible = True
            Label1.Text = "残り時間"
            StopSound()
            flag = 0
            Button1.BackColor = Color.LightSkyBlue
            Button1.Text = "開始"
            time = enseiDB.tim2
            outTime()
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The zero check comes before the decrement, so 00:00:00 stays shown for one tick before
        ' the finish state.
        If time = 0 Then
            CheckBox1.Visible = False
            nextB.Visible = False
            Button1.BackColor = Color.Red
            Button1.Text = "↻"
            Label1.Text = "艦隊が帰投しました"
            Label2.Text = "艦隊が帰投しました"
            PlaySound()
            flag = 2
            Timer1.Enabled = False
        Else
            time -= 1
            outTime()
        End If
    End Sub
    Public Sub outTime()
        Dim timer As Integer = time
        ' Splits the seconds by repeated subtraction: 3725 gives 1 hour, then 125 leaves 2 minutes
        ' and 5 seconds, shown as 01:02:05.
        While timer >= 3600
            timer -= 3600
            H += 1
        End While
        While timer >= 60
            timer -= 60
            M += 1
        End While
        S = timer
        Label2.Text = String.Format("{0:D2}:{1:D2}:{2:D2}", H, M, S)
        ' The loops add onto these fields, so they must go back to zero or the next call would
        ' count on from them.
        H = 0
        M = 0
        S = 0
    End Sub

    Private Sub PlaySound()
        player = New SoundPlayer(My.Resources.アラーム)
        player.PlayLooping()
    End Sub

    Private Sub StopSound()
        If player IsNot Nothing Then
            player.Stop()
            player.Dispose()
            player = Nothing
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            Me.TopMost = True
            My.Settings.topmost2 = 1
        Else
            Me.TopMost = False
            My.Settings.topmost2 = 0
        End If
    End Sub

    Private Sub nextB_Click(sender As Object, e As EventArgs) Handles nextB.Click
        enseiDB.Kkantai = 2
        kakunin.ShowDialog()
        ' The countdown is stopped and reset only when Kzehi is 1 after the modal dialog; Kzehi is
        ' then cleared so the next dialog starts from 0.
        If enseiDB.Kzehi = 1 Then
            Timer1.Enabled = False
            StopSound()
            flag = 0
            Button1.BackColor = Color.LightSkyBlue
            Button1.Text = "開始"
            time = enseiDB.tim2
            outTime()
        End If
        enseiDB.Kzehi = 0
    End Sub
End Class
