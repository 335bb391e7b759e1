Imports Counter = 艦これカウンター

''' <summary>
''' 001_part: each window is opened from MainForm, as the program's startup form does.
''' </summary>
Public Class QuestCounterTests

    Private Shared ReadOnly Property Settings As Counter.My.MySettings
        Get
            Return Counter.My.Settings
        End Get
    End Property

    Private Shared Function StartMain() As Counter.MainForm
        Dim main = Counter.My.Forms.MainForm
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Fills the next 確認 dialog's box with number and presses the button that press picks.
    ''' </summary>
    Private Shared Sub Answer(number As String, press As Func(Of Counter.確認, Button))
        WhenShown("確認", Sub(d)
                            Dim dialog = DirectCast(d, Counter.確認)
                            dialog.NumBox.Text = number
                            press(dialog).PerformClick()
                        End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next 確認 dialog with a reset, and in Free's mode with the kind that press picks.
    ''' </summary>
    Private Shared Sub AnswerReset(press As Func(Of Counter.確認, Button))
        WhenShown("確認", Sub(d)
                            Dim dialog = DirectCast(d, Counter.確認)
                            dialog.ResetButton.PerformClick()
                            press(dialog).PerformClick()
                        End Sub)
    End Sub

    <Fact>
    Sub J1_MainFormOpensEachCounterOnce()
        Ui.Run(Sub()
                   Dim main = StartMain()
                   main.Button1.PerformClick()
                   main.b_agou.PerformClick()
                   main.b_igou.PerformClick()
                   main.b_rogou.PerformClick()
                   Assert.True(Counter.My.Forms.Free.Visible)
                   Assert.True(Counter.My.Forms.OperationACounterForm.Visible)
                   Assert.True(Counter.My.Forms.SeriesICounterForm.Visible)
                   Assert.True(Counter.My.Forms.rogou.Visible)

                   Dim message = ExpectError()
                   main.b_rogou.PerformClick()
                   Assert.Equal("既に開いています", message.Value)
               End Sub)
    End Sub

    <Fact>
    Sub J2_OperationACountsClearAtTheirTargetsResetAndAreSavedAtExit()
        Ui.Run(Sub()
                   Settings.s2 = 35 : Settings.s3 = 5 : Settings.s4 = 26 : Settings.s5 = 11
                   Settings.Save()
                   StartMain().b_agou.PerformClick()
                   Dim a = Counter.My.Forms.OperationACounterForm
                   Dim boxes = {a.SortieBox, a.VictoryBox, a.BossReachBox, a.BossWinBox}

                   For Each up In {a.SortieUpButton, a.VictoryUpButton, a.BossReachUpButton, a.BossWinUpButton}
                       up.PerformClick()
                   Next
                   Assert.Equal({"CLEAR!", "CLEAR!", "CLEAR!", "CLEAR!"}, boxes.Select(Function(b) b.Text))
                   For Each down In {a.SortieDownButton, a.VictoryDownButton, a.BossReachDownButton, a.BossWinDownButton}
                       down.PerformClick()
                   Next
                   Assert.Equal({"35", "5", "26", "11"}, boxes.Select(Function(b) b.Text))

                   a.Button1.PerformClick()
                   Assert.Equal({"0", "0", "0", "0"}, boxes.Select(Function(b) b.Text))
                   a.BossWinUpButton.PerformClick()

                   ' The arrows do not save: the count lasts through the save at exit.
                   a.Close()
                   ShutDown(Counter.My.Application)
                   Settings.Reload()
                   StartMain().b_agou.PerformClick()
                   a = Counter.My.Forms.OperationACounterForm
                   Assert.Equal({"0", "0", "0", "1"}, {a.SortieBox.Text, a.VictoryBox.Text, a.BossReachBox.Text, a.BossWinBox.Text})
               End Sub)
    End Sub

    ''' <summary>
    ''' One count with ↑, ↓ and リセット that clears at target and saves on every change.
    ''' </summary>
    Private Shared Sub CheckSingleCounter(open As Func(Of Counter.MainForm, Button), window As Func(Of Form), target As Integer)
        Dim main = StartMain()
        open(main).PerformClick()
        Dim form = window()
        Dim count = DirectCast(form.Controls.Find("CountBox", True).Single(), TextBox)
        Dim press = Sub(name As String) DirectCast(form.Controls.Find(name, True).Single(), Button).PerformClick()
        Assert.Equal(CStr(target - 1), count.Text)

        press("IncrementButton")
        Assert.Equal("CLEAR!", count.Text)
        press("DecrementButton")
        Assert.Equal(CStr(target - 1), count.Text)
        press("Button1")
        Assert.Equal("0", count.Text)
        press("IncrementButton")

        form.Close()
        Counter.My.Settings.Reload()
        open(main).PerformClick()
        Assert.Equal("1", DirectCast(window().Controls.Find("CountBox", True).Single(), TextBox).Text)
    End Sub

    <Fact>
    Sub J3_SeriesICounterClearsAt20AndKeepsItsCount()
        Ui.Run(Sub()
                   Settings.s6 = 19
                   CheckSingleCounter(Function(m) m.b_igou, Function() Counter.My.Forms.SeriesICounterForm, 20)
               End Sub)
    End Sub

    <Fact>
    Sub J4_RogouCounterClearsAt50AndKeepsItsCount()
        Ui.Run(Sub()
                   Settings.s1 = 49
                   CheckSingleCounter(Function(m) m.b_rogou, Function() Counter.My.Forms.rogou, 50)
               End Sub)
    End Sub

    <Fact>
    Sub J5_FreeRowsCountToTheirTargetsAndKeepEverything()
        Ui.Run(Sub()
                   Settings.r1 = "" : Settings.g1 = 0 : Settings.m1 = 0 : Settings.g2 = 3 : Settings.m2 = 0 : Settings.memo = ""
                   Dim main = StartMain()
                   main.Button1.PerformClick()
                   Dim f = Counter.My.Forms.Free
                   f.LabelBox1.Text = "輸送船"
                   f.TargetBox1.Text = "2"
                   f.MemoBox.Text = "メモ"
                   f.IncrementButton1.PerformClick()
                   Assert.Equal("1", f.CurrentBox1.Text)
                   f.IncrementButton1.PerformClick()
                   Assert.Equal("CLEAR!", f.CurrentBox1.Text)
                   f.DecrementButton1.PerformClick()
                   Assert.Equal("1", f.CurrentBox1.Text)
                   ' Target 0 is no goal.
                   f.IncrementButton2.PerformClick()
                   Assert.Equal("4", f.CurrentBox2.Text)

                   Dim message = ExpectError()
                   f.TargetBox1.Text = "x"
                   Assert.Equal("数字を入力してください", message.Value)
                   Assert.Equal("2", f.TargetBox1.Text)

                   f.Close()
                   Settings.Reload()
                   main.Button1.PerformClick()
                   f = Counter.My.Forms.Free
                   Assert.Equal({"輸送船", "1", "2", "4", "メモ"}, {f.LabelBox1.Text, f.CurrentBox1.Text, f.TargetBox1.Text, f.CurrentBox2.Text, f.MemoBox.Text})
                   ' After a restart a typo still puts back the loaded target.
                   message = ExpectError()
                   f.TargetBox1.Text = "x"
                   Assert.Equal({"2", "2"}, {f.TargetBox1.Text, CStr(Settings.m1)})
                   ' A target box cleared while typing is no goal, and the arrows still count.
                   f.TargetBox1.Text = ""
                   f.IncrementButton1.PerformClick()
                   Assert.Equal("2", f.CurrentBox1.Text)
                   f.DecrementButton1.PerformClick()
                   Assert.Equal("1", f.CurrentBox1.Text)

                   f.Button1.PerformClick()
                   Assert.Equal({"輸送船", "0", "0", "0", "メモ"}, {f.LabelBox1.Text, f.CurrentBox1.Text, f.TargetBox1.Text, f.CurrentBox2.Text, f.MemoBox.Text})
                   f.Button2.PerformClick()
                   Assert.Equal({"", ""}, {f.LabelBox1.Text, f.MemoBox.Text})
                   Assert.Equal({"", ""}, {Settings.r1, Settings.memo})
               End Sub)
    End Sub

    <Fact>
    Sub J6_DoubleClickSetsAddsAndResetsThroughTheDialog()
        Ui.Run(Sub()
                   Settings.s2 = 0 : Settings.s6 = 5 : Settings.s1 = 7
                   Dim main = StartMain()
                   main.b_agou.PerformClick()
                   main.b_igou.PerformClick()
                   main.b_rogou.PerformClick()
                   Dim a = Counter.My.Forms.OperationACounterForm

                   Answer("10", Function(d) d.SetButton)
                   DoubleClick(a.SortieBox)
                   Assert.Equal("10", a.SortieBox.Text)
                   Answer("30", Function(d) d.AddButton)
                   DoubleClick(a.SortieBox)
                   Assert.Equal("CLEAR!", a.SortieBox.Text)
                   Assert.Equal(40, Settings.s2)

                   Answer("3", Function(d) d.AddButton)
                   DoubleClick(Counter.My.Forms.SeriesICounterForm.CountBox)
                   Assert.Equal("8", Counter.My.Forms.SeriesICounterForm.CountBox.Text)

                   Answer("", Function(d) d.ResetButton)
                   DoubleClick(Counter.My.Forms.rogou.CountBox)
                   Assert.Equal("0", Counter.My.Forms.rogou.CountBox.Text)
                   Settings.Reload()
                   Assert.Equal({8, 0}, {Settings.s6, Settings.s1})
               End Sub)
    End Sub

    <Fact>
    Sub J6_FreeAsksWhichKindOfReset()
        Ui.Run(Sub()
                   Settings.r1 = "A" : Settings.g1 = 3 : Settings.m1 = 5
                   Settings.r2 = "B" : Settings.g2 = 3 : Settings.m2 = 5
                   Settings.r3 = "C" : Settings.g3 = 3 : Settings.m3 = 5
                   StartMain().Button1.PerformClick()
                   Dim f = Counter.My.Forms.Free

                   AnswerReset(Function(d) d.ResetAllButton)
                   DoubleClick(f.CurrentBox1)
                   AnswerReset(Function(d) d.ResetCountButton)
                   DoubleClick(f.CurrentBox2)
                   AnswerReset(Function(d) d.ResetCountTargetButton)
                   DoubleClick(f.CurrentBox3)
                   Assert.Equal({"", "0", "0"}, {f.LabelBox1.Text, f.CurrentBox1.Text, f.TargetBox1.Text})
                   Assert.Equal({"B", "0", "5"}, {f.LabelBox2.Text, f.CurrentBox2.Text, f.TargetBox2.Text})
                   Assert.Equal({"C", "0", "0"}, {f.LabelBox3.Text, f.CurrentBox3.Text, f.TargetBox3.Text})

                   ' Set and add are not capped at the target, and the recheck of all rows passes
                   ' over a target box cleared while typing.
                   f.TargetBox1.Text = ""
                   Answer("7", Function(d) d.AddButton)
                   DoubleClick(f.CurrentBox2)
                   Assert.Equal("CLEAR!", f.CurrentBox2.Text)
                   Assert.Equal(7, Settings.g2)
                   Assert.Equal(0, Counter.mode)
               End Sub)
    End Sub

    <Fact>
    Sub J6_DialogWithoutAValidChoiceChangesNothing()
        Ui.Run(Sub()
                   Settings.s6 = 4 : Settings.r1 = "A" : Settings.g1 = 1 : Settings.m1 = 2
                   Dim main = StartMain()
                   main.b_igou.PerformClick()
                   main.Button1.PerformClick()
                   Dim count = Counter.My.Forms.SeriesICounterForm.CountBox

                   Dim errors As New List(Of String)
                   Dim stayedOpen = False
                   WhenShown("確認", Sub(d)
                                       Dim dialog = DirectCast(d, Counter.確認)
                                       For Each entry In {"", "abc", "1.5"}
                                           Dim message = ExpectError()
                                           dialog.NumBox.Text = entry
                                           dialog.SetButton.PerformClick()
                                           errors.Add(message.Value)
                                       Next
                                       stayedOpen = dialog.Visible
                                       dialog.Close()
                                   End Sub)
                   DoubleClick(count)
                   Assert.Equal({"数字を入力してください", "数字を入力してください", "数字を入力してください"}, errors)
                   Assert.True(stayedOpen)
                   Assert.Equal("4", count.Text)

                   ' Free's full reset leaves its choice behind; the next dialog closed without one
                   ' must still change nothing.
                   AnswerReset(Function(d) d.ResetAllButton)
                   DoubleClick(Counter.My.Forms.Free.CurrentBox1)
                   WhenShown("確認", Sub(d) d.Close())
                   DoubleClick(count)
                   Assert.Equal("4", count.Text)
               End Sub)
    End Sub
End Class
