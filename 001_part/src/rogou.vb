Public Class rogou

    Sub ResetCount() 'リセット

        My.Settings.s1 = 0
        CountBox.Text = CStr(My.Settings.s1)
        ' Saving on every change keeps the count across restarts.
        My.Settings.Save()
    End Sub
    Private Sub rogou_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CountBox.Text = CStr(My.Settings.s1)
        ' Must run after the text is set, so a stored count of 50 or more shows "CLEAR!" instead
        ' of the number.
        RefreshClearStatus()
    End Sub


    Private Sub up1_Click(sender As Object, e As EventArgs) Handles IncrementButton.Click
        My.Settings.s1 = My.Settings.s1 + 1
        ' At 50 or more the box shows "CLEAR!" and the stored count is pinned at 50; from 49, one
        ' press stores 50.
        If My.Settings.s1 >= 50 Then
            CountBox.Text = "CLEAR!"
            My.Settings.s1 = 50

        Else
            CountBox.Text = CStr(My.Settings.s1)
        End If
        My.Settings.Save()
    End Sub

    Private Sub dn1_Click(sender As Object, e As EventArgs) Handles DecrementButton.Click
        My.Settings.s1 = My.Settings.s1 - 1
        CountBox.Text = CStr(My.Settings.s1)

        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ResetCount()
    End Sub


    Private Sub bo1_DoubleClick(sender As Object, e As EventArgs) Handles CountBox.DoubleClick
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.s1 = atai
            CountBox.Text = CStr(atai)
            kakure()
            RefreshClearStatus()
        ElseIf Choice = 2 Then
            My.Settings.s1 = My.Settings.s1 + atai
            CountBox.Text = CStr(My.Settings.s1)
            kakure()
            RefreshClearStatus()
        ElseIf Choice = 3 Then
            ' Zero is below 50, so the clear check is skipped here.
            My.Settings.s1 = 0
            CountBox.Text = CStr(0)
            kakure()
        End If

        My.Settings.Save()
    End Sub
    Sub RefreshClearStatus()
        If My.Settings.s1 >= 50 Then
            CountBox.Text = "CLEAR!"
            ' Pinned at 50 as the up button does, so a set or add past it is not left above.
            My.Settings.s1 = 50
        End If
    End Sub


End Class
