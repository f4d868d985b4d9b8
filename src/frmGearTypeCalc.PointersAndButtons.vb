' Handles the mouse on the calculator form's two decimal-point pointers, plus clicks and a press
' effect on its command buttons. The left pointer is dragged in three steps: MouseDown records
' where it was grabbed, MouseMove moves it within a fixed range while pubstr_ＳＷ左小数点 is "on", and
' MouseUp snaps it to one of ten slots. The right pointer is snapped to one of twenty slots on
' MouseUp, using a stored coordinate. Slot bounds and snapped positions are all offset by
' pic計算機中部.Left, so they follow that picture box. After snapping, the W-prefixed routines run
' according to the multiply/divide flag pubstr_乗除区分, and each button's MouseDown shifts it by 1
' px, which its MouseUp undoes.
Partial Public Class frmGearTypeCalc
    Inherits System.Windows.Forms.Form

    ''********************************************************************************
    '' 名称        ： 右指針クリック処理
    '' 呼び出し元  ：
    '' 解説        ： 指針の移動無くクリックしたときの処理
    ''********************************************************************************
    Private Sub pic指針R_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic指針R.MouseUp

        Dim int_base As Integer   ' 右指針の基本座標
        ' Compared against bands built from the same offsets as the pic指針R.Left formula below, so
        ' it is read in the same coordinate space as that Left.
        Dim int_X As Integer    ' ボタンクリック時の座標

        ' Left edge of the right pointer at position 19, relative to pic計算機中部. It is also the
        ' start of the first band and the origin of the snapping formula.
        int_base = 309
        ' The release point e.X is not used; snapping works from this stored coordinate, so a
        ' click with no movement snaps the pointer to whatever slot that coordinate falls in.
        int_X = pubint_右小数点座標X

        ' 右小数点位置（０～１９）の設定
        If (int_X >= int_base + pic計算機中部.Left And int_X <= 317 + pic計算機中部.Left) Then
            ' The first band, 309..317, is only 9 px wide and gives 19; the bands after it are 16
            ' px wide to match the 16 px step of the Left formula.
            pubint_右小数点位置 = 19
        ElseIf (int_X >= 318 + pic計算機中部.Left And int_X <= 333 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 18
        ElseIf (int_X >= 334 + pic計算機中部.Left And int_X <= 349 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 17
        ElseIf (int_X >= 350 + pic計算機中部.Left And int_X <= 365 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 16
        ElseIf (int_X >= 366 + pic計算機中部.Left And int_X <= 381 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 15
        ElseIf (int_X >= 382 + pic計算機中部.Left And int_X <= 397 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 14
        ElseIf (int_X >= 398 + pic計算機中部.Left And int_X <= 413 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 13
        ElseIf (int_X >= 414 + pic計算機中部.Left And int_X <= 429 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 12
        ElseIf (int_X >= 430 + pic計算機中部.Left And int_X <= 445 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 11
        ElseIf (int_X >= 446 + pic計算機中部.Left And int_X <= 461 + pic計算機中部.Left) Then
            ' Example: a stored coordinate of 450 plus the offset lies in 446..461 and gives 10.
            pubint_右小数点位置 = 10
        ElseIf (int_X >= 462 + pic計算機中部.Left And int_X <= 477 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 9
        ElseIf (int_X >= 478 + pic計算機中部.Left And int_X <= 493 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 8
        ElseIf (int_X >= 494 + pic計算機中部.Left And int_X <= 509 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 7
        ElseIf (int_X >= 510 + pic計算機中部.Left And int_X <= 525 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 6
        ElseIf (int_X >= 526 + pic計算機中部.Left And int_X <= 541 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 5
        ElseIf (int_X >= 542 + pic計算機中部.Left And int_X <= 557 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 4
        ElseIf (int_X >= 558 + pic計算機中部.Left And int_X <= 573 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 3
        ElseIf (int_X >= 574 + pic計算機中部.Left And int_X <= 589 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 2
        ElseIf (int_X >= 590 + pic計算機中部.Left And int_X <= 605 + pic計算機中部.Left) Then
            pubint_右小数点位置 = 1
        ElseIf (int_X >= 606 + pic計算機中部.Left And int_X <= 613 + pic計算機中部.Left) Then
            ' The last band, 606..613, gives 0. The formula after the If places the pointer at (19
            ' - position) * 16 + 309 plus the offset: 18 gives 325, inside 318..333, while 19
            ' gives 309 and 0 gives 613. If int_X lies in no band, the previous position is kept
            ' and the pointer is placed at that slot.
            pubint_右小数点位置 = 0
        End If

        ' 指針の位置セット
        pic指針R.Left = (19 - pubint_右小数点位置) * 16 + int_base + pic計算機中部.Left

        '／区分によって
        Select Case pubstr_乗除区分
            ' [Ｘ区分] のとき
            Case "Ｘ"

                ' [÷区分] のとき
            Case "÷"
                ' Only "÷" mode recomputes after a right-pointer snap, running the divide
                ' decimal-point step first and the left-pointer display second. In "Ｘ" mode, and
                ' for any other mode value, the pointer only snaps.
                W100_除算の小数点設定処理()
                W140_左指針表示処理()

        End Select

        ' [SW右小数点] を [off] にする
        pubstr_ＳＷ右小数点 = "off"


    End Sub

    ''********************************************************************************
    '' 名称        ： 左指針クリック処理
    '' 呼び出し元  ：
    '' 解説        ： 指針の移動無くクリックしたときの処理
    ''********************************************************************************
    Private Sub pic指針L_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic指針L.MouseDown

        ' Dragging the left pointer is enabled only in "Ｘ" mode, because MouseMove moves it only
        ' while this flag is "on". "÷" mode forces the flag "off", and any other mode value leaves
        ' the flag as it was.
        Select Case pubstr_乗除区分
                ' [×区分] のとき
            Case "Ｘ"
                pubstr_ＳＷ左小数点 = "on"

                ' [÷区分] のとき
            Case "÷"
                pubstr_ＳＷ左小数点 = "off"

        End Select

        ' Grab offset inside the pointer, in the pointer's own client coordinates. MouseMove
        ' subtracts it so the pointer keeps this point under the cursor instead of jumping to put
        ' its left edge there.
        pubint_StartX = e.X

    End Sub

    ''********************************************************************************
    '' 名称        ： カーソル移動イベント（左指針）
    '' 呼び出し元  ：
    '' 解説        ： マウスが左指針領域に入り移動する状態の時に処理する
    ''********************************************************************************
    Private Sub pic指針L_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic指針L.MouseMove

        ' Bounds for the pointer's Left, recomputed on every move so they follow pic計算機中部.Left.
        Dim int_min As Integer      ' 最小値
        Dim int_max As Integer      ' 最大値

        ' 101..244 is exactly the span the ten bands in MouseUp cover, so a clamped coordinate
        ' always falls in one band, provided pic計算機中部 has not moved in between.
        int_min = 101 + pic計算機中部.Left
        int_max = 244 + pic計算機中部.Left

        ' e.X is relative to the pointer, which moves on each step, so Left + e.X - StartX keeps
        ' the grab point under the cursor. Example: Left 165, StartX 5 and e.X 21 give 181.
        If pubstr_ＳＷ左小数点 = "on" Then

            ' 左小数点座標（Ｘ方向）
            pubint_左小数点座標X = pic指針L.Left + e.X - pubint_StartX

            ' 範囲内にあるようにする
            If pubint_左小数点座標X > int_max Then pubint_左小数点座標X = int_max
            ' The clamp applies to the stored coordinate as well as to Left, because MouseUp snaps
            ' from the stored value.
            If pubint_左小数点座標X < int_min Then pubint_左小数点座標X = int_min

            ' 指針の移動
            pic指針L.Left = pubint_左小数点座標X
            ' Shows the coordinate on a label; the Integer is converted to String implicitly.
            test_lblレバーや指針の座標.Text = pubint_左小数点座標X

        End If

    End Sub

    ''********************************************************************************
    '' 名称        ： 左指針クリック処理
    '' 呼び出し元  ：
    '' 解説        ： 指針の移動無くクリックしたときの処理
    ''********************************************************************************
    Private Sub pic指針L_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic指針L.MouseUp

        Dim int_base As Integer   ' 左指針の基本座標
        Dim int_X As Integer    ' ボタンクリック時の座標
        ' Left edge of the left pointer at position 9 and start of the first band; it plays the
        ' same role as 309 does for the right pointer.
        int_base = 101
        ' This is updated only by MouseMove while dragging. A click with no drag, and any release
        ' in "÷" mode, where dragging is off, reuses the last stored value.
        int_X = pubint_左小数点座標X


        ' 左小数点位置（０～９）の設定
        If (int_X >= int_base + pic計算機中部.Left And int_X <= 108 + pic計算機中部.Left) Then
            ' Ten bands map to positions 9..0. The first, 101..108, and the last, 237..244, are 8
            ' px wide; the rest are 16 px. Example: 165 lies in 157..172 and gives 5.
            pubint_左小数点位置 = 9
        ElseIf (int_X >= 109 + pic計算機中部.Left And int_X <= 124 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 8
        ElseIf (int_X >= 125 + pic計算機中部.Left And int_X <= 140 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 7
        ElseIf (int_X >= 141 + pic計算機中部.Left And int_X <= 156 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 6
        ElseIf (int_X >= 157 + pic計算機中部.Left And int_X <= 172 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 5
        ElseIf (int_X >= 173 + pic計算機中部.Left And int_X <= 188 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 4
        ElseIf (int_X >= 189 + pic計算機中部.Left And int_X <= 204 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 3
        ElseIf (int_X >= 205 + pic計算機中部.Left And int_X <= 220 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 2
        ElseIf (int_X >= 221 + pic計算機中部.Left And int_X <= 236 + pic計算機中部.Left) Then
            pubint_左小数点位置 = 1
        ElseIf (int_X >= 237 + pic計算機中部.Left And int_X <= 244 + pic計算機中部.Left) Then
            ' The snapped Left is (9 - position) * 16 + 101 plus the offset: 5 gives 165, 9 gives
            ' 101 and 0 gives 245. If int_X lies in no band, the previous position is kept.
            pubint_左小数点位置 = 0
        End If

        ' 指針の位置セット
        pic指針L.Left = (9 - pubint_左小数点位置) * 16 + int_base + pic計算機中部.Left

        ' 左指針の表示
        W140_左指針表示処理()

        ' [SW左小数点] を [off] にする
        pubstr_ＳＷ左小数点 = "off"

        ' W140 above runs in every mode. Only "Ｘ" mode then redoes the multiply decimal-point
        ' setting and refreshes the right pointer, running W090 before W130.
        Select Case pubstr_乗除区分

            ' [Ｘ区分] のとき
            Case "Ｘ"
                W090_乗算の小数点設定処理()
                W130_右指針表示処理()

                ' [÷区分] のとき
            Case "÷"

        End Select

    End Sub


    ''********************************************************************************
    '' 名称        ： テストボタンクリック処理
    '' 呼び出し元  ：
    '' 解説        ： テストボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmdテスト_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdテスト.Click

        'テストオートボタンをクリックしたらテストデータを設定する
        Z010_テスト_数値セット()

    End Sub

    ''********************************************************************************
    '' 名称        ： 終了ボタンクリック処理
    '' 呼び出し元  ：
    '' 解説        ： 終了ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd終了_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd終了.Click

        End

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１ボタンクリック処理
    '' 呼び出し元  ：
    '' 解説        ： シフト１左ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd左シフト_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd左シフト.Click

        ' シフト１ボタンの整数左シフト処理を行う
        W110_右ダイヤルの１桁左シフト処理("")

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１ボタンクリック処理
    '' 呼び出し元  ：
    '' 解説        ： シフト１右ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd右シフト_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd右シフト.Click

        ' シフト１ボタンの整数右シフト処理を行う
        W120_右ダイヤルの１桁右シフト処理("")


    End Sub

    ''********************************************************************************
    '' 名称        ： ヘルプボタンクリック処理
    '' 呼び出し元  ：
    '' 解説        ： ヘルプボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdヘルプ.Click

        ' frmHelp is used through its default form instance. Show is modeless, so this form stays
        ' usable while help is open.
        frmHelp.Show()

    End Sub

    ''********************************************************************************
    '' 名称        ： 右端送りボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 右端送りボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd右端送り_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右端送り.MouseDown

        ' Press effect: MouseDown moves the button 1 px right and down, and MouseUp moves it back.
        ' The two offsets must stay equal and opposite, or the button drifts 1 px on every press.
        cmd右端送り.Left = cmd右端送り.Left + 1
        cmd右端送り.Top = cmd右端送り.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 右端送りボタンを離したときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 右端送りボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd右端送り_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右端送り.MouseUp

        ' Undoes the MouseDown offset. A pressed button captures the mouse, so MouseUp reaches it
        ' even if the cursor leaves before release, which keeps the pair balanced.
        cmd右端送り.Left = cmd右端送り.Left - 1
        cmd右端送り.Top = cmd右端送り.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 右桁送りボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 右桁送りボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd右桁送り_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右桁送り.MouseDown

        ' Same 1 px press offset as the 右端送り button; the MouseUp handler below subtracts the same
        ' amount.
        cmd右桁送り.Left = cmd右桁送り.Left + 1
        cmd右桁送り.Top = cmd右桁送り.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 右桁送りボタンを離したときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 右桁送りボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd右桁送り_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右桁送り.MouseUp

        ' Restores the position shifted in MouseDown; changing either handler's offset alone makes
        ' the button creep on every press.
        cmd右桁送り.Left = cmd右桁送り.Left - 1
        cmd右桁送り.Top = cmd右桁送り.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 左端送りボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 左端送りボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd左端送り_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左端送り.MouseDown

        ' Same 1 px press offset; the MouseUp handler below reverses it.
        cmd左端送り.Left = cmd左端送り.Left + 1
        cmd左端送り.Top = cmd左端送り.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 左端送りボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： 左端送りボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd左端送り_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左端送り.MouseUp

        ' Must mirror the MouseDown offset exactly, both Left and Top.
        cmd左端送り.Left = cmd左端送り.Left - 1
        cmd左端送り.Top = cmd左端送り.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 左桁送りボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 左桁送りボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd左桁送り_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左桁送り.MouseDown

        ' Same 1 px press offset, reversed by the MouseUp handler below.
        cmd左桁送り.Left = cmd左桁送り.Left + 1
        cmd左桁送り.Top = cmd左桁送り.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 左桁送りボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： 左桁送りボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd左桁送り_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左桁送り.MouseUp

        ' Restores the MouseDown offset so repeated presses leave the button where it started.
        cmd左桁送り.Left = cmd左桁送り.Left - 1
        cmd左桁送り.Top = cmd左桁送り.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１左ボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： シフト１左ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd左シフト_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左シフト.MouseDown

        ' The press offset runs alongside this button's Click handler, which performs the left
        ' shift; the two handlers are independent.
        cmd左シフト.Left = cmd左シフト.Left + 1
        cmd左シフト.Top = cmd左シフト.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１左ボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： シフト１左ボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd左シフト_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd左シフト.MouseUp

        ' Reverses the MouseDown offset; the shift itself is done only in the Click handler.
        cmd左シフト.Left = cmd左シフト.Left - 1
        cmd左シフト.Top = cmd左シフト.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１右ボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： シフト１右ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd右シフト_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右シフト.MouseDown

        ' Press offset only; the right shift is done in this button's Click handler.
        cmd右シフト.Left = cmd右シフト.Left + 1
        cmd右シフト.Top = cmd右シフト.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： シフト１右ボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： シフト１右ボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd右シフト_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd右シフト.MouseUp

        ' Reverses the MouseDown offset of this button.
        cmd右シフト.Left = cmd右シフト.Left - 1
        cmd右シフト.Top = cmd右シフト.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： ヘルプボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： ヘルプボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmdヘルプ_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmdヘルプ.MouseDown

        ' Press offset for the help button; opening help stays in its Click handler.
        cmdヘルプ.Left = cmdヘルプ.Left + 1
        cmdヘルプ.Top = cmdヘルプ.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： ヘルプボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： ヘルプボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmdヘルプ_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmdヘルプ.MouseUp

        ' Reverses the help button's MouseDown offset.
        cmdヘルプ.Left = cmdヘルプ.Left - 1
        cmdヘルプ.Top = cmdヘルプ.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 終了ボタンをクリックしたときのイベント
    '' 呼び出し元  ：
    '' 解説        ： 終了ボタンをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd終了_MouseDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd終了.MouseDown

        ' Press offset for the exit button. Its Click handler uses End, which stops the program at
        ' once without the usual form closing sequence.
        cmd終了.Left = cmd終了.Left + 1
        cmd終了.Top = cmd終了.Top + 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 終了ボタンを離したとき
    '' 呼び出し元  ：
    '' 解説        ： 終了ボタンを離したときの処理
    ''********************************************************************************
    Private Sub cmd終了_MouseUp(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles cmd終了.MouseUp

        ' Reverses the exit button's MouseDown offset, when the program is still running to
        ' receive it.
        cmd終了.Left = cmd終了.Left - 1
        cmd終了.Top = cmd終了.Top - 1

    End Sub

    ''********************************************************************************
    '' 名称        ： 困ったときクリック処理
    '' 呼び出し元  ：
    '' 解説        ： 困ったときをクリックしたときの処理
    ''********************************************************************************
    Private Sub cmd困ったとき_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles cmd困ったとき.Click

        ' The other form is shown before this one is hidden, so a window stays visible throughout
        ' the switch.
        frmSoroban.Show()
        ' Switched on after Show, through the same default instance of frmSoroban.
        frmSoroban.Timer1.Enabled = True
        ' P100 runs while this form is still visible and loaded, before it is hidden.
        P100_ご破算で願いましては()
        ' Hide rather than Close keeps this form and its pointer and mode fields alive, so it can
        ' be shown again with the same state.
        Me.Hide()

    End Sub

End Class
