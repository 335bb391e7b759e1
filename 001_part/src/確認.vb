''' <summary>
''' Modal editor for one count, opened by a double-click on it. The result goes back through
''' DialogChoice: 設定 and 加算 need a whole number in the box, リセット needs none.
''' </summary>
Public Class 確認

    ''' <summary>
    ''' The default instance is shown again and again, so each opening starts with no choice.
    ''' </summary>
    Private Sub 確認_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            Choice = 0
            NumBox.Text = ""
            ResetPanel.Visible = False
        End If
    End Sub

    Private Sub SetButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SetButton.Click
        Decide(1)
    End Sub

    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddButton.Click
        Decide(2)
    End Sub

    ''' <summary>
    ''' An empty box or one that is not a whole number shows the error and keeps the dialog open.
    ''' </summary>
    Private Sub Decide(ByVal c As Integer)
        If Long.TryParse(NumBox.Text, atai) Then
            Choice = c
            Me.Close()
        Else
            MessageBox.Show("数字を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' In mode 1 the reset first asks which kind; otherwise it resets the count at once.
    ''' </summary>
    Private Sub ResetButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        If mode = 1 Then
            ResetPanel.Visible = True
        Else
            Choice = 3
            Me.Close()
        End If
    End Sub

    Private Sub ResetAllButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetAllButton.Click
        DecideReset(1)
    End Sub

    Private Sub ResetCountButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetCountButton.Click
        DecideReset(2)
    End Sub

    Private Sub ResetCountTargetButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetCountTargetButton.Click
        DecideReset(3)
    End Sub

    Private Sub DecideReset(ByVal kind As Integer)
        SecondChoice = kind
        Choice = 3
        Me.Close()
    End Sub
End Class
