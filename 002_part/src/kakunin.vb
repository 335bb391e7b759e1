''' <summary>
''' Topmost dialog asking whether to reset fleet enseiDB.Kkantai's timer; Yes sets enseiDB.Kzehi to
''' 1 before closing.
''' </summary>
Public Class kakunin

    Private Sub kakunin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Label1.Text = "第" & enseiDB.Kkantai & "艦隊のタイマーをリセットしますか?"
    End Sub

    Private Sub yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yes.Click
        enseiDB.Kzehi = 1
        Me.Close()
    End Sub


    Private Sub no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles no.Click
        ' No closes without touching Kzehi, leaving whatever value it already holds.
        Me.Close()
    End Sub
End Class
