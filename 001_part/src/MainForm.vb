''' <summary>
''' Each of the four click handlers opens one counter form, reached through 艦これカウンター, by calling
''' Show only while that form is not visible. If the form is already visible, the handler shows an
''' error message box instead, so a second click never opens a second copy. The handlers share no
''' state and can run in any order.
''' </summary>
Public Class MainForm

    Private Sub b_agou_Click(sender As Object, e As EventArgs) Handles b_agou.Click

        If Not 艦これカウンター.OperationACounterForm.Visible Then
            艦これカウンター.OperationACounterForm.Show()
        Else
            MessageBox.Show("既に開いています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub b_igou_Click(sender As Object, e As EventArgs) Handles b_igou.Click
        If Not 艦これカウンター.SeriesICounterForm.Visible Then
            艦これカウンター.SeriesICounterForm.Show()
        Else
            MessageBox.Show("既に開いています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub b_rogou_Click(sender As Object, e As EventArgs) Handles b_rogou.Click
        If Not 艦これカウンター.rogou.Visible Then
            艦これカウンター.rogou.Show()
        Else
            MessageBox.Show("既に開いています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not 艦これカウンター.Free.Visible Then
            艦これカウンター.Free.Show()
        Else
            MessageBox.Show("既に開いています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
