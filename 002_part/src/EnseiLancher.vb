Partial Public Class EnseiLanc
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs when the form loads, before it is first displayed, so the player never sees the
    ''' designer's label text. These placeholders stay until a button click reaches kakunin.
    ''' </summary>
    Private Sub EnseiLanc_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Placeholders are shown until the player picks an expedition.
        Call reset()
    End Sub

    ''' <summary>
    ''' Puts the labels back to their "nothing selected" text. The level placeholder is the same
    ''' text kakunin shows when neither level is required.
    ''' </summary>
    Sub reset()
        ' Dashes stand where kakunin puts the fleet number. The heading is only replaced when
        ' kakunin runs, and a refused start in StartTimer does not run it.
        kantainum.Text = "第--艦隊"
        ' kakunin replaces this with enseiDB.Ename(id) on the first accepted start or on the first
        ' click in the detail-only column.
        namel.Text = "選択してください"
        ' An expedition whose two levels are both 0 gives the same text, so this label alone
        ' cannot tell "nothing selected" from "no level needed". The name and heading labels
        ' differ between those two states.
        Lvl.Text = "Lv--/Lv--"
        ' kakunin replaces this with enseiDB.jouken(id) as it stands. A condition entry whose text
        ' is also "無し" would look the same as this reset state.
        joukenl.Text = "無し"
        ' This equals what kakunin's format gives for 0 hours and 0 minutes, so an entry with both
        ' values at 0 also shows this text after selection.
        Timel.Text = "00:00:00"
    End Sub

    ''' <summary>
    ''' Fills the detail labels from enseiDB for the current id. kantai only changes the heading, so
    ''' every column shows the same data for the same id.
    ''' </summary>
    Sub kakunin()

        ' Any value other than 2, 3 or 4, which in practice is 5 from the detail-only column,
        ' falls to the Else heading and shows no fleet number.
        If kantai = 2 Then
            ' kantai 2 is the value set by the first column of buttons (k1i...). So the first
            ' column is headed as the second fleet.
            kantainum.Text = "第二艦隊"
        ElseIf kantai = 3 Then
            ' This is reached from the second column of buttons (k2i...), whose handlers set
            ' kantai to 3.
            kantainum.Text = "第三艦隊"
        ElseIf kantai = 4 Then
            ' This is reached from the third column of buttons (k3i...), whose handlers set kantai
            ' to 4. It is the highest fleet number that StartTimer has a block for.
            kantainum.Text = "第四艦隊"
        Else
            ' This text replaces the fleet number. After a detail-only click, the heading names no
            ' fleet even if fleets are running.
            kantainum.Text = "条件出力"
        End If
        ' id indexes enseiDB directly, with no range check here. So every id the buttons pass,
        ' from 1 to 40, needs an entry in Ename and in the other tables read below.
        namel.Text = enseiDB.Ename(id)
        ' A level of 0 means no requirement and is shown as "--". Hlevel is always left of the
        ' slash and Klevel right of it. For example, Hlevel 3 and Klevel 0 give "Lv3/Lv--".
        If enseiDB.Klevel(id) = 0 Then
            ' The outer test splits on Klevel and the inner one on Hlevel, which gives four cases.
            ' They differ only in which side of the slash gets "--".
            If enseiDB.Hlevel(id) = 0 Then
                ' Both values are 0 here, so the text is the same as reset's placeholder.
                Lvl.Text = "Lv--/Lv--"
            Else
                ' Only Hlevel is set here. For example, Hlevel 20 gives "Lv20/Lv--"; the &
                ' operator turns the number into text.
                Lvl.Text = "Lv" & enseiDB.Hlevel(id) & "/Lv--"
            End If
        Else
            ' Klevel is nonzero on this branch, so the right side of the slash always shows a
            ' number.
            If enseiDB.Hlevel(id) = 0 Then
                ' For example, Hlevel 0 and Klevel 150 give "Lv--/Lv150". Any nonzero value, a
                ' negative one included, is printed as it stands.
                Lvl.Text = "Lv--/Lv" & enseiDB.Klevel(id)
            Else
                ' Both levels are nonzero here. For example, Hlevel 25 and Klevel 100 give
                ' "Lv25/Lv100".
                Lvl.Text = "Lv" & enseiDB.Hlevel(id) & "/Lv" & enseiDB.Klevel(id)
            End If
        End If
        ' The condition text is copied to the label unchanged. Only reset puts the "無し"
        ' placeholder here.
        joukenl.Text = enseiDB.jouken(id)
        ' reset does not set bonusl, so it keeps its earlier text until kakunin runs. After that
        ' it changes only on the next kakunin call.
        bonusl.Text = enseiDB.bonus(id)
        ' D2 pads to at least two digits, and the seconds are fixed at 00. For example, 1 hour 30
        ' minutes shows "01:30:00". An hour value of 100 or more shows three digits and is not
        ' cut.
        Timel.Text = String.Format("{0:D2}:{1:D2}:00", enseiDB.timeH(id), enseiDB.timem(id))

    End Sub

    ''' <summary>
    ''' Starts the countdown for fleet kantai unless that fleet's flag says it is running. Values
    ''' outside 2 to 4 match no branch, so nothing happens and no message is shown.
    ''' </summary>
    Sub StartTimer()


        ' Each fleet branch keeps the same order: show details, mark the fleet busy, compute the
        ' seconds, store them in the fleet's slot, then open its window. Because the window opens
        ' last, the flag and the tim value are already set when it is shown.
        If kantai = 2 Then
            ' Only 0 counts as idle, and any other value refuses the start. This form never sets
            ' the flag back to 0.
            If enseiDB.timer2 = 0 Then
                ' kakunin runs before the flag is set, so an error while reading enseiDB here
                ' leaves the fleet idle and able to start again.
                Call kakunin()
                ' The flag is set right after the labels are filled and before the duration is
                ' computed. From here on, clicks in the first column get the error message instead
                ' of a new start.
                enseiDB.timer2 = 1
                ' timeset must run before the next line. Otherwise tim2 would receive the duration
                ' left in TimeMemory from the previous start.
                Call timeset()
                ' tim2 holds the whole duration in seconds, for example 5400 for 1 hour 30
                ' minutes, and not a clock time. Each fleet has its own flag and slot, so fleets
                ' can run at once; only TimeMemory is shared, and every start rewrites it.
                enseiDB.tim2 = TimeMemory
                ' Show opens the window without waiting for it to close. StartTimer returns at
                ' once, and the other columns stay usable while this fleet runs.
                FormK2.Show()
            Else
                ' On refusal the labels keep the earlier selection, because kakunin is not called
                ' on this path.
                MessageBox.Show("第二艦隊のタイマーは起動中です", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        ' This is a separate If rather than an ElseIf. The blocks still exclude each other,
        ' because nothing inside them changes kantai.
        If kantai = 3 Then
            ' Same steps and order as the second fleet, using timer3, tim3 and FormK3.
            If enseiDB.timer3 = 0 Then
                ' As in the second-fleet block, the labels switch to this selection only when the
                ' start is accepted.
                Call kakunin()
                ' From here on, clicks in the second column of buttons are refused with the
                ' third-fleet message.
                enseiDB.timer3 = 1
                ' Until this call, TimeMemory may still hold the seconds from another fleet's
                ' start. timeset recomputes it from the current id.
                Call timeset()
                ' Same rule as for tim2: TimeMemory must already hold this selection's seconds.
                enseiDB.tim3 = TimeMemory
                ' The window opens only after timer3 and tim3 have both been written.
                FormK3.Show()
            Else
                ' The refusal leaves timer3, tim3 and the labels as they were. Only the fleet
                ' named in the message differs from the second-fleet case.
                MessageBox.Show("第三艦隊のタイマーは起動中です", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        ' kantai values of 5 and above reach none of the three blocks, which is why the
        ' detail-only column calls kakunin directly.
        If kantai = 4 Then
            ' Same steps and order as the second fleet, using timer4, tim4 and FormK4.
            If enseiDB.timer4 = 0 Then
                ' The fourth fleet's labels are filled here, before timer4 is marked busy.
                Call kakunin()
                enseiDB.timer4 = 1
                ' Nothing between this call and the next line changes id, so tim4 receives the
                ' seconds for the expedition shown in the labels.
                Call timeset()
                ' Same rule as for tim2: TimeMemory must already hold this selection's seconds.
                enseiDB.tim4 = TimeMemory
                ' Like FormK2 and FormK3, FormK4 is opened only on an accepted start, never on a
                ' refusal.
                FormK4.Show()
            Else
                ' A refused start for the fourth fleet changes nothing except showing this message
                ' box.
                MessageBox.Show("第四艦隊のタイマーは起動中です", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End If

    End Sub

    ''' <summary>
    ''' Converts the selected expedition's hours and minutes into seconds. For example, 1 hour 30
    ''' minutes gives 3600 + 1800 = 5400. Seconds are never added, which matches the fixed "00" in
    ''' kakunin's display.
    ''' </summary>
    Sub timeset()
        ' Minutes are not limited to 0 to 59. For example, 0 hours 90 minutes gives 5400, the same
        ' as 1 hour 30 minutes, yet kakunin shows them as "00:90:00" and "01:30:00". Another case:
        ' 2 hours 45 minutes gives 7200 + 2700 = 9900.
        TimeMemory = enseiDB.timeH(id) * 3600 + enseiDB.timem(id) * 60
    End Sub
#Region "遠征"
    ''' <summary>
    ''' Button kNiM sets kantai to N + 1 and id to M for the first three columns. Here k1i1 to k1i40
    ''' start the second fleet's timer with ids 1 to 40. Both fields must be set before StartTimer
    ''' is called, since it reads them and takes no arguments.
    ''' </summary>
    Private Sub k1i1_Click(sender As System.Object, e As System.EventArgs) Handles k1i1.Click
        ' Column one maps to fleet 2 because 2 is what StartTimer's first block tests. Changing
        ' this number moves the button to another fleet's flag, slot and window.
        kantai = 2
        ' id is the enseiDB row to use, here row 1. The order of these two assignments does not
        ' matter, since neither field is read until StartTimer.
        id = 1
        ' StartTimer reads kantai and id only from the fields just set, so whatever a previous
        ' click left in them is overwritten first.
        Call StartTimer()
    End Sub

    Private Sub k1i2_Click(sender As System.Object, e As System.EventArgs) Handles k1i2.Click
        kantai = 2
        id = 2
        Call StartTimer()
    End Sub

    Private Sub k1i3_Click(sender As System.Object, e As System.EventArgs) Handles k1i3.Click
        kantai = 2
        id = 3
        Call StartTimer()
    End Sub

    Private Sub k1i4_Click(sender As System.Object, e As System.EventArgs) Handles k1i4.Click
        kantai = 2
        id = 4
        Call StartTimer()
    End Sub

    Private Sub k1i5_Click(sender As System.Object, e As System.EventArgs) Handles k1i5.Click
        kantai = 2
        id = 5
        Call StartTimer()
    End Sub

    Private Sub k1i6_Click(sender As System.Object, e As System.EventArgs) Handles k1i6.Click
        kantai = 2
        id = 6
        Call StartTimer()
    End Sub

    Private Sub k1i7_Click(sender As System.Object, e As System.EventArgs) Handles k1i7.Click
        kantai = 2
        id = 7
        Call StartTimer()
    End Sub

    Private Sub k1i8_Click(sender As System.Object, e As System.EventArgs) Handles k1i8.Click
        kantai = 2
        id = 8
        Call StartTimer()
    End Sub

    Private Sub k1i9_Click(sender As System.Object, e As System.EventArgs) Handles k1i9.Click
        kantai = 2
        id = 9
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' The id in each handler matches the number after "i" in the button name. For example, k1i10
    ''' uses row 10, and the same holds in all four columns.
    ''' </summary>
    Private Sub k1i10_Click(sender As System.Object, e As System.EventArgs) Handles k1i10.Click
        kantai = 2
        id = 10
        Call StartTimer()
    End Sub

    Private Sub k1i11_Click(sender As System.Object, e As System.EventArgs) Handles k1i11.Click
        kantai = 2
        id = 11
        Call StartTimer()
    End Sub

    Private Sub k1i12_Click(sender As System.Object, e As System.EventArgs) Handles k1i12.Click
        kantai = 2
        id = 12
        Call StartTimer()
    End Sub

    Private Sub k1i13_Click(sender As System.Object, e As System.EventArgs) Handles k1i13.Click
        kantai = 2
        id = 13
        Call StartTimer()
    End Sub

    Private Sub k1i14_Click(sender As System.Object, e As System.EventArgs) Handles k1i14.Click
        kantai = 2
        id = 14
        Call StartTimer()
    End Sub

    Private Sub k1i15_Click(sender As System.Object, e As System.EventArgs) Handles k1i15.Click
        kantai = 2
        id = 15
        Call StartTimer()
    End Sub

    Private Sub k1i16_Click(sender As System.Object, e As System.EventArgs) Handles k1i16.Click
        kantai = 2
        id = 16
        Call StartTimer()
    End Sub

    Private Sub k1i17_Click(sender As System.Object, e As System.EventArgs) Handles k1i17.Click
        kantai = 2
        id = 17
        Call StartTimer()
    End Sub

    Private Sub k1i18_Click(sender As System.Object, e As System.EventArgs) Handles k1i18.Click
        kantai = 2
        id = 18
        Call StartTimer()
    End Sub

    Private Sub k1i19_Click(sender As System.Object, e As System.EventArgs) Handles k1i19.Click
        kantai = 2
        id = 19
        Call StartTimer()
    End Sub

    Private Sub k1i20_Click(sender As System.Object, e As System.EventArgs) Handles k1i20.Click
        kantai = 2
        id = 20
        Call StartTimer()
    End Sub

    Private Sub k1i21_Click(sender As System.Object, e As System.EventArgs) Handles k1i21.Click
        kantai = 2
        id = 21
        Call StartTimer()
    End Sub

    Private Sub k1i22_Click(sender As System.Object, e As System.EventArgs) Handles k1i22.Click
        kantai = 2
        id = 22
        Call StartTimer()
    End Sub

    Private Sub k1i23_Click(sender As System.Object, e As System.EventArgs) Handles k1i23.Click
        kantai = 2
        id = 23
        Call StartTimer()
    End Sub

    Private Sub k1i24_Click(sender As System.Object, e As System.EventArgs) Handles k1i24.Click
        kantai = 2
        id = 24
        Call StartTimer()
    End Sub

    Private Sub k1i25_Click(sender As System.Object, e As System.EventArgs) Handles k1i25.Click
        kantai = 2
        id = 25
        Call StartTimer()
    End Sub

    Private Sub k1i26_Click(sender As System.Object, e As System.EventArgs) Handles k1i26.Click
        kantai = 2
        id = 26
        Call StartTimer()
    End Sub

    Private Sub k1i27_Click(sender As System.Object, e As System.EventArgs) Handles k1i27.Click
        kantai = 2
        id = 27
        Call StartTimer()
    End Sub

    Private Sub k1i28_Click(sender As System.Object, e As System.EventArgs) Handles k1i28.Click
        kantai = 2
        id = 28
        Call StartTimer()
    End Sub

    Private Sub k1i29_Click(sender As System.Object, e As System.EventArgs) Handles k1i29.Click
        kantai = 2
        id = 29
        Call StartTimer()
    End Sub

    Private Sub k1i30_Click(sender As System.Object, e As System.EventArgs) Handles k1i30.Click
        kantai = 2
        id = 30
        Call StartTimer()
    End Sub

    Private Sub k1i31_Click(sender As System.Object, e As System.EventArgs) Handles k1i31.Click
        kantai = 2
        id = 31
        Call StartTimer()
    End Sub

    Private Sub k1i32_Click(sender As System.Object, e As System.EventArgs) Handles k1i32.Click
        kantai = 2
        id = 32
        Call StartTimer()
    End Sub

    Private Sub k1i33_Click(sender As System.Object, e As System.EventArgs) Handles k1i33.Click
        kantai = 2
        id = 33
        Call StartTimer()
    End Sub

    Private Sub k1i34_Click(sender As System.Object, e As System.EventArgs) Handles k1i34.Click
        kantai = 2
        id = 34
        Call StartTimer()
    End Sub

    Private Sub k1i35_Click(sender As System.Object, e As System.EventArgs) Handles k1i35.Click
        kantai = 2
        id = 35
        Call StartTimer()
    End Sub

    Private Sub k1i36_Click(sender As System.Object, e As System.EventArgs) Handles k1i36.Click
        kantai = 2
        id = 36
        Call StartTimer()
    End Sub

    Private Sub k1i37_Click(sender As System.Object, e As System.EventArgs) Handles k1i37.Click
        kantai = 2
        id = 37
        Call StartTimer()
    End Sub

    Private Sub k1i38_Click(sender As System.Object, e As System.EventArgs) Handles k1i38.Click
        kantai = 2
        id = 38
        Call StartTimer()
    End Sub

    Private Sub k1i39_Click(sender As System.Object, e As System.EventArgs) Handles k1i39.Click
        kantai = 2
        id = 39
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' This is the last button of the first column. The highest id any button here passes to
    ''' enseiDB is 40.
    ''' </summary>
    Private Sub k1i40_Click(sender As System.Object, e As System.EventArgs) Handles k1i40.Click
        kantai = 2
        id = 40
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' Second column: same pattern with kantai 3, so these buttons start the third fleet's timer.
    ''' </summary>
    Private Sub k2i1_Click(sender As System.Object, e As System.EventArgs) Handles k2i1.Click
        ' Only kantai differs from the first column's handler for the same id. So k1i1 and k2i1
        ' show the same expedition data and differ only in fleet, flag, slot and window.
        kantai = 3
        id = 1
        ' If timer3 is already nonzero, this click shows the third-fleet error and leaves the
        ' labels on the earlier selection.
        Call StartTimer()
    End Sub

    Private Sub k2i2_Click(sender As System.Object, e As System.EventArgs) Handles k2i2.Click
        kantai = 3
        id = 2
        Call StartTimer()
    End Sub

    Private Sub k2i3_Click(sender As System.Object, e As System.EventArgs) Handles k2i3.Click
        kantai = 3
        id = 3
        Call StartTimer()
    End Sub

    Private Sub k2i4_Click(sender As System.Object, e As System.EventArgs) Handles k2i4.Click
        kantai = 3
        id = 4
        Call StartTimer()
    End Sub

    Private Sub k2i5_Click(sender As System.Object, e As System.EventArgs) Handles k2i5.Click
        kantai = 3
        id = 5
        Call StartTimer()
    End Sub

    Private Sub k2i6_Click(sender As System.Object, e As System.EventArgs) Handles k2i6.Click
        kantai = 3
        id = 6
        Call StartTimer()
    End Sub

    Private Sub k2i7_Click(sender As System.Object, e As System.EventArgs) Handles k2i7.Click
        kantai = 3
        id = 7
        Call StartTimer()
    End Sub

    Private Sub k2i8_Click(sender As System.Object, e As System.EventArgs) Handles k2i8.Click
        kantai = 3
        id = 8
        Call StartTimer()
    End Sub

    Private Sub k2i9_Click(sender As System.Object, e As System.EventArgs) Handles k2i9.Click
        kantai = 3
        id = 9
        Call StartTimer()
    End Sub

    Private Sub k2i10_Click(sender As System.Object, e As System.EventArgs) Handles k2i10.Click
        kantai = 3
        id = 10
        Call StartTimer()
    End Sub

    Private Sub k2i11_Click(sender As System.Object, e As System.EventArgs) Handles k2i11.Click
        kantai = 3
        id = 11
        Call StartTimer()
    End Sub

    Private Sub k2i12_Click(sender As System.Object, e As System.EventArgs) Handles k2i12.Click
        kantai = 3
        id = 12
        Call StartTimer()
    End Sub

    Private Sub k2i13_Click(sender As System.Object, e As System.EventArgs) Handles k2i13.Click
        kantai = 3
        id = 13
        Call StartTimer()
    End Sub

    Private Sub k2i14_Click(sender As System.Object, e As System.EventArgs) Handles k2i14.Click
        kantai = 3
        id = 14
        Call StartTimer()
    End Sub

    Private Sub k2i15_Click(sender As System.Object, e As System.EventArgs) Handles k2i15.Click
        kantai = 3
        id = 15
        Call StartTimer()
    End Sub

    Private Sub k2i16_Click(sender As System.Object, e As System.EventArgs) Handles k2i16.Click
        kantai = 3
        id = 16
        Call StartTimer()
    End Sub

    Private Sub k2i17_Click(sender As System.Object, e As System.EventArgs) Handles k2i17.Click
        kantai = 3
        id = 17
        Call StartTimer()
    End Sub

    Private Sub k2i18_Click(sender As System.Object, e As System.EventArgs) Handles k2i18.Click
        kantai = 3
        id = 18
        Call StartTimer()
    End Sub

    Private Sub k2i19_Click(sender As System.Object, e As System.EventArgs) Handles k2i19.Click
        kantai = 3
        id = 19
        Call StartTimer()
    End Sub

    Private Sub k2i20_Click(sender As System.Object, e As System.EventArgs) Handles k2i20.Click
        kantai = 3
        id = 20
        Call StartTimer()
    End Sub

    Private Sub k2i21_Click(sender As System.Object, e As System.EventArgs) Handles k2i21.Click
        kantai = 3
        id = 21
        Call StartTimer()
    End Sub

    Private Sub k2i22_Click(sender As System.Object, e As System.EventArgs) Handles k2i22.Click
        kantai = 3
        id = 22
        Call StartTimer()
    End Sub

    Private Sub k2i23_Click(sender As System.Object, e As System.EventArgs) Handles k2i23.Click
        kantai = 3
        id = 23
        Call StartTimer()
    End Sub

    Private Sub k2i24_Click(sender As System.Object, e As System.EventArgs) Handles k2i24.Click
        kantai = 3
        id = 24
        Call StartTimer()
    End Sub

    Private Sub k2i25_Click(sender As System.Object, e As System.EventArgs) Handles k2i25.Click
        kantai = 3
        id = 25
        Call StartTimer()
    End Sub

    Private Sub k2i26_Click(sender As System.Object, e As System.EventArgs) Handles k2i26.Click
        kantai = 3
        id = 26
        Call StartTimer()
    End Sub

    Private Sub k2i27_Click(sender As System.Object, e As System.EventArgs) Handles k2i27.Click
        kantai = 3
        id = 27
        Call StartTimer()
    End Sub

    Private Sub k2i28_Click(sender As System.Object, e As System.EventArgs) Handles k2i28.Click
        kantai = 3
        id = 28
        Call StartTimer()
    End Sub

    Private Sub k2i29_Click(sender As System.Object, e As System.EventArgs) Handles k2i29.Click
        kantai = 3
        id = 29
        Call StartTimer()
    End Sub

    Private Sub k2i30_Click(sender As System.Object, e As System.EventArgs) Handles k2i30.Click
        kantai = 3
        id = 30
        Call StartTimer()
    End Sub

    Private Sub k2i31_Click(sender As System.Object, e As System.EventArgs) Handles k2i31.Click
        kantai = 3
        id = 31
        Call StartTimer()
    End Sub

    Private Sub k2i32_Click(sender As System.Object, e As System.EventArgs) Handles k2i32.Click
        kantai = 3
        id = 32
        Call StartTimer()
    End Sub

    Private Sub k2i33_Click(sender As System.Object, e As System.EventArgs) Handles k2i33.Click
        kantai = 3
        id = 33
        Call StartTimer()
    End Sub

    Private Sub k2i34_Click(sender As System.Object, e As System.EventArgs) Handles k2i34.Click
        kantai = 3
        id = 34
        Call StartTimer()
    End Sub

    Private Sub k2i35_Click(sender As System.Object, e As System.EventArgs) Handles k2i35.Click
        kantai = 3
        id = 35
        Call StartTimer()
    End Sub

    Private Sub k2i36_Click(sender As System.Object, e As System.EventArgs) Handles k2i36.Click
        kantai = 3
        id = 36
        Call StartTimer()
    End Sub

    Private Sub k2i37_Click(sender As System.Object, e As System.EventArgs) Handles k2i37.Click
        kantai = 3
        id = 37
        Call StartTimer()
    End Sub

    Private Sub k2i38_Click(sender As System.Object, e As System.EventArgs) Handles k2i38.Click
        kantai = 3
        id = 38
        Call StartTimer()
    End Sub

    Private Sub k2i39_Click(sender As System.Object, e As System.EventArgs) Handles k2i39.Click
        kantai = 3
        id = 39
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' This is the last button of the second column. Like k1i40, it reads row 40 of enseiDB.
    ''' </summary>
    Private Sub k2i40_Click(sender As System.Object, e As System.EventArgs) Handles k2i40.Click
        kantai = 3
        id = 40
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' Third column: same pattern with kantai 4, so these buttons start the fourth fleet's timer.
    ''' </summary>
    Private Sub k3i1_Click(sender As System.Object, e As System.EventArgs) Handles k3i1.Click
        ' kantai 4 is the largest fleet number with a StartTimer block. Any larger value set here
        ' would make the click do nothing.
        kantai = 4
        id = 1
        ' When timer4 is 0, this writes timer4 and tim4 and opens FormK4.
        Call StartTimer()
    End Sub

    Private Sub k3i2_Click(sender As System.Object, e As System.EventArgs) Handles k3i2.Click
        kantai = 4
        id = 2
        Call StartTimer()
    End Sub

    Private Sub k3i3_Click(sender As System.Object, e As System.EventArgs) Handles k3i3.Click
        kantai = 4
        id = 3
        Call StartTimer()
    End Sub

    Private Sub k3i4_Click(sender As System.Object, e As System.EventArgs) Handles k3i4.Click
        kantai = 4
        id = 4
        Call StartTimer()
    End Sub

    Private Sub k3i5_Click(sender As System.Object, e As System.EventArgs) Handles k3i5.Click
        kantai = 4
        id = 5
        Call StartTimer()
    End Sub

    Private Sub k3i6_Click(sender As System.Object, e As System.EventArgs) Handles k3i6.Click
        kantai = 4
        id = 6
        Call StartTimer()
    End Sub

    Private Sub k3i7_Click(sender As System.Object, e As System.EventArgs) Handles k3i7.Click
        kantai = 4
        id = 7
        Call StartTimer()
    End Sub

    Private Sub k3i8_Click(sender As System.Object, e As System.EventArgs) Handles k3i8.Click
        kantai = 4
        id = 8
        Call StartTimer()
    End Sub

    Private Sub k3i9_Click(sender As System.Object, e As System.EventArgs) Handles k3i9.Click
        kantai = 4
        id = 9
        Call StartTimer()
    End Sub

    Private Sub k3i10_Click(sender As System.Object, e As System.EventArgs) Handles k3i10.Click
        kantai = 4
        id = 10
        Call StartTimer()
    End Sub

    Private Sub k3i11_Click(sender As System.Object, e As System.EventArgs) Handles k3i11.Click
        kantai = 4
        id = 11
        Call StartTimer()
    End Sub

    Private Sub k3i12_Click(sender As System.Object, e As System.EventArgs) Handles k3i12.Click
        kantai = 4
        id = 12
        Call StartTimer()
    End Sub

    Private Sub k3i13_Click(sender As System.Object, e As System.EventArgs) Handles k3i13.Click
        kantai = 4
        id = 13
        Call StartTimer()
    End Sub

    Private Sub k3i14_Click(sender As System.Object, e As System.EventArgs) Handles k3i14.Click
        kantai = 4
        id = 14
        Call StartTimer()
    End Sub

    Private Sub k3i15_Click(sender As System.Object, e As System.EventArgs) Handles k3i15.Click
        kantai = 4
        id = 15
        Call StartTimer()
    End Sub

    Private Sub k3i16_Click(sender As System.Object, e As System.EventArgs) Handles k3i16.Click
        kantai = 4
        id = 16
        Call StartTimer()
    End Sub

    Private Sub k3i17_Click(sender As System.Object, e As System.EventArgs) Handles k3i17.Click
        kantai = 4
        id = 17
        Call StartTimer()
    End Sub

    Private Sub k3i18_Click(sender As System.Object, e As System.EventArgs) Handles k3i18.Click
        kantai = 4
        id = 18
        Call StartTimer()
    End Sub

    Private Sub k3i19_Click(sender As System.Object, e As System.EventArgs) Handles k3i19.Click
        kantai = 4
        id = 19
        Call StartTimer()
    End Sub

    Private Sub k3i20_Click(sender As System.Object, e As System.EventArgs) Handles k3i20.Click
        kantai = 4
        id = 20
        Call StartTimer()
    End Sub

    Private Sub k3i21_Click(sender As System.Object, e As System.EventArgs) Handles k3i21.Click
        kantai = 4
        id = 21
        Call StartTimer()
    End Sub

    Private Sub k3i22_Click(sender As System.Object, e As System.EventArgs) Handles k3i22.Click
        kantai = 4
        id = 22
        Call StartTimer()
    End Sub

    Private Sub k3i23_Click(sender As System.Object, e As System.EventArgs) Handles k3i23.Click
        kantai = 4
        id = 23
        Call StartTimer()
    End Sub

    Private Sub k3i24_Click(sender As System.Object, e As System.EventArgs) Handles k3i24.Click
        kantai = 4
        id = 24
        Call StartTimer()
    End Sub

    Private Sub k3i25_Click(sender As System.Object, e As System.EventArgs) Handles k3i25.Click
        kantai = 4
        id = 25
        Call StartTimer()
    End Sub

    Private Sub k3i26_Click(sender As System.Object, e As System.EventArgs) Handles k3i26.Click
        kantai = 4
        id = 26
        Call StartTimer()
    End Sub

    Private Sub k3i27_Click(sender As System.Object, e As System.EventArgs) Handles k3i27.Click
        kantai = 4
        id = 27
        Call StartTimer()
    End Sub

    Private Sub k3i28_Click(sender As System.Object, e As System.EventArgs) Handles k3i28.Click
        kantai = 4
        id = 28
        Call StartTimer()
    End Sub

    Private Sub k3i29_Click(sender As System.Object, e As System.EventArgs) Handles k3i29.Click
        kantai = 4
        id = 29
        Call StartTimer()
    End Sub

    Private Sub k3i30_Click(sender As System.Object, e As System.EventArgs) Handles k3i30.Click
        kantai = 4
        id = 30
        Call StartTimer()
    End Sub

    Private Sub k3i31_Click(sender As System.Object, e As System.EventArgs) Handles k3i31.Click
        kantai = 4
        id = 31
        Call StartTimer()
    End Sub

    Private Sub k3i32_Click(sender As System.Object, e As System.EventArgs) Handles k3i32.Click
        kantai = 4
        id = 32
        Call StartTimer()
    End Sub

    Private Sub k3i33_Click(sender As System.Object, e As System.EventArgs) Handles k3i33.Click
        kantai = 4
        id = 33
        Call StartTimer()
    End Sub

    Private Sub k3i34_Click(sender As System.Object, e As System.EventArgs) Handles k3i34.Click
        kantai = 4
        id = 34
        Call StartTimer()
    End Sub

    Private Sub k3i35_Click(sender As System.Object, e As System.EventArgs) Handles k3i35.Click
        kantai = 4
        id = 35
        Call StartTimer()
    End Sub

    Private Sub k3i36_Click(sender As System.Object, e As System.EventArgs) Handles k3i36.Click
        kantai = 4
        id = 36
        Call StartTimer()
    End Sub

    Private Sub k3i37_Click(sender As System.Object, e As System.EventArgs) Handles k3i37.Click
        kantai = 4
        id = 37
        Call StartTimer()
    End Sub

    Private Sub k3i38_Click(sender As System.Object, e As System.EventArgs) Handles k3i38.Click
        kantai = 4
        id = 38
        Call StartTimer()
    End Sub

    Private Sub k3i39_Click(sender As System.Object, e As System.EventArgs) Handles k3i39.Click
        kantai = 4
        id = 39
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' This is the last button of the third column. After it, the detail-only column uses the same
    ''' ids 1 to 40.
    ''' </summary>
    Private Sub k3i40_Click(sender As System.Object, e As System.EventArgs) Handles k3i40.Click
        kantai = 4
        id = 40
        Call StartTimer()
    End Sub

    ''' <summary>
    ''' Fourth column only shows details. It calls kakunin directly, so no flag is checked or set,
    ''' no seconds are computed and no window opens. kantai 5 makes the heading read "条件出力".
    ''' </summary>
    Private Sub k4i1_Click(sender As System.Object, e As System.EventArgs) Handles k4i1.Click
        ' 5 is above every fleet value that StartTimer checks, so kakunin takes its Else heading.
        ' Any other value outside 2 to 4 would give the same heading.
        kantai = 5
        id = 1
        ' kakunin runs here without the fleet checks. So these buttons show details even while all
        ' three fleets are busy, and they replace labels that showed a running expedition.
        Call kakunin()
    End Sub

    Private Sub k4i2_Click(sender As System.Object, e As System.EventArgs) Handles k4i2.Click
        kantai = 5
        id = 2
        Call kakunin()
    End Sub

    Private Sub k4i3_Click(sender As System.Object, e As System.EventArgs) Handles k4i3.Click
        kantai = 5
        id = 3
        Call kakunin()
    End Sub

    Private Sub k4i4_Click(sender As System.Object, e As System.EventArgs) Handles k4i4.Click
        kantai = 5
        id = 4
        Call kakunin()
    End Sub

    Private Sub k4i5_Click(sender As System.Object, e As System.EventArgs) Handles k4i5.Click
        kantai = 5
        id = 5
        Call kakunin()
    End Sub

    Private Sub k4i6_Click(sender As System.Object, e As System.EventArgs) Handles k4i6.Click
        kantai = 5
        id = 6
        Call kakunin()
    End Sub

    Private Sub k4i7_Click(sender As System.Object, e As System.EventArgs) Handles k4i7.Click
        kantai = 5
        id = 7
        Call kakunin()
    End Sub

    Private Sub k4i8_Click(sender As System.Object, e As System.EventArgs) Handles k4i8.Click
        kantai = 5
        id = 8
        Call kakunin()
    End Sub

    Private Sub k4i9_Click(sender As System.Object, e As System.EventArgs) Handles k4i9.Click
        kantai = 5
        id = 9
        Call kakunin()
    End Sub

    Private Sub k4i10_Click(sender As System.Object, e As System.EventArgs) Handles k4i10.Click
        kantai = 5
        id = 10
        Call kakunin()
    End Sub

    Private Sub k4i11_Click(sender As System.Object, e As System.EventArgs) Handles k4i11.Click
        kantai = 5
        id = 11
        Call kakunin()
    End Sub

    Private Sub k4i12_Click(sender As System.Object, e As System.EventArgs) Handles k4i12.Click
        kantai = 5
        id = 12
        Call kakunin()
    End Sub

    Private Sub k4i13_Click(sender As System.Object, e As System.EventArgs) Handles k4i13.Click
        kantai = 5
        id = 13
        Call kakunin()
    End Sub

    Private Sub k4i14_Click(sender As System.Object, e As System.EventArgs) Handles k4i14.Click
        kantai = 5
        id = 14
        Call kakunin()
    End Sub

    Private Sub k4i15_Click(sender As System.Object, e As System.EventArgs) Handles k4i15.Click
        kantai = 5
        id = 15
        Call kakunin()
    End Sub

    Private Sub k4i16_Click(sender As System.Object, e As System.EventArgs) Handles k4i16.Click
        kantai = 5
        id = 16
        Call kakunin()
    End Sub

    Private Sub k4i17_Click(sender As System.Object, e As System.EventArgs) Handles k4i17.Click
        kantai = 5
        id = 17
        Call kakunin()
    End Sub

    Private Sub k4i18_Click(sender As System.Object, e As System.EventArgs) Handles k4i18.Click
        kantai = 5
        id = 18
        Call kakunin()
    End Sub

    Private Sub k4i19_Click(sender As System.Object, e As System.EventArgs) Handles k4i19.Click
        kantai = 5
        id = 19
        Call kakunin()
    End Sub

    Private Sub k4i20_Click(sender As System.Object, e As System.EventArgs) Handles k4i20.Click
        kantai = 5
        id = 20
        Call kakunin()
    End Sub

    Private Sub k4i21_Click(sender As System.Object, e As System.EventArgs) Handles k4i21.Click
        kantai = 5
        id = 21
        Call kakunin()
    End Sub

    Private Sub k4i22_Click(sender As System.Object, e As System.EventArgs) Handles k4i22.Click
        kantai = 5
        id = 22
        Call kakunin()
    End Sub

    Private Sub k4i23_Click(sender As System.Object, e As System.EventArgs) Handles k4i23.Click
        kantai = 5
        id = 23
        Call kakunin()
    End Sub

    Private Sub k4i24_Click(sender As System.Object, e As System.EventArgs) Handles k4i24.Click
        kantai = 5
        id = 24
        Call kakunin()
    End Sub

    Private Sub k4i25_Click(sender As System.Object, e As System.EventArgs) Handles k4i25.Click
        kantai = 5
        id = 25
        Call kakunin()
    End Sub

    Private Sub k4i26_Click(sender As System.Object, e As System.EventArgs) Handles k4i26.Click
        kantai = 5
        id = 26
        Call kakunin()
    End Sub

    Private Sub k4i27_Click(sender As System.Object, e As System.EventArgs) Handles k4i27.Click
        kantai = 5
        id = 27
        Call kakunin()
    End Sub

    Private Sub k4i28_Click(sender As System.Object, e As System.EventArgs) Handles k4i28.Click
        kantai = 5
        id = 28
        Call kakunin()
    End Sub

    Private Sub k4i29_Click(sender As System.Object, e As System.EventArgs) Handles k4i29.Click
        kantai = 5
        id = 29
        Call kakunin()
    End Sub

    Private Sub k4i30_Click(sender As System.Object, e As System.EventArgs) Handles k4i30.Click
        kantai = 5
        id = 30
        Call kakunin()
    End Sub

    Private Sub k4i31_Click(sender As System.Object, e As System.EventArgs) Handles k4i31.Click
        kantai = 5
        id = 31
        Call kakunin()
    End Sub

    Private Sub k4i32_Click(sender As System.Object, e As System.EventArgs) Handles k4i32.Click
        kantai = 5
        id = 32
        Call kakunin()
    End Sub

    Private Sub k4i33_Click(sender As System.Object, e As System.EventArgs) Handles k4i33.Click
        kantai = 5
        id = 33
        Call kakunin()
    End Sub

    Private Sub k4i34_Click(sender As System.Object, e As System.EventArgs) Handles k4i34.Click
        kantai = 5
        id = 34
        Call kakunin()
    End Sub

    Private Sub k4i35_Click(sender As System.Object, e As System.EventArgs) Handles k4i35.Click
        kantai = 5
        id = 35
        Call kakunin()
    End Sub

    Private Sub k4i36_Click(sender As System.Object, e As System.EventArgs) Handles k4i36.Click
        kantai = 5
        id = 36
        Call kakunin()
    End Sub

    Private Sub k4i37_Click(sender As System.Object, e As System.EventArgs) Handles k4i37.Click
        kantai = 5
        id = 37
        Call kakunin()
    End Sub

    Private Sub k4i38_Click(sender As System.Object, e As System.EventArgs) Handles k4i38.Click
        kantai = 5
        id = 38
        Call kakunin()
    End Sub

    Private Sub k4i39_Click(sender As System.Object, e As System.EventArgs) Handles k4i39.Click
        kantai = 5
        id = 39
        Call kakunin()
    End Sub

    ''' <summary>
    ''' kantai is left at 5 after this click. The next start click sets kantai again before
    ''' StartTimer reads it, so the leftover value has no effect there.
    ''' </summary>
    Private Sub k4i40_Click(sender As System.Object, e As System.EventArgs) Handles k4i40.Click
        kantai = 5
        id = 40
        Call kakunin()
    End Sub



#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' components can be Nothing, so it is checked first. When disposing is False, only the
            ' base class is disposed and the components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component that was added to it.
                components.Dispose()
            End If
        Finally
            ' The Finally runs on both paths, so the base Form releases its window and child
            ' controls even when components is Nothing.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
