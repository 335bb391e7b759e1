''' <summary>
''' Runs a countdown that starts from the shared tim3 value and shows the remaining count in Label2
''' as HH:MM:SS. Button1 moves through the integer flag: 0 means stopped or paused, 1 means running
''' with Timer1 enabled, and 2 means the count reached zero and the alarm is looping, so the next
''' click resets to tim3. nextB also resets, but only when Kzehi is 1 after kakunin's dialog closes.
''' CheckBox1 keeps TopMost in My.Settings.topmost3, and closing the form zeroes timer3 and stops
''' any alarm.
''' </summary>
Public Class FormK3
    Dim time As Integer
    Dim H As Integer = 0
    Dim M As Integer = 0
    Dim S As Integer = 0
    Dim flag As Integer = 0

    'サウンドプレイヤのオブジェクトを参照するフィールドを初期化
    Private player As Media.SoundPlayer = Nothing

    Private Sub FormK3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting Checked raises CheckedChanged when the value changes, and that handler is what
        ' applies TopMost.
        If My.Settings.topmost3 = 1 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        time = tim3
        outTime()
    End Sub

    Private Sub FormK3_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        timer3 = 0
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
            time = tim3
            outTime()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' On one tick time falls to 0 and shows 00:00:00; the finished state is only entered on
        ' the tick after that.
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
        Dim t As Integer = time
        ' For example, time 3725 leaves H at 1 and t at 125, then M at 2 and S at 5, which gives
        ' 01:02:05.
        While (t >= 3600)
            t -= 3600
            H += 1
        End While

        While (t >= 60)
            t -= 60
            M += 1
        End While

        S = t

        Label2.Text = String.Format("{0:D2}:{1:D2}:{2:D2}", H, M, S)

        ' H, M and S are fields that the loops add to, so they must be cleared here or the next
        ' call would add onto these totals.
        H = 0
        M = 0
        S = 0
    End Sub

    Private Sub PlaySound()
        '再生
        player = New Media.SoundPlayer(My.Resources.アラーム)
        '非同期、繰り返し再生
        player.PlayLooping()
    End Sub

    Private Sub StopSound()
        ' The Nothing check lets this run when no alarm has played, for example on close or when
        ' resetting from the paused state.
        If player IsNot Nothing Then
            '停止
            player.Stop()
            player.Dispose()
            '参照をクリア
            player = Nothing
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Me.TopMost = True
            My.Settings.topmost3 = 1
        Else
            Me.TopMost = False
            My.Settings.topmost3 = 0
        End If
    End Sub

    Private Sub nextB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextB.Click
        Kkantai = 3
        kakunin.ShowDialog()
        If Kzehi = 1 Then
            Timer1.Enabled = False
            StopSound()
            flag = 0
            Button1.BackColor = Color.LightSkyBlue
            Button1.Text = "開始"
            time = tim3
            outTime()

        End If
        ' Kzehi is cleared whether or not the reset ran, so the next dialog starts from 0.
        Kzehi = 0
    End Sub
End Class
