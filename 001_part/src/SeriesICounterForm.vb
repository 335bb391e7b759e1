''' <summary>
''' Keeps a count in the persisted setting s6, shows it in CountBox, and saves the settings after
''' every change. Reaching 20 shows "CLEAR!" and pins the count at 20, while decrement has no floor.
''' </summary>
Public Class SeriesICounterForm

    Sub ResetCount() 'リセット

        My.Settings.s6 = 0
        CountBox.Text = CStr(My.Settings.s6)
        My.Settings.Save()
    End Sub
    Private Sub igou_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CountBox.Text = CStr(My.Settings.s6)
        ' A stored 20 shows "CLEAR!" on load, not the number.
        RefreshClearStatus()
    End Sub


    Private Sub up1_Click(sender As Object, e As EventArgs) Handles IncrementButton.Click
        My.Settings.s6 = My.Settings.s6 + 1
        ' At 19 a click makes 20 and shows "CLEAR!"; the next click computes 21, then pins back to
        ' 20.
        If My.Settings.s6 >= 20 Then
            CountBox.Text = "CLEAR!"
            My.Settings.s6 = 20

        Else
            CountBox.Text = CStr(My.Settings.s6)
        End If
        My.Settings.Save()
    End Sub

    Private Sub dn1_Click(sender As Object, e As EventArgs) Handles DecrementButton.Click
        ' From 0 this gives -1.
        My.Settings.s6 = My.Settings.s6 - 1
        CountBox.Text = CStr(My.Settings.s6)

        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ResetCount()
    End Sub


    Private Sub bo1_DoubleClick(sender As Object, e As EventArgs) Handles CountBox.DoubleClick
        確認.ShowDialog()

        ' Read after the modal dialog closes: 1 sets, 2 adds, 3 zeroes; other values change
        ' nothing but still save.
        If Choice = 1 Then
            My.Settings.s6 = atai
            CountBox.Text = CStr(atai)
            kakure()
            RefreshClearStatus()
        ElseIf Choice = 2 Then
            ' For example, 15 plus an atai of 8 gives 23, which RefreshClearStatus pins to 20.
            My.Settings.s6 = My.Settings.s6 + atai
            CountBox.Text = CStr(My.Settings.s6)
            kakure()
            RefreshClearStatus()
        ElseIf Choice = 3 Then
            My.Settings.s6 = 0
            CountBox.Text = CStr(0)
            kakure()
        End If

        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Below 20 the text is left alone, so callers write the number first.
    ''' </summary>
    Sub RefreshClearStatus()
        If My.Settings.s6 >= 20 Then
            CountBox.Text = "CLEAR!"
            ' Pinned at 20 as the up button does, so a set or add past it is not left above.
            My.Settings.s6 = 20
        End If
    End Sub


End Class
