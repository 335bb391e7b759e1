''' <summary>
''' Keeps ten goal counters, each a row of a label box, a target box and a current box, and stores
''' them in My.Settings: labels in r1–r10, targets in m1–m10, counts in g1–g10 and a free memo in
''' memo. Free_Load copies these settings into the boxes while LoadCompleted is 0, so the target
''' handlers stay idle; it then fills PreviousTargets, marks rows whose count has reached a nonzero
''' target with CLEAR!, and sets LoadCompleted to 1. After that, the increment and decrement buttons
''' move a count by one and pin it to the target once reached. The target boxes check typed numbers
''' and put back the last accepted target on bad input. A double-click on a current box runs
''' 確認.ShowDialog() and applies Choice, SecondChoice and atai to that row. Changes are saved inside
''' the handler that makes them.
''' </summary>
Public Class Free
    ''' <summary>
    ''' Last target loaded by Free_Load or accepted by each row's TextChanged handler, used to put
    ''' the box back after rejected input. Index 0 is row 1.
    ''' </summary>
    Dim PreviousTargets(10) As Long
    ''' <summary>
    ''' Receives the number from Double.TryParse in the target handlers; only TryParse's True or
    ''' False result is used, and the box text is converted again wherever a number is needed.
    ''' </summary>
    Dim ParsedValue As Double
    ''' <summary>
    ''' Loop counter for ResetCounters; it lives at class level, so it is left at 10 after a reset.
    ''' </summary>
    Dim Index As Long
    ''' <summary>
    ''' Gate for the ten target TextChanged handlers. It is 0 while Free_Load fills the boxes, so
    ''' those handlers neither validate nor save, and 1 from the end of Free_Load on. The label and
    ''' memo handlers do not check it.
    ''' </summary>
    Dim LoadCompleted As Long


    ''' <summary>
    ''' Zeroes the targets and counts of all ten rows and leaves labels and memo alone. Targets are
    ''' set before counts: with LoadCompleted at 1, each TargetBox change runs its handler, which
    ''' saves a zero target and shows the old count for a moment; the CurrentBox writes at the end
    ''' replace that with 0.
    ''' </summary>
    Sub ResetCounters()
        Index = 0
        ' Slots 0 to 9 are the ten rows; slot 10 is left as is.
        Do While Index <= 9
            PreviousTargets(Index) = 0
            Index = Index + 1
        Loop
        ' Assigning the number 0 stores the text 0, not an empty box, so later checks see a zero
        ' target and treat the row as having no goal.
        TargetBox1.Text = 0
        TargetBox2.Text = 0
        TargetBox3.Text = 0
        TargetBox4.Text = 0
        TargetBox5.Text = 0
        TargetBox6.Text = 0
        TargetBox7.Text = 0
        TargetBox8.Text = 0
        TargetBox9.Text = 0
        TargetBox10.Text = 0
        ' g1–g10 are the stored counts that the increment, decrement and double-click handlers
        ' work on.
        My.Settings.g1 = 0
        My.Settings.g2 = 0
        My.Settings.g3 = 0
        My.Settings.g4 = 0
        My.Settings.g5 = 0
        My.Settings.g6 = 0
        My.Settings.g7 = 0
        My.Settings.g8 = 0
        My.Settings.g9 = 0
        My.Settings.g10 = 0

        ' m1–m10 are the saved targets; they are set here directly, whatever the target handlers
        ' did above.
        My.Settings.m1 = 0
        My.Settings.m2 = 0
        My.Settings.m3 = 0
        My.Settings.m4 = 0
        My.Settings.m5 = 0
        My.Settings.m6 = 0
        My.Settings.m7 = 0
        My.Settings.m8 = 0
        My.Settings.m9 = 0
        My.Settings.m10 = 0

        ' Refilled from the zeroed settings, so a row that showed CLEAR! goes back to 0.
        CurrentBox1.Text = My.Settings.g1
        CurrentBox2.Text = My.Settings.g2
        CurrentBox3.Text = My.Settings.g3
        CurrentBox4.Text = My.Settings.g4
        CurrentBox5.Text = My.Settings.g5
        CurrentBox6.Text = My.Settings.g6
        CurrentBox7.Text = My.Settings.g7
        CurrentBox8.Text = My.Settings.g8
        CurrentBox9.Text = My.Settings.g9
        CurrentBox10.Text = My.Settings.g10
        ' One Save persists the twenty g and m values set here.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Copies every saved value into its box, then marks rows already at their goal. The LabelBox
    ''' and MemoBox handlers are not gated, so filling those boxes here runs them, and they write
    ''' the same values back and save.
    ''' </summary>
    Private Sub Free_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must be 0 before the ten TargetBox assignments below, so their handlers skip validating
        ' and saving; PreviousTargets is filled directly instead.
        LoadCompleted = 0
        LabelBox1.Text = My.Settings.r1
        LabelBox2.Text = My.Settings.r2
        LabelBox3.Text = My.Settings.r3
        LabelBox4.Text = My.Settings.r4
        LabelBox5.Text = My.Settings.r5
        LabelBox6.Text = My.Settings.r6
        LabelBox7.Text = My.Settings.r7
        LabelBox8.Text = My.Settings.r8
        LabelBox9.Text = My.Settings.r9
        LabelBox10.Text = My.Settings.r10

        TargetBox1.Text = My.Settings.m1
        TargetBox2.Text = My.Settings.m2
        TargetBox3.Text = My.Settings.m3
        TargetBox4.Text = My.Settings.m4
        TargetBox5.Text = My.Settings.m5
        TargetBox6.Text = My.Settings.m6
        TargetBox7.Text = My.Settings.m7
        TargetBox8.Text = My.Settings.m8
        TargetBox9.Text = My.Settings.m9
        TargetBox10.Text = My.Settings.m10
        ' The target handlers are idle here, so rejected input is put back to these loaded targets.
        PreviousTargets(0) = My.Settings.m1
        PreviousTargets(1) = My.Settings.m2
        PreviousTargets(2) = My.Settings.m3
        PreviousTargets(3) = My.Settings.m4
        PreviousTargets(4) = My.Settings.m5
        PreviousTargets(5) = My.Settings.m6
        PreviousTargets(6) = My.Settings.m7
        PreviousTargets(7) = My.Settings.m8
        PreviousTargets(8) = My.Settings.m9
        PreviousTargets(9) = My.Settings.m10

        ' Runs MemoBox_TextChanged, which saves memo again with the value just read.
        MemoBox.Text = My.Settings.memo

        ' Counts are first shown as plain numbers; the checks below then overwrite the rows that
        ' have reached their goal.
        CurrentBox1.Text = My.Settings.g1
        CurrentBox2.Text = My.Settings.g2
        CurrentBox3.Text = My.Settings.g3
        CurrentBox4.Text = My.Settings.g4
        CurrentBox5.Text = My.Settings.g5
        CurrentBox6.Text = My.Settings.g6
        CurrentBox7.Text = My.Settings.g7
        CurrentBox8.Text = My.Settings.g8
        CurrentBox9.Text = My.Settings.g9
        CurrentBox10.Text = My.Settings.g10


        ' A row is cleared when its target is nonzero and its count is at or above it; And
        ' evaluates both sides. Target 10 with count 12 shows CLEAR!, target 10 with count 9 keeps
        ' 9, and target 0 keeps the count whatever it is. Unlike the buttons, nothing is pinned
        ' here: a stored 12 stays 12.
        If TargetBox1.Text <> 0 And My.Settings.g1 >= TargetBox1.Text Then
            CurrentBox1.Text = "CLEAR!"
        End If
        If TargetBox2.Text <> 0 And My.Settings.g2 >= TargetBox2.Text Then
            CurrentBox2.Text = "CLEAR!"
        End If
        If TargetBox3.Text <> 0 And My.Settings.g3 >= TargetBox3.Text Then
            CurrentBox3.Text = "CLEAR!"
        End If
        If TargetBox4.Text <> 0 And My.Settings.g4 >= TargetBox4.Text Then
            CurrentBox4.Text = "CLEAR!"
        End If
        If TargetBox5.Text <> 0 And My.Settings.g5 >= TargetBox5.Text Then
            CurrentBox5.Text = "CLEAR!"
        End If
        If TargetBox6.Text <> 0 And My.Settings.g6 >= TargetBox6.Text Then
            CurrentBox6.Text = "CLEAR!"
        End If
        If TargetBox7.Text <> 0 And My.Settings.g7 >= TargetBox7.Text Then
            CurrentBox7.Text = "CLEAR!"
        End If
        If TargetBox8.Text <> 0 And My.Settings.g8 >= TargetBox8.Text Then
            CurrentBox8.Text = "CLEAR!"
        End If
        If TargetBox9.Text <> 0 And My.Settings.g9 >= TargetBox9.Text Then
            CurrentBox9.Text = "CLEAR!"
        End If
        If TargetBox10.Text <> 0 And My.Settings.g10 >= TargetBox10.Text Then
            CurrentBox10.Text = "CLEAR!"
        End If
        ' From here on, edits to the target boxes are checked, stored in PreviousTargets and
        ' saved.
        LoadCompleted = 1
    End Sub

    ''' <summary>
    ''' Resets counts and targets only; labels and memo keep their text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ResetCounters()
    End Sub

    ''' <summary>
    ''' Full reset: counts and targets through ResetCounters, then labels and memo.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ResetCounters()
        ' Each cleared LabelBox runs its TextChanged handler, which already saves its r setting as
        ' empty; the lines below set r1–r10 and memo again and save once more.
        LabelBox1.Text = ""
        LabelBox2.Text = ""
        LabelBox3.Text = ""
        LabelBox4.Text = ""
        LabelBox5.Text = ""
        LabelBox6.Text = ""
        LabelBox7.Text = ""
        LabelBox8.Text = ""
        LabelBox9.Text = ""
        LabelBox10.Text = ""

        MemoBox.Text = ""

        My.Settings.r1 = ""
        My.Settings.r2 = ""
        My.Settings.r3 = ""
        My.Settings.r4 = ""
        My.Settings.r5 = ""
        My.Settings.r6 = ""
        My.Settings.r7 = ""
        My.Settings.r8 = ""
        My.Settings.r9 = ""
        My.Settings.r10 = ""

        My.Settings.memo = ""
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Adds one to row 1's count, then shows it or, once the count reaches a nonzero target, shows
    ''' CLEAR! and pins the stored count to the target. With target 5, count 4 becomes 5; 5 &lt; 5
    ''' fails, so CLEAR! appears and g1 is set to 5. Another click makes 6, which is pinned back to
    ''' 5.
    ''' </summary>
    Private Sub IncrementButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton1.Click
        My.Settings.g1 = My.Settings.g1 + 1
        ' A target box cleared while typing counts as no goal; OrElse stops before the empty text
        ' would be converted to a number.
        If TargetBox1.Text = "" OrElse TargetBox1.Text = 0 OrElse My.Settings.g1 < TargetBox1.Text Then
            CurrentBox1.Text = My.Settings.g1
        Else
            CurrentBox1.Text = "CLEAR!"
            ' Pinning keeps g1 equal to the target after a clear, so a decrement then drops it to
            ' one below the target. A count left above the target, for example after the target
            ' was lowered, is also pulled down here.
            My.Settings.g1 = TargetBox1.Text
        End If
        ' Saved on every click, whichever branch ran.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Target 3 with g2 at 3: the click makes 4, 4 &lt; 3 fails, so CLEAR! stays and g2 goes back
    ''' to 3.
    ''' </summary>
    Private Sub IncrementButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton2.Click
        My.Settings.g2 = My.Settings.g2 + 1
        If TargetBox2.Text = "" OrElse TargetBox2.Text = 0 OrElse My.Settings.g2 < TargetBox2.Text Then
            CurrentBox2.Text = My.Settings.g2
        Else
            CurrentBox2.Text = "CLEAR!"
            My.Settings.g2 = TargetBox2.Text
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Target 0 on row 3: OrElse stops at the zero test, so g3 just rises, for example from 7 to 8,
    ''' and shows 8.
    ''' </summary>
    Private Sub IncrementButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton3.Click
        My.Settings.g3 = My.Settings.g3 + 1
        If TargetBox3.Text = "" OrElse TargetBox3.Text = 0 OrElse My.Settings.g3 < TargetBox3.Text Then
            CurrentBox3.Text = My.Settings.g3
        Else
            CurrentBox3.Text = "CLEAR!"
            My.Settings.g3 = TargetBox3.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Target 10 with g4 at 8: 9 &lt; 10 holds, so 9 is shown and there is no CLEAR! yet.
    ''' </summary>
    Private Sub IncrementButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton4.Click
        My.Settings.g4 = My.Settings.g4 + 1
        If TargetBox4.Text = "" OrElse TargetBox4.Text = 0 OrElse My.Settings.g4 < TargetBox4.Text Then
            CurrentBox4.Text = My.Settings.g4
        Else
            CurrentBox4.Text = "CLEAR!"
            My.Settings.g4 = TargetBox4.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' An emptied TargetBox5 counts as no goal, so g5 rises and shows even past the target still
    ''' saved in m5.
    ''' </summary>
    Private Sub IncrementButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton5.Click
        My.Settings.g5 = My.Settings.g5 + 1
        If TargetBox5.Text = "" OrElse TargetBox5.Text = 0 OrElse My.Settings.g5 < TargetBox5.Text Then
            CurrentBox5.Text = My.Settings.g5
        Else
            CurrentBox5.Text = "CLEAR!"
            My.Settings.g5 = TargetBox5.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Target 2 with g6 at 0: the first click shows 1, and the second reaches 2, shows CLEAR! and
    ''' stores 2.
    ''' </summary>
    Private Sub IncrementButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton6.Click
        My.Settings.g6 = My.Settings.g6 + 1
        If TargetBox6.Text = "" OrElse TargetBox6.Text = 0 OrElse My.Settings.g6 < TargetBox6.Text Then
            CurrentBox6.Text = My.Settings.g6
        Else
            CurrentBox6.Text = "CLEAR!"
            My.Settings.g6 = TargetBox6.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Pinning also applies when g7 was already above the target: target 4 with g7 at 9 gives 10,
    ''' and g7 then becomes 4.
    ''' </summary>
    Private Sub IncrementButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton7.Click
        My.Settings.g7 = My.Settings.g7 + 1
        If TargetBox7.Text = "" OrElse TargetBox7.Text = 0 OrElse My.Settings.g7 < TargetBox7.Text Then
            CurrentBox7.Text = My.Settings.g7
        Else
            CurrentBox7.Text = "CLEAR!"
            My.Settings.g7 = TargetBox7.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Each click saves, so a count reached just before the form closes is kept for the next
    ''' Free_Load.
    ''' </summary>
    Private Sub IncrementButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton8.Click
        My.Settings.g8 = My.Settings.g8 + 1
        If TargetBox8.Text = "" OrElse TargetBox8.Text = 0 OrElse My.Settings.g8 < TargetBox8.Text Then
            CurrentBox8.Text = My.Settings.g8
        Else
            CurrentBox8.Text = "CLEAR!"
            My.Settings.g8 = TargetBox8.Text
        End If
        My.Settings.Save()

    End Sub

    Private Sub IncrementButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton9.Click
        My.Settings.g9 = My.Settings.g9 + 1
        If TargetBox9.Text = "" OrElse TargetBox9.Text = 0 OrElse My.Settings.g9 < TargetBox9.Text Then
            CurrentBox9.Text = My.Settings.g9
        Else
            CurrentBox9.Text = "CLEAR!"
            My.Settings.g9 = TargetBox9.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Row 10 is the last of ten increment handlers with the same rule; a change to that rule has
    ''' to be made in all ten.
    ''' </summary>
    Private Sub IncrementButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncrementButton10.Click
        My.Settings.g10 = My.Settings.g10 + 1
        If TargetBox10.Text = "" OrElse TargetBox10.Text = 0 OrElse My.Settings.g10 < TargetBox10.Text Then
            CurrentBox10.Text = My.Settings.g10
        Else
            CurrentBox10.Text = "CLEAR!"
            My.Settings.g10 = TargetBox10.Text
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Subtracts one and applies the same goal check as the increment buttons. Target 5 with g1
    ''' pinned at 5 becomes 4, and 4 replaces CLEAR!. The count has no lower limit here, so 0
    ''' becomes -1 and shows -1.
    ''' </summary>
    Private Sub DecrementButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton1.Click
        My.Settings.g1 = My.Settings.g1 - 1
        If TargetBox1.Text = "" OrElse TargetBox1.Text = 0 OrElse My.Settings.g1 < TargetBox1.Text Then
            CurrentBox1.Text = My.Settings.g1
        Else
            CurrentBox1.Text = "CLEAR!"
            ' Reached only when the count is still at or above the target after subtracting. For
            ' example, a double-click stores 9 under a target of 5: 8 is not below 5, so CLEAR!
            ' shows and g1 is pinned to 5.
            My.Settings.g1 = TargetBox1.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Target 6 with g2 pinned at 6 after a clear: the click makes 5, and the box shows 5 instead
    ''' of CLEAR!.
    ''' </summary>
    Private Sub DecrementButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton2.Click
        My.Settings.g2 = My.Settings.g2 - 1
        If TargetBox2.Text = "" OrElse TargetBox2.Text = 0 OrElse My.Settings.g2 < TargetBox2.Text Then
            CurrentBox2.Text = My.Settings.g2
        Else
            CurrentBox2.Text = "CLEAR!"
            My.Settings.g2 = TargetBox2.Text
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' With target 0 the count just falls, from 1 to 0 and then to -1.
    ''' </summary>
    Private Sub DecrementButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton3.Click
        My.Settings.g3 = My.Settings.g3 - 1
        If TargetBox3.Text = "" OrElse TargetBox3.Text = 0 OrElse My.Settings.g3 < TargetBox3.Text Then
            CurrentBox3.Text = My.Settings.g3
        Else
            CurrentBox3.Text = "CLEAR!"
            My.Settings.g3 = TargetBox3.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Target 3 with g4 at 5 after a double-click: 4 is not below 3, so CLEAR! stays and g4 is set
    ''' to 3.
    ''' </summary>
    Private Sub DecrementButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton4.Click
        My.Settings.g4 = My.Settings.g4 - 1
        If TargetBox4.Text = "" OrElse TargetBox4.Text = 0 OrElse My.Settings.g4 < TargetBox4.Text Then
            CurrentBox4.Text = My.Settings.g4
        Else
            CurrentBox4.Text = "CLEAR!"
            My.Settings.g4 = TargetBox4.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' An emptied TargetBox5 makes OrElse stop at the first test, so the new count is shown
    ''' whatever it is.
    ''' </summary>
    Private Sub DecrementButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton5.Click
        My.Settings.g5 = My.Settings.g5 - 1
        If TargetBox5.Text = "" OrElse TargetBox5.Text = 0 OrElse My.Settings.g5 < TargetBox5.Text Then
            CurrentBox5.Text = My.Settings.g5
        Else
            CurrentBox5.Text = "CLEAR!"
            My.Settings.g5 = TargetBox5.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Target 1 with g6 at 1: the click makes 0, which is below 1, so 0 is shown.
    ''' </summary>
    Private Sub DecrementButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton6.Click
        My.Settings.g6 = My.Settings.g6 - 1
        If TargetBox6.Text = "" OrElse TargetBox6.Text = 0 OrElse My.Settings.g6 < TargetBox6.Text Then
            CurrentBox6.Text = My.Settings.g6
        Else
            CurrentBox6.Text = "CLEAR!"
            My.Settings.g6 = TargetBox6.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' g7 is saved after every click, including when it goes below zero.
    ''' </summary>
    Private Sub DecrementButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton7.Click
        My.Settings.g7 = My.Settings.g7 - 1
        If TargetBox7.Text = "" OrElse TargetBox7.Text = 0 OrElse My.Settings.g7 < TargetBox7.Text Then
            CurrentBox7.Text = My.Settings.g7
        Else
            CurrentBox7.Text = "CLEAR!"
            My.Settings.g7 = TargetBox7.Text
        End If
        My.Settings.Save()

    End Sub

    Private Sub DecrementButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton8.Click
        My.Settings.g8 = My.Settings.g8 - 1
        If TargetBox8.Text = "" OrElse TargetBox8.Text = 0 OrElse My.Settings.g8 < TargetBox8.Text Then
            CurrentBox8.Text = My.Settings.g8
        Else
            CurrentBox8.Text = "CLEAR!"
            My.Settings.g8 = TargetBox8.Text
        End If
        My.Settings.Save()

    End Sub

    Private Sub DecrementButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton9.Click
        My.Settings.g9 = My.Settings.g9 - 1
        If TargetBox9.Text = "" OrElse TargetBox9.Text = 0 OrElse My.Settings.g9 < TargetBox9.Text Then
            CurrentBox9.Text = My.Settings.g9
        Else
            CurrentBox9.Text = "CLEAR!"
            My.Settings.g9 = TargetBox9.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Row 10 is the last of ten decrement handlers; they share the increment handlers' goal test,
    ''' so the two sets have to change together.
    ''' </summary>
    Private Sub DecrementButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecrementButton10.Click
        My.Settings.g10 = My.Settings.g10 - 1
        If TargetBox10.Text = "" OrElse TargetBox10.Text = 0 OrElse My.Settings.g10 < TargetBox10.Text Then
            CurrentBox10.Text = My.Settings.g10
        Else
            CurrentBox10.Text = "CLEAR!"
            My.Settings.g10 = TargetBox10.Text
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Checks and stores row 1's target as it is typed, but only once Free_Load has finished. Text
    ''' that Double.TryParse accepts updates the row's display, PreviousTargets(0) and m1. Any other
    ''' text that is not empty shows the error and puts back the last accepted target.
    ''' </summary>
    Private Sub TargetBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox1.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox1.Text, ParsedValue) Then
                ' And evaluates all three parts. The count is not pinned here, unlike with the
                ' buttons: lowering the target from 10 to 4 with g1 at 7 shows CLEAR! but leaves
                ' g1 at 7 until the next button click.
                If My.Settings.g1 >= TargetBox1.Text And TargetBox1.Text <> 0 And TargetBox1.Text <> "" Then
                    CurrentBox1.Text = "CLEAR!"
                Else
                    CurrentBox1.Text = My.Settings.g1
                End If
                PreviousTargets(0) = TargetBox1.Text
                ' m1 is taken from the Long slot rather than from the text, so a target typed as
                ' 7.6 is saved as 8 after Long conversion, while the comparison above used 7.6.
                My.Settings.m1 = PreviousTargets(0)
                My.Settings.Save()
            Else
                ' An emptied box gets no error and is not saved, so the old number can be deleted
                ' before a new one is typed; m1 keeps the old target meanwhile.
                If TargetBox1.Text <> "" Then
                    ShowInputError()
                    ' Putting the text back runs this handler again with a number, which refreshes
                    ' the display and saves that target once more.
                    TargetBox1.Text = PreviousTargets(0)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same gate, check and restore as row 1, using slot 1 and m2.
    ''' </summary>
    Private Sub TargetBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox2.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox2.Text, ParsedValue) Then
                If My.Settings.g2 >= TargetBox2.Text And TargetBox2.Text <> 0 And TargetBox2.Text <> "" Then
                    CurrentBox2.Text = "CLEAR!"
                Else
                    CurrentBox2.Text = My.Settings.g2
                End If
                PreviousTargets(1) = TargetBox2.Text
                ' m2 is assigned from the text itself, while PreviousTargets(1) holds its Long
                ' conversion; a typed 7.6 goes to m2 as 7.6 but is put back as 8 after bad input.
                My.Settings.m2 = TargetBox2.Text
                My.Settings.Save()
            Else
                If TargetBox2.Text <> "" Then
                    ShowInputError()
                    TargetBox2.Text = PreviousTargets(1)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Typing 1 and then 2 to make 12 runs this handler twice, saving 1 and then 12 as m3.
    ''' </summary>
    Private Sub TargetBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox3.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox3.Text, ParsedValue) Then
                If My.Settings.g3 >= TargetBox3.Text And TargetBox3.Text <> 0 And TargetBox3.Text <> "" Then
                    CurrentBox3.Text = "CLEAR!"
                Else
                    CurrentBox3.Text = My.Settings.g3
                End If
                PreviousTargets(2) = TargetBox3.Text
                My.Settings.m3 = TargetBox3.Text
                My.Settings.Save()
            Else
                If TargetBox3.Text <> "" Then
                    ShowInputError()
                    TargetBox3.Text = PreviousTargets(2)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Typing a letter after 15 gives text TryParse rejects; the error shows and the box is set
    ''' back to 15 from PreviousTargets(3).
    ''' </summary>
    Private Sub TargetBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox4.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox4.Text, ParsedValue) Then
                If My.Settings.g4 >= TargetBox4.Text And TargetBox4.Text <> 0 And TargetBox4.Text <> "" Then
                    CurrentBox4.Text = "CLEAR!"
                Else
                    CurrentBox4.Text = My.Settings.g4
                End If
                PreviousTargets(3) = TargetBox4.Text
                My.Settings.m4 = TargetBox4.Text
                My.Settings.Save()
            Else
                If TargetBox4.Text <> "" Then
                    ShowInputError()
                    TargetBox4.Text = PreviousTargets(3)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Deleting all the text leaves m5 and PreviousTargets(4) unchanged, so bad input typed
    ''' afterwards is replaced by that older target.
    ''' </summary>
    Private Sub TargetBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox5.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox5.Text, ParsedValue) Then
                If My.Settings.g5 >= TargetBox5.Text And TargetBox5.Text <> 0 And TargetBox5.Text <> "" Then
                    CurrentBox5.Text = "CLEAR!"
                Else
                    CurrentBox5.Text = My.Settings.g5
                End If
                PreviousTargets(4) = TargetBox5.Text
                My.Settings.m5 = TargetBox5.Text
                My.Settings.Save()
            Else
                If TargetBox5.Text <> "" Then
                    ShowInputError()
                    TargetBox5.Text = PreviousTargets(4)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' With g6 at 8, typing 8 shows CLEAR!; extending it to 80 shows 8 again, because the count is
    ''' now below the target.
    ''' </summary>
    Private Sub TargetBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox6.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox6.Text, ParsedValue) Then
                If My.Settings.g6 >= TargetBox6.Text And TargetBox6.Text <> 0 And TargetBox6.Text <> "" Then
                    CurrentBox6.Text = "CLEAR!"
                Else
                    CurrentBox6.Text = My.Settings.g6
                End If
                PreviousTargets(5) = TargetBox6.Text
                My.Settings.m6 = TargetBox6.Text
                My.Settings.Save()
            Else
                If TargetBox6.Text <> "" Then
                    ShowInputError()
                    TargetBox6.Text = PreviousTargets(5)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' A target of 0 shows the plain count, even when g7 is higher.
    ''' </summary>
    Private Sub TargetBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox7.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox7.Text, ParsedValue) Then
                If My.Settings.g7 >= TargetBox7.Text And TargetBox7.Text <> 0 And TargetBox7.Text <> "" Then
                    CurrentBox7.Text = "CLEAR!"
                Else
                    CurrentBox7.Text = My.Settings.g7
                End If
                PreviousTargets(6) = TargetBox7.Text
                My.Settings.m7 = TargetBox7.Text
                My.Settings.Save()
            Else
                If TargetBox7.Text <> "" Then
                    ShowInputError()
                    TargetBox7.Text = PreviousTargets(6)
                End If

            End If
        End If
    End Sub

    Private Sub TargetBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox8.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox8.Text, ParsedValue) Then
                If My.Settings.g8 >= TargetBox8.Text And TargetBox8.Text <> 0 And TargetBox8.Text <> "" Then
                    CurrentBox8.Text = "CLEAR!"
                Else
                    CurrentBox8.Text = My.Settings.g8
                End If
                PreviousTargets(7) = TargetBox8.Text
                My.Settings.m8 = TargetBox8.Text
                My.Settings.Save()
            Else
                If TargetBox8.Text <> "" Then
                    ShowInputError()
                    TargetBox8.Text = PreviousTargets(7)
                End If

            End If
        End If
    End Sub

    Private Sub TargetBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox9.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox9.Text, ParsedValue) Then
                If My.Settings.g9 >= TargetBox9.Text And TargetBox9.Text <> 0 And TargetBox9.Text <> "" Then
                    CurrentBox9.Text = "CLEAR!"
                Else
                    CurrentBox9.Text = My.Settings.g9
                End If
                PreviousTargets(8) = TargetBox9.Text
                My.Settings.m9 = TargetBox9.Text
                My.Settings.Save()
            Else
                If TargetBox9.Text <> "" Then
                    ShowInputError()
                    TargetBox9.Text = PreviousTargets(8)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Decimal text such as 2.5 passes TryParse and is compared as 2.5, so a count of 2 is not
    ''' cleared and a count of 3 is.
    ''' </summary>
    Private Sub TargetBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetBox10.TextChanged
        If LoadCompleted = 1 Then
            If Double.TryParse(TargetBox10.Text, ParsedValue) Then
                If My.Settings.g10 >= TargetBox10.Text And TargetBox10.Text <> 0 And TargetBox10.Text <> "" Then
                    CurrentBox10.Text = "CLEAR!"
                Else
                    CurrentBox10.Text = My.Settings.g10
                End If
                PreviousTargets(9) = TargetBox10.Text
                My.Settings.m10 = TargetBox10.Text
                My.Settings.Save()
            Else
                If TargetBox10.Text <> "" Then
                    ShowInputError()
                    TargetBox10.Text = PreviousTargets(9)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows a modal error box with one OK button; the calling handler puts back the previous
    ''' target only after it is closed.
    ''' </summary>
    Public Sub ShowInputError()
        MessageBox.Show("数字を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Saves the label on every change, including when Free_Load, Button2 or a double-click reset
    ''' sets the text; in those cases it writes back the value just set.
    ''' </summary>
    Private Sub LabelBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox1.TextChanged
        My.Settings.r1 = LabelBox1.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox2.TextChanged
        My.Settings.r2 = LabelBox2.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox3.TextChanged
        My.Settings.r3 = LabelBox3.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox4.TextChanged
        My.Settings.r4 = LabelBox4.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox5.TextChanged
        My.Settings.r5 = LabelBox5.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox6.TextChanged
        My.Settings.r6 = LabelBox6.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox7.TextChanged
        My.Settings.r7 = LabelBox7.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox8.TextChanged
        My.Settings.r8 = LabelBox8.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox9.TextChanged
        My.Settings.r9 = LabelBox9.Text
        My.Settings.Save()
    End Sub

    Private Sub LabelBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox10.TextChanged
        My.Settings.r10 = LabelBox10.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Not gated by LoadCompleted, so Free_Load filling the memo and Button2 clearing it both pass
    ''' through here and save.
    ''' </summary>
    Private Sub MemoBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoBox.TextChanged
        My.Settings.memo = MemoBox.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Runs 確認.ShowDialog() and applies the result to row 1 once the call returns. Choice 1
    ''' replaces the count with atai, Choice 2 adds atai to it, and Choice 3 resets by SecondChoice:
    ''' 1 clears label, count and target, 2 the count only, 3 count and target. The new count is not
    ''' pinned: with target 5 and g1 at 3, Choice 2 with atai 4 stores 7, and MarkClearedCounters
    ''' shows CLEAR!.
    ''' </summary>
    Private Sub CurrentBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox1.DoubleClick
        ' mode stays 1 while 確認.ShowDialog() runs and until the end of this handler, then goes
        ' back to 0.
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g1 = atai

            ' Shows atai itself; if the new count reaches the target, MarkClearedCounters replaces
            ' it with CLEAR! just after.
            CurrentBox1.Text = atai
            ' kakure runs before MarkClearedCounters, so the CLEAR! marks are written last.
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g1 = My.Settings.g1 + atai
            CurrentBox1.Text = My.Settings.g1
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            ' SecondChoice sets how much is reset; any other value, including 0, changes nothing
            ' in this row.
            If SecondChoice = 1 Then
                My.Settings.r1 = ""

                LabelBox1.Text = My.Settings.r1

                My.Settings.g1 = 0

                ' CurrentBox1 gets 0 directly; the target change below then runs
                ' TargetBox1_TextChanged, which also shows g1, already 0.
                CurrentBox1.Text = 0

                My.Settings.m1 = 0

                ' When the text changes, this runs TargetBox1_TextChanged, which saves m1 and sets
                ' PreviousTargets(0) to 0, so bad input later is put back to the reset target.
                TargetBox1.Text = My.Settings.m1

            ElseIf SecondChoice = 2 Then

                My.Settings.g1 = 0

                CurrentBox1.Text = 0

                ' Target and label stay, so a nonzero target now reads as not reached.
                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g1 = 0

                CurrentBox1.Text = 0

                My.Settings.m1 = 0

                TargetBox1.Text = My.Settings.m1

            End If
            ' Set back to 0 after a Choice 3, so the next Choice 3 resets nothing unless
            ' SecondChoice is set again.
            SecondChoice = 0
        End If


        ' One Save covers every branch, including a Choice that matches none of them.
        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' Choice 1 with atai 0 sets g2 to 0 and shows 0; a nonzero target then reads as not reached.
    ''' </summary>
    Private Sub CurrentBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox2.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g2 = atai

            CurrentBox2.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g2 = My.Settings.g2 + atai
            CurrentBox2.Text = My.Settings.g2
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r2 = ""

                LabelBox2.Text = My.Settings.r2

                My.Settings.g2 = 0

                CurrentBox2.Text = 0

                My.Settings.m2 = 0

                TargetBox2.Text = My.Settings.m2

            ElseIf SecondChoice = 2 Then

                My.Settings.g2 = 0

                CurrentBox2.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g2 = 0

                CurrentBox2.Text = 0

                My.Settings.m2 = 0

                TargetBox2.Text = My.Settings.m2

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' Choice 2 adds to the stored count: g3 at 5 with atai 2 stores 7.
    ''' </summary>
    Private Sub CurrentBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox3.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g3 = atai

            CurrentBox3.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g3 = My.Settings.g3 + atai
            CurrentBox3.Text = My.Settings.g3
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r3 = ""

                LabelBox3.Text = My.Settings.r3

                My.Settings.g3 = 0

                CurrentBox3.Text = 0

                My.Settings.m3 = 0

                TargetBox3.Text = My.Settings.m3

            ElseIf SecondChoice = 2 Then

                My.Settings.g3 = 0

                CurrentBox3.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g3 = 0

                CurrentBox3.Text = 0

                My.Settings.m3 = 0

                TargetBox3.Text = My.Settings.m3

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' SecondChoice 2 keeps LabelBox4 and its target, so only the count starts again from 0.
    ''' </summary>
    Private Sub CurrentBox4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox4.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g4 = atai

            CurrentBox4.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g4 = My.Settings.g4 + atai
            CurrentBox4.Text = My.Settings.g4
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r4 = ""

                LabelBox4.Text = My.Settings.r4

                My.Settings.g4 = 0

                CurrentBox4.Text = 0

                My.Settings.m4 = 0

                TargetBox4.Text = My.Settings.m4

            ElseIf SecondChoice = 2 Then

                My.Settings.g4 = 0

                CurrentBox4.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g4 = 0

                CurrentBox4.Text = 0

                My.Settings.m4 = 0

                TargetBox4.Text = My.Settings.m4

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' SecondChoice 3 zeroes count and target but keeps LabelBox5 and r5.
    ''' </summary>
    Private Sub CurrentBox5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox5.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g5 = atai

            CurrentBox5.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g5 = My.Settings.g5 + atai
            CurrentBox5.Text = My.Settings.g5
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then

            If SecondChoice = 1 Then
                My.Settings.r5 = ""

                LabelBox5.Text = My.Settings.r5

                My.Settings.g5 = 0

                CurrentBox5.Text = 0

                My.Settings.m5 = 0

                TargetBox5.Text = My.Settings.m5
            ElseIf SecondChoice = 2 Then

                My.Settings.g5 = 0

                CurrentBox5.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g5 = 0

                CurrentBox5.Text = 0


                My.Settings.m5 = 0

                TargetBox5.Text = My.Settings.m5

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' SecondChoice 1 clears LabelBox6, whose own handler also saves r6 as empty before r6 is saved
    ''' here.
    ''' </summary>
    Private Sub CurrentBox6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox6.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g6 = atai

            CurrentBox6.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g6 = My.Settings.g6 + atai
            CurrentBox6.Text = My.Settings.g6
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then

            If SecondChoice = 1 Then
                My.Settings.r6 = ""

                LabelBox6.Text = My.Settings.r6

                My.Settings.g6 = 0

                CurrentBox6.Text = 0

                My.Settings.m6 = 0

                TargetBox6.Text = My.Settings.m6
            ElseIf SecondChoice = 2 Then

                My.Settings.g6 = 0

                CurrentBox6.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g6 = 0

                CurrentBox6.Text = 0


                My.Settings.m6 = 0

                TargetBox6.Text = My.Settings.m6

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' Choice 1 with atai equal to the target, for example 4 under target 4, shows 4, and
    ''' MarkClearedCounters then turns it into CLEAR!.
    ''' </summary>
    Private Sub CurrentBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox7.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g7 = atai

            CurrentBox7.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g7 = My.Settings.g7 + atai
            CurrentBox7.Text = My.Settings.g7
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r7 = ""

                LabelBox7.Text = My.Settings.r7

                My.Settings.g7 = 0

                CurrentBox7.Text = 0

                My.Settings.m7 = 0

                TargetBox7.Text = My.Settings.m7
            ElseIf SecondChoice = 2 Then

                My.Settings.g7 = 0

                CurrentBox7.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g7 = 0

                CurrentBox7.Text = 0

                My.Settings.m7 = 0

                TargetBox7.Text = My.Settings.m7

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    Private Sub CurrentBox8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox8.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g8 = atai

            CurrentBox8.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g8 = My.Settings.g8 + atai
            CurrentBox8.Text = My.Settings.g8
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r8 = ""

                LabelBox8.Text = My.Settings.r8

                My.Settings.g8 = 0

                CurrentBox8.Text = 0

                My.Settings.m8 = 0

                TargetBox8.Text = My.Settings.m8
            ElseIf SecondChoice = 2 Then

                My.Settings.g8 = 0

                CurrentBox8.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g8 = 0

                CurrentBox8.Text = 0

                My.Settings.m8 = 0

                TargetBox8.Text = My.Settings.m8

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    Private Sub CurrentBox9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox9.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g9 = atai

            CurrentBox9.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g9 = My.Settings.g9 + atai
            CurrentBox9.Text = My.Settings.g9
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r9 = ""

                LabelBox9.Text = My.Settings.r9

                My.Settings.g9 = 0

                CurrentBox9.Text = 0

                My.Settings.m9 = 0

                TargetBox9.Text = My.Settings.m9
            ElseIf SecondChoice = 2 Then

                My.Settings.g9 = 0

                CurrentBox9.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g9 = 0

                CurrentBox9.Text = 0

                My.Settings.m9 = 0

                TargetBox9.Text = My.Settings.m9

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub

    ''' <summary>
    ''' Row 10 is the last of ten double-click handlers with the same branches; a new Choice or
    ''' SecondChoice value has to be added to all ten.
    ''' </summary>
    Private Sub CurrentBox10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBox10.DoubleClick
        mode = 1
        確認.ShowDialog()

        If Choice = 1 Then
            My.Settings.g10 = atai

            CurrentBox10.Text = atai
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 2 Then
            My.Settings.g10 = My.Settings.g10 + atai
            CurrentBox10.Text = My.Settings.g10
            kakure()
            MarkClearedCounters()
        ElseIf Choice = 3 Then
            If SecondChoice = 1 Then
                My.Settings.r10 = ""

                LabelBox10.Text = My.Settings.r10

                My.Settings.g10 = 0

                CurrentBox10.Text = 0

                My.Settings.m10 = 0

                TargetBox10.Text = My.Settings.m10
            ElseIf SecondChoice = 2 Then

                My.Settings.g10 = 0

                CurrentBox10.Text = 0

                kakure()

            ElseIf SecondChoice = 3 Then
                My.Settings.g10 = 0

                CurrentBox10.Text = 0

                My.Settings.m10 = 0

                TargetBox10.Text = My.Settings.m10

            End If
            SecondChoice = 0
        End If

        My.Settings.Save()
        mode = 0
    End Sub
    ''' <summary>
    ''' Only ever writes CLEAR!. A row below its goal keeps whatever its box already shows. It uses
    ''' the same rule as Free_Load: a nonzero target and a stored count at or above it. A target box
    ''' left empty while typing is no goal, and AndAlso stops before its text is converted.
    ''' </summary>
    Sub MarkClearedCounters()
        ' The double-click handlers call this after setting or adding to one count, but all ten
        ' rows are checked, so rows already at their goal just get CLEAR! written again.
        If TargetBox1.Text <> "" AndAlso TargetBox1.Text <> 0 AndAlso My.Settings.g1 >= TargetBox1.Text Then
            CurrentBox1.Text = "CLEAR!"
        End If
        If TargetBox2.Text <> "" AndAlso TargetBox2.Text <> 0 AndAlso My.Settings.g2 >= TargetBox2.Text Then
            CurrentBox2.Text = "CLEAR!"
        End If
        If TargetBox3.Text <> "" AndAlso TargetBox3.Text <> 0 AndAlso My.Settings.g3 >= TargetBox3.Text Then
            CurrentBox3.Text = "CLEAR!"
        End If
        If TargetBox4.Text <> "" AndAlso TargetBox4.Text <> 0 AndAlso My.Settings.g4 >= TargetBox4.Text Then
            CurrentBox4.Text = "CLEAR!"
        End If
        If TargetBox5.Text <> "" AndAlso TargetBox5.Text <> 0 AndAlso My.Settings.g5 >= TargetBox5.Text Then
            CurrentBox5.Text = "CLEAR!"
        End If
        If TargetBox6.Text <> "" AndAlso TargetBox6.Text <> 0 AndAlso My.Settings.g6 >= TargetBox6.Text Then
            CurrentBox6.Text = "CLEAR!"
        End If
        If TargetBox7.Text <> "" AndAlso TargetBox7.Text <> 0 AndAlso My.Settings.g7 >= TargetBox7.Text Then
            CurrentBox7.Text = "CLEAR!"
        End If
        If TargetBox8.Text <> "" AndAlso TargetBox8.Text <> 0 AndAlso My.Settings.g8 >= TargetBox8.Text Then
            CurrentBox8.Text = "CLEAR!"
        End If
        If TargetBox9.Text <> "" AndAlso TargetBox9.Text <> 0 AndAlso My.Settings.g9 >= TargetBox9.Text Then
            CurrentBox9.Text = "CLEAR!"
        End If
        If TargetBox10.Text <> "" AndAlso TargetBox10.Text <> 0 AndAlso My.Settings.g10 >= TargetBox10.Text Then
            CurrentBox10.Text = "CLEAR!"
        End If
    End Sub
End Class
