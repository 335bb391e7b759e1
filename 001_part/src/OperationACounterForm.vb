''' <summary>
''' A form that tracks four progress counts, each with its own goal: 36 for sorties, 6 for
''' victories, 27 for boss reaches and 12 for boss wins. Each count lives in a Long field and is
''' mirrored in a user setting. Load copies the settings into the fields. The up, down and
''' double-click handlers change one field and its setting together, then show either the number or
''' "CLEAR!" once the goal is met. The double-click handlers branch on Choice after a modal dialog
''' and are the only handlers that call My.Settings.Save.
''' </summary>
Public Class OperationACounterForm
    ''' <summary>
    ''' In-memory counts paired in order with settings s2, s3, s4 and s5; the handlers read these
    ''' fields, not the settings, when they step a count.
    ''' </summary>
    Dim h1, h2, h3, h4 As Long

    ''' <summary>
    ''' Zeroes the fields, the settings and the displayed text, but does not call Save, so the
    ''' settings file is untouched until something else saves.
    ''' </summary>
    Public Sub ResetCounts()
        h1 = 0
        h2 = 0
        h3 = 0
        h4 = 0

        My.Settings.s2 = 0
        My.Settings.s3 = 0
        My.Settings.s4 = 0
        My.Settings.s5 = 0
        SortieBox.Text = CStr(h1)
        VictoryBox.Text = CStr(h2)
        BossReachBox.Text = CStr(h3)
        BossWinBox.Text = CStr(h4)
    End Sub


    ''' <summary>
    ''' Shows the stored values first and then overwrites any box whose goal is met. The fields keep
    ''' the stored value unclamped, so a stored 40 sorties loads as 40.
    ''' </summary>
    Private Sub OperationACounterForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        h1 = My.Settings.s2
        h2 = My.Settings.s3
        h3 = My.Settings.s4
        h4 = My.Settings.s5

        SortieBox.Text = CStr(My.Settings.s2)
        VictoryBox.Text = CStr(My.Settings.s3)
        BossReachBox.Text = CStr(My.Settings.s4)
        BossWinBox.Text = CStr(My.Settings.s5)

        ' These thresholds repeat the ones in the click handlers and in CheckClearConditions, so a
        ' goal change must be made in all of them.
        If (h1 >= 36) Then
            SortieBox.Text = "CLEAR!"
        End If
        If (h2 >= 6) Then
            VictoryBox.Text = "CLEAR!"
        End If
        If (h3 >= 27) Then
            BossReachBox.Text = "CLEAR!"
        End If
        If (h4 >= 12) Then
            BossWinBox.Text = "CLEAR!"
        End If

    End Sub

    ''' <summary>
    ''' The setting is written before the clamp, so it keeps the unclamped value. For example, at 36
    ''' a click stores 37 in s2, then resets the field to 36 while the box stays "CLEAR!".
    ''' </summary>
    Private Sub up1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortieUpButton.Click
        h1 = h1 + 1

        My.Settings.s2 = h1

        If (h1 >= 36) Then
            SortieBox.Text = "CLEAR!"
            h1 = 36
        Else
            SortieBox.Text = CStr(h1)

        End If

    End Sub

    ''' <summary>
    ''' There is no lower bound: from 0 the count becomes -1 and is displayed. The CLEAR branch
    ''' fires only when the field was above 36 before the step. For example, a loaded 40 becomes 39,
    ''' which shows "CLEAR!" and clamps the field to 36.
    ''' </summary>
    Private Sub dn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortieDownButton.Click
        h1 = h1 - 1

        My.Settings.s2 = h1

        If (h1 >= 36) Then
            SortieBox.Text = "CLEAR!"
            h1 = 36
        Else
            SortieBox.Text = CStr(h1)

        End If

    End Sub

    ''' <summary>
    ''' Same increment, store and clamp pattern as the sortie handlers, with a goal of 6.
    ''' </summary>
    Private Sub up2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VictoryUpButton.Click
        h2 = h2 + 1

        My.Settings.s3 = h2
        If (h2 >= 6) Then
            VictoryBox.Text = "CLEAR!"
            h2 = 6
        Else
            VictoryBox.Text = CStr(h2)

        End If

    End Sub

    Private Sub dn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VictoryDownButton.Click
        h2 = h2 - 1

        My.Settings.s3 = h2
        If (h2 >= 6) Then
            VictoryBox.Text = "CLEAR!"
            h2 = 6
        Else
            VictoryBox.Text = CStr(h2)

        End If

    End Sub


    ''' <summary>
    ''' Same pattern with a goal of 27 for boss reaches.
    ''' </summary>
    Private Sub up3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BossReachUpButton.Click
        h3 = h3 + 1

        My.Settings.s4 = h3
        If (h3 >= 27) Then
            BossReachBox.Text = "CLEAR!"
            h3 = 27
        Else
            BossReachBox.Text = CStr(h3)

        End If

    End Sub

    Private Sub dn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BossReachDownButton.Click
        h3 = h3 - 1

        My.Settings.s4 = h3
        If (h3 >= 27) Then
            BossReachBox.Text = "CLEAR!"
            h3 = 27
        Else
            BossReachBox.Text = CStr(h3)

        End If

    End Sub

    ''' <summary>
    ''' Same pattern with a goal of 12 for boss wins.
    ''' </summary>
    Private Sub up4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BossWinUpButton.Click
        h4 = h4 + 1

        My.Settings.s5 = h4
        If (h4 >= 12) Then
            BossWinBox.Text = "CLEAR!"
            h4 = 12
        Else
            BossWinBox.Text = CStr(h4)

        End If

    End Sub

    Private Sub dn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BossWinDownButton.Click
        h4 = h4 - 1

        My.Settings.s5 = h4
        If (h4 >= 12) Then
            BossWinBox.Text = "CLEAR!"
            h4 = 12
        Else
            BossWinBox.Text = CStr(h4)

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ResetCounts()
    End Sub

    ''' <summary>
    ''' After the modal dialog returns, Choice 1 sets the count to atai, 2 adds atai to the stored
    ''' value, and 3 zeroes it. No clamp is applied, so a set or an add can exceed the goal.
    ''' </summary>
    Private Sub box1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortieBox.DoubleClick
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.s2 = atai
            h1 = My.Settings.s2
            SortieBox.Text = CStr(atai)

            kakure()
            CheckClearConditions()

        ElseIf Choice = 2 Then
            ' The sum uses the stored setting rather than h1. These match unless a clamp has made
            ' them differ, as in the 37 and 36 example above.
            My.Settings.s2 = My.Settings.s2 + atai
            h1 = My.Settings.s2
            SortieBox.Text = CStr(My.Settings.s2)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 3 Then
            ' The clear-condition check is skipped here because zero can never meet a goal.
            My.Settings.s2 = 0
            h1 = 0
            SortieBox.Text = CStr(0)

            kakure()
        End If
        ' Save runs for every Choice value, including one that matches no branch.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same three-way handling for victories, applied to s3 and h2.
    ''' </summary>
    Private Sub box2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles VictoryBox.DoubleClick
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.s3 = atai
            h2 = My.Settings.s3
            VictoryBox.Text = CStr(atai)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 2 Then
            My.Settings.s3 = My.Settings.s3 + atai
            h2 = My.Settings.s3
            VictoryBox.Text = CStr(My.Settings.s3)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 3 Then
            My.Settings.s3 = 0
            h2 = 0
            VictoryBox.Text = CStr(0)

            kakure()
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same handling for boss reaches, applied to s4 and h3.
    ''' </summary>
    Private Sub box3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BossReachBox.DoubleClick
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.s4 = atai
            h3 = My.Settings.s4
            BossReachBox.Text = CStr(atai)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 2 Then
            My.Settings.s4 = My.Settings.s4 + atai
            h3 = My.Settings.s4
            BossReachBox.Text = CStr(My.Settings.s4)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 3 Then
            My.Settings.s4 = 0
            h3 = 0
            BossReachBox.Text = CStr(0)

            kakure()
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same handling for boss wins, applied to s5 and h4.
    ''' </summary>
    Private Sub box4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BossWinBox.DoubleClick
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.s5 = atai
            h4 = My.Settings.s5
            BossWinBox.Text = CStr(atai)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 2 Then
            My.Settings.s5 = My.Settings.s5 + atai
            h4 = My.Settings.s5
            BossWinBox.Text = CStr(My.Settings.s5)

            kakure()

            CheckClearConditions()

        ElseIf Choice = 3 Then
            My.Settings.s5 = 0
            h4 = 0
            BossWinBox.Text = CStr(0)

            kakure()
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Only replaces the text of boxes whose goal is met and leaves the other boxes as they are.
    ''' Unlike the click handlers, it does not clamp the fields.
    ''' </summary>
    Public Sub CheckClearConditions()
        If (h1 >= 36) Then
            SortieBox.Text = "CLEAR!"
        End If
        If (h2 >= 6) Then
            VictoryBox.Text = "CLEAR!"
        End If
        If (h3 >= 27) Then
            BossReachBox.Text = "CLEAR!"
        End If
        If (h4 >= 12) Then
            BossWinBox.Text = "CLEAR!"
        End If
    End Sub



End Class
