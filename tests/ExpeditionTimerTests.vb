Imports System.Reflection
Imports Ensei = 遠征タイマー

''' <summary>
''' 002_part: every countdown window is started from EnseiLanc's menus, as the program does.
''' </summary>
Public Class ExpeditionTimerTests

    Private Shared Function StartLauncher() As Ensei.EnseiLanc
        Dim launcher = Ensei.My.Forms.EnseiLanc
        launcher.Show()
        Return launcher
    End Function

    Private Shared Function Field(window As Form, name As String) As FieldInfo
        Return window.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    ''' <summary>
    ''' Pumps messages for the given seconds and returns what the countdown shows then.
    ''' </summary>
    Private Shared Function ShownAfter(window As Ensei.FormK2, seconds As Double) As String
        WaitFor(Function() False, seconds)
        Return window.Label2.Text
    End Function

    <Fact>
    Sub K1_PickingAnExpeditionShowsItAndStartsThatFleetsWindow()
        Ui.Run(Sub()
                   Dim launcher = StartLauncher()
                   launcher.k3i37.PerformClick()
                   Assert.Equal({"第四艦隊", "東京急行", "Lv50/Lv200", "6隻 軽巡1 駆逐5 ドラム缶4", "家具箱(小)", "02:45:00"},
                                {launcher.kantainum.Text, launcher.namel.Text, launcher.Lvl.Text, launcher.joukenl.Text, launcher.bonusl.Text, launcher.Timel.Text})
                   Assert.True(Ensei.My.Forms.FormK4.Visible)
                   Assert.Equal("02:45:00", Ensei.My.Forms.FormK4.Label2.Text)

                   launcher.k1i1.PerformClick()
                   Assert.Equal({"第二艦隊", "練習航海", "Lv1/Lv--", "00:15:00"}, {launcher.kantainum.Text, launcher.namel.Text, launcher.Lvl.Text, launcher.Timel.Text})
                   Assert.Equal("00:15:00", Ensei.My.Forms.FormK2.Label2.Text)

                   Dim message = ExpectError()
                   launcher.k1i2.PerformClick()
                   Assert.Equal("第二艦隊のタイマーは起動中です", message.Value)
                   Assert.Equal("練習航海", launcher.namel.Text)
                   Assert.Equal("00:15:00", Ensei.My.Forms.FormK2.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub K2_ConditionsOnlyShowsTheExpeditionAndOpensNoWindow()
        Ui.Run(Sub()
                   Dim launcher = StartLauncher()
                   launcher.k4i5.PerformClick()
                   Assert.Equal({"条件出力", "海上護衛任務", "Lv3/Lv--", "4隻 軽巡1 駆逐2", "高速建造材 家具箱(小)", "01:30:00"},
                                {launcher.kantainum.Text, launcher.namel.Text, launcher.Lvl.Text, launcher.joukenl.Text, launcher.bonusl.Text, launcher.Timel.Text})
                   Assert.Equal(1, Application.OpenForms.Count)
               End Sub)
    End Sub

    <Fact>
    Sub K2_EveryMenuEntryShowsItsOwnExpedition()
        Ui.Run(Sub()
                   Dim launcher = StartLauncher()
                   For id = 1 To 40
                       Dim item = DirectCast(Field(launcher, "_k4i" & id).GetValue(launcher), ToolStripMenuItem)
                       item.PerformClick()
                       Assert.Equal(item.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(1), launcher.namel.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub K3_CountdownStartsPausesResumesAndCallsTheFleetBack()
        Ui.Run(Sub()
                   Dim launcher = StartLauncher()
                   launcher.k1i1.PerformClick()
                   Dim window = Ensei.My.Forms.FormK2
                   Dim player = Field(window, "player")

                   window.Button1.PerformClick()
                   Assert.Equal("中止", window.Button1.Text)
                   Assert.True(WaitFor(Function() window.Label2.Text = "00:14:59"))
                   window.Button1.PerformClick()
                   Assert.Equal("再開", window.Button1.Text)
                   Assert.Equal(window.Label2.Text, ShownAfter(window, 1.5))
                   window.Button1.PerformClick()
                   Assert.NotEqual("00:14:59", ShownAfter(window, 1.5))

                   ' A short time left, so the fleet comes back within the test.
                   Field(window, "time").SetValue(window, 1)
                   Assert.True(WaitFor(Function() window.Label1.Text = "艦隊が帰投しました"))
                   Assert.Equal("↻", window.Button1.Text)
                   Assert.NotNull(player.GetValue(window))
                   window.Button1.PerformClick()
                   Assert.Null(player.GetValue(window))
                   Assert.Equal({"残り時間", "00:15:00", "開始"}, {window.Label1.Text, window.Label2.Text, window.Button1.Text})

                   Field(window, "time").SetValue(window, 0)
                   window.Button1.PerformClick()
                   Assert.True(WaitFor(Function() player.GetValue(window) IsNot Nothing))
                   window.Close()
                   Assert.Null(player.GetValue(window))
                   launcher.k1i2.PerformClick()
                   Assert.Equal("00:30:00", Ensei.My.Forms.FormK2.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub K4_SmallResetAsksFirst()
        Ui.Run(Sub()
                   StartLauncher().k2i2.PerformClick()
                   Dim window = Ensei.My.Forms.FormK3
                   window.Button1.PerformClick()
                   Assert.True(WaitFor(Function() window.Label2.Text = "00:29:59"))

                   Dim question As String = Nothing
                   WhenShown("確認", Sub(d)
                                       Dim dialog = DirectCast(d, Ensei.kakunin)
                                       question = dialog.Label1.Text
                                       dialog.no.PerformClick()
                                   End Sub)
                   window.nextB.PerformClick()
                   Assert.Equal("第3艦隊のタイマーをリセットしますか?", question)
                   Assert.Equal("中止", window.Button1.Text)
                   Assert.True(WaitFor(Function() String.CompareOrdinal(window.Label2.Text, "00:29:59") < 0))

                   WhenShown("確認", Sub(d) DirectCast(d, Ensei.kakunin).yes.PerformClick())
                   window.nextB.PerformClick()
                   Assert.Equal({"開始", "00:30:00"}, {window.Button1.Text, window.Label2.Text})
                   WaitFor(Function() False, 1.5)
                   Assert.Equal("00:30:00", window.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub K5_KeepOnTopIsBackAfterARestart()
        Ui.Run(Sub()
                   Ensei.My.Settings.topmost4 = 0
                   Ensei.My.Settings.Save()
                   Dim launcher = StartLauncher()
                   launcher.k3i1.PerformClick()
                   Assert.False(Ensei.My.Forms.FormK4.TopMost)
                   Ensei.My.Forms.FormK4.CheckBox1.Checked = True
                   Assert.True(Ensei.My.Forms.FormK4.TopMost)

                   Ensei.My.Forms.FormK4.Close()
                   ShutDown(Ensei.My.Application)
                   Ensei.My.Settings.Reload()
                   launcher.k3i1.PerformClick()
                   Assert.True(Ensei.My.Forms.FormK4.CheckBox1.Checked)
                   Assert.True(Ensei.My.Forms.FormK4.TopMost)
               End Sub)
    End Sub
End Class
