''' <summary>
''' The calculator's jobs, each through the form's own handlers, and the rules they rest on.
''' </summary>
Public Class 計算機Tests

    ''' <summary>
    ''' Setting 7 gives lever 1 value 7, Top 7 × 18 + 92 = 218, and upper dial 1 the face picN(7 × 8
    ''' + 1) = picN(57).
    ''' </summary>
    <Fact>
    Public Sub 上部のクリックでレバーと上ダイヤルを置く()
        計算機で(
            Sub()
                レバーを置く("7")
                Assert.Equal(7, pubint_レバー値(1))
                Assert.Equal(7 * 18 + 92, 計算機.picレバー01.Top)
                Assert.Same(picN(57).Image, picU(1).Image)
                '列の間のすき間は何もしない
                マウス(計算機.pic計算機上部, "MouseClick", 429, 97 + 18 * 3)
                Assert.Equal(7, pubint_レバー値(1))
                Assert.Equal(0, pubint_レバー値(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub レバーをドラッグすると近い目盛りに止まる()
        計算機で(
            Sub()
                Dim lever As PictureBox = 計算機.picレバー03
                マウス(lever, "MouseDown", 4, 5)
                マウス(lever, "MouseMove", 4, 45)
                ' Pressed at y 5 and moved to 45, the lever follows by 40, so Top is 92 + 40 =
                ' 132, which the coordinate label also shows.
                Assert.Equal(132, lever.Top)
                Assert.Equal("132", 計算機.test_lblレバーや指針の座標.Text)
                マウス(lever, "MouseUp", 4, 45)
                ' On release CInt((132 − 92) / 18) = CInt(2.22) = 2, so it snaps to 2 × 18 + 92 =
                ' 128 and sets value 2 and face picN(17).
                Assert.Equal(2 * 18 + 92, lever.Top)
                Assert.Equal(2, pubint_レバー値(3))
                Assert.Same(picN(17).Image, picU(3).Image)
                '離した後は動かず、９の目盛りより下へは行かない
                マウス(lever, "MouseMove", 4, 100)
                Assert.Equal(128, lever.Top)
                マウス(lever, "MouseDown", 4, 5)
                マウス(lever, "MouseMove", 4, 500)
                マウス(lever, "MouseUp", 4, 500)
                ' Dragged 495 past 128, Top is clamped at 92 + 9 × 18 = 254, row 9.
                Assert.Equal(9 * 18 + 92, lever.Top)
                Assert.Equal(9, pubint_レバー値(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub 乗算ではハンドルの正回転で足し逆回転で引く()
        計算機で(
            Sub()
                レバーを置く("7")
                回す(1)
                ' In Ｘ a forward turn adds lever 1's 7 to right column 1 and counts 1 on the left;
                ' a reverse turn takes both back to 0.
                Assert.Equal("7", 右())
                Assert.Equal("1", 左())
                Assert.Same(picN(57).Image, picR(1).Image)
                回す(1, MouseButtons.Right)
                Assert.Equal("0", 右())
                Assert.Equal("0", 左())
            End Sub)
    End Sub

    <Fact>
    Public Sub 除算では逆回転で引いて商を数える()
        計算機で(
            Sub()
                ドラッグ(計算機.pic乗除ＳＷ, 30)
                発生(計算機.test_cmd右数値セット, "Click")
                レバーを置く("7")
                回す(1, MouseButtons.Right)
                ' In ÷ with 35187 on the right, a reverse turn subtracts 7 to 35180 and still
                ' counts the left up to 1, the quotient; a forward turn undoes both.
                Assert.Equal("35180", 右())
                Assert.Equal("1", 左())
                回す(1)
                Assert.Equal("35187", 右())
                Assert.Equal("0", 左())
            End Sub)
    End Sub

    <Fact>
    Public Sub 桁送りでキャレージが動き計算する桁が変わる()
        計算機で(
            Sub()
                発生(計算機.cmd右桁送り, "Click")
                ' Each step moves the carriage picture by 16 px and widens the form by 16:
                ' position 2 gives Left 16 and width 824, position 10 Left 9 × 16 = 144.
                Assert.Equal(2, pubint_現在桁位置)
                Assert.Equal(824, 計算機.Width)
                Assert.Equal(16, 計算機.pic計算機中部.Left)
                レバーを置く("3")
                回す(1)
                ' At position 2 lever 1 lands on right column 2, so 3 becomes 30, and the turn
                ' counts in left column 2, giving 10.
                Assert.Equal("30", 右())
                Assert.Equal("10", 左())
                発生(計算機.cmd右端送り, "Click")
                Assert.Equal(10, pubint_現在桁位置)
                Assert.Equal(144, 計算機.pic計算機中部.Left)
                発生(計算機.cmd右桁送り, "Click")
                ' The carriage stops at 10 and at 1, and further steps leave it there.
                Assert.Equal(10, pubint_現在桁位置)
                発生(計算機.cmd左桁送り, "Click")
                Assert.Equal(9, pubint_現在桁位置)
                発生(計算機.cmd左端送り, "Click")
                Assert.Equal(1, pubint_現在桁位置)
                Assert.Equal(808, 計算機.Width)
                Assert.Equal(0, 計算機.pic計算機中部.Left)
                発生(計算機.cmd左桁送り, "Click")
                Assert.Equal(1, pubint_現在桁位置)
            End Sub)
    End Sub

    <Fact>
    Public Sub 三つのクリアでダイヤルが0に戻る()
        計算機で(
            Sub()
                レバーを置く("35")
                回す(1)
                発生(計算機.picUClear, "Click")
                ' The upper clear zeroes every lever and upper face but leaves the right dial; the
                ' left and right clears likewise touch only their own dial.
                Assert.True(pubint_レバー値.All(Function(v) v = 0))
                Assert.Equal(92, 計算機.picレバー02.Top)
                Assert.Same(picN(1).Image, picU(2).Image)
                Assert.Equal("35", 右())
                発生(計算機.picLClear, "Click")
                Assert.Equal("0", 左())
                Assert.Equal("35", 右())
                発生(計算機.picRClear, "Click")
                Assert.Equal("0", 右())
                Assert.Same(picN(1).Image, picR(2).Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub 右から上へのムーブはキャレージの位置から移す()
        計算機で(
            Sub()
                発生(計算機.test_cmd右数値セット, "Click")
                発生(計算機.cmd右桁送り, "Click")
                発生(計算機.picRMove, "Click")
                ' With the carriage at 2, right columns 2 onward of 35187 go to levers 1 onward as
                ' 8, 1, 5, 3, 0, lever 1 at 8 × 18 + 92 with face picN(65), and the right dial is
                ' then cleared.
                Assert.Equal({8, 1, 5, 3, 0}, pubint_レバー値.Skip(1).Take(5).ToArray())
                Assert.Equal(8 * 18 + 92, 計算機.picレバー01.Top)
                Assert.Same(picN(65).Image, picU(1).Image)
                Assert.Equal("0", 右())
            End Sub)
    End Sub

    <Fact>
    Public Sub 乗除ＳＷで区分と説明と指針が替わる()
        計算機で(
            Sub()
                ドラッグ(計算機.pic乗除ＳＷ, 20)
                ' A drag of 20 from 646 ends at 666, past the middle 663 of 646 to 680, so the
                ' switch snaps to 680 and ÷; −19 from 680 ends at 661, left of the middle, and
                ' returns to 646.
                Assert.Equal(680, 計算機.pic乗除ＳＷ.Left)
                Assert.Equal("÷", pubstr_乗除区分)
                Assert.Equal("÷：商", 計算機.lbl左エリア説明.Text)
                ' The right pointer's picture switches between the blue and yellow originals with
                ' the mode.
                Assert.Same(計算機.pic青指針_原本.Image, 計算機.pic指針R.Image)
                '真ん中より左で離すとＸ側に戻る
                ドラッグ(計算機.pic乗除ＳＷ, -19)
                Assert.Equal(646, 計算機.pic乗除ＳＷ.Left)
                Assert.Equal("Ｘ", pubstr_乗除区分)
                Assert.Equal("Ｘ：乗数", 計算機.lbl左エリア説明.Text)
                Assert.Same(計算機.pic黄指針_原本.Image, 計算機.pic指針R.Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub 小数点指針と導かれる指針()
        計算機で(
            Sub()
                'Ｘ：右 ＝ 上 ＋ 左
                ドラッグ(計算機.pic指針U, -32)
                ' A 32 px drag left on the upper pointer is two columns, place 2, at (9 − 2) × 16
                ' + 469 = 581.
                Assert.Equal(2, pubint_上小数点位置)
                Assert.Equal(581, 計算機.pic指針U.Left)
                ドラッグ(計算機.pic指針L, -18)
                ' An 18 px drag snaps to one column, place 1, at (9 − 1) × 16 + 101 = 229, and in
                ' Ｘ the right place follows as 2 + 1 = 3, at (19 − 3) × 16 + 309 = 565.
                Assert.Equal(1, pubint_左小数点位置)
                Assert.Equal(229, 計算機.pic指針L.Left)
                Assert.Equal(3, pubint_右小数点位置)
                Assert.Equal(565, 計算機.pic指針R.Left)
                'Ｘでは右指針は動かない
                ドラッグ(計算機.pic指針R, -64)
                Assert.Equal(565, 計算機.pic指針R.Left)
                '÷：左 ＝ 右 － 上、目盛りの外は赤指針
                ドラッグ(計算機.pic乗除ＳＷ, 30)
                ドラッグ(計算機.pic指針R, 32)
                ' In ÷ a 32 px drag right takes the right place from 3 to 1, so the left place is
                ' 1 − 2 = −1, off its scale, and the red right-side pointer shows instead.
                Assert.Equal(1, pubint_右小数点位置)
                Assert.Equal(-1, pubint_左小数点位置)
                Assert.False(計算機.pic指針L.Visible)
                Assert.True(計算機.pic赤指針L右.Visible)
                ドラッグ(計算機.pic指針R, -32)
                ' Back at 3, the left place is 3 − 2 = 1 and the normal pointer returns at 229.
                Assert.Equal(1, pubint_左小数点位置)
                Assert.True(計算機.pic指針L.Visible)
                Assert.False(計算機.pic赤指針L右.Visible)
                Assert.Equal(229, 計算機.pic指針L.Left)
            End Sub)
    End Sub

    <Fact>
    Public Sub シフトで数字と小数点が一緒に動く()
        計算機で(
            Sub()
                発生(計算機.test_cmd右数値セット, "Click")
                発生(計算機.cmd左シフト, "Click")
                ' A left shift of 35187 gives 351870 and raises both places to 1, the right
                ' pointer at (19 − 1) × 16 + 309 = 597.
                Assert.Equal("351870", 右())
                Assert.Equal(1, pubint_右小数点位置)
                Assert.Equal(1, pubint_左小数点位置)
                Assert.Equal(597, 計算機.pic指針R.Left)
                Assert.Equal(229, 計算機.pic指針L.Left)
                発生(計算機.cmd右シフト, "Click")
                発生(計算機.cmd右シフト, "Click")
                ' Two right shifts drop the 0 and then the 7 off column 1, leaving 3518, and take
                ' the right place to −1.
                Assert.Equal("3518", 右())
                Assert.Equal(-1, pubint_右小数点位置)
                Assert.False(計算機.pic指針R.Visible)
                Assert.True(計算機.pic赤指針R右.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub 処理速度スライダーで回転が遅くなる()
        計算機で(
            Sub()
                '動かさずに離しても速度は変わらない
                マウス(計算機.pic処理速度ＳＷ, "MouseDown", 5, 5)
                マウス(計算機.pic処理速度ＳＷ, "MouseUp", 5, 5)
                ' The speed is measured from the switch's start at 646, so a press and release
                ' without moving leaves 0.
                Assert.Equal(0, pubint_処理速度)
                ドラッグ(計算機.pic処理速度ＳＷ, 50)
                Assert.Equal(680, 計算機.pic処理速度ＳＷ.Left)
                ' Dragged 50, the switch stops at its end, 680, and 680 − 646 gives 34 msec a
                ' frame.
                Assert.Equal(34, pubint_処理速度)
                'レバー1を 0 から 2 へ：17 コマ × 34 msec
                Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
                レバーを置く("2")
                回す(1)
                ' Rolling right column 1 from 0 to 2 passes frames 1 to 17, each followed by a 34
                ' msec sleep, so the turn takes at least 578 msec.
                Assert.True(sw.ElapsedMilliseconds >= 17 * 34)
                Assert.Equal("2", 右())
            End Sub)
    End Sub

    <Fact>
    Public Sub テストボタンで例題を置き右数値ボタンで置いて消す()
        計算機で(
            Sub()
                '(01) 7.1889 * 0.4736
                計算機.RadioButton1.Checked = True
                発生(計算機.cmdテスト, "Click")
                ' Problem (01) 7.1889 × 0.4736: the levers take 71889 from column 1 upward, upper
                ' place 4 at (9 − 4) × 16 + 469 = 549, left place 4 from 0.4736, right 4 + 4 = 8
                ' at (19 − 8) × 16 + 309 = 485.
                Assert.Equal({9, 8, 8, 1, 7, 0}, pubint_レバー値.Skip(1).Take(6).ToArray())
                Assert.Equal(4, pubint_上小数点位置)
                Assert.Equal(549, 計算機.pic指針U.Left)
                Assert.Equal(4, pubint_左小数点位置)
                Assert.Equal(8, pubint_右小数点位置)
                Assert.Equal(485, 計算機.pic指針R.Left)
                '(15) 203,008.343 / 825 を÷で
                ドラッグ(計算機.pic乗除ＳＷ, 30)
                計算機.RadioButton15.Checked = True
                発生(計算機.cmdテスト, "Click")
                ' Problem (15) in ÷: the dividend's digits 203008343 go on the right with place 3,
                ' the divisor 825 on the levers with place 0, and the left place is 3 − 0 = 3.
                Assert.Equal("203008343", 右())
                Assert.Equal({5, 2, 8, 0}, pubint_レバー値.Skip(1).Take(4).ToArray())
                Assert.Equal(0, pubint_上小数点位置)
                Assert.Equal(3, pubint_右小数点位置)
                Assert.Equal(3, pubint_左小数点位置)
                発生(計算機.test_cmd右数値セット, "Click")
                Assert.Equal("35187", 右())
                発生(計算機.test_cmd右数値クリア, "Click")
                Assert.Equal("0", 右())
            End Sub)
    End Sub

    <Fact>
    Public Sub 繰り上がりと20桁を越える借りと回転数の繰り上がり()
        計算機で(
            Sub()
                レバーを置く("9999")
                回す(1)
                レバーを置く("0001")
                回す(1)
                ' 9999 and then 0001 carry through four columns to 10000.
                Assert.Equal("10000", 右())
                発生(計算機.picRClear, "Click")
                発生(計算機.picLClear, "Click")
                '0 － 1 は 20 桁の 9、回転数も 10 桁の 9
                回す(1, MouseButtons.Right)
                ' From 0, a reverse turn borrows past column 20 and counts down past left column
                ' 10; a forward turn then returns both to 0 as the carries drop, and ten more
                ' turns bring each to 10.
                Assert.Equal(New String("9"c, 20), 右())
                Assert.Equal(New String("9"c, 10), 左())
                回す(1)
                Assert.Equal("0", 右())
                Assert.Equal("0", 左())
                回す(10)
                Assert.Equal("10", 左())
                Assert.Equal("10", 右())
            End Sub)
    End Sub

    <Fact>
    Public Sub 例題_81467かける4152()
        計算機で(
            Sub()
                レバーを置く("81467")
                回す(2)
                発生(計算機.cmd右桁送り, "Click")
                回す(5)
                発生(計算機.cmd右桁送り, "Click")
                回す(1)
                発生(計算機.cmd右桁送り, "Click")
                回す(4)
                ' 81467 × 4152 = 338250984, from 2 turns at position 1, 5 at 2, 1 at 3 and 4 at 4,
                ' so the left dial reads the multiplier 4152.
                Assert.Equal("338250984", 右())
                Assert.Equal("4152", 左())
            End Sub)
    End Sub

End Class
