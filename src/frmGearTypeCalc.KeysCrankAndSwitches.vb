' Handles the clicks and drags on the keys, crank handle, carriage buttons and slide switches of
' the gear-type calculator form. Each handler animates its picture control with
' Application.DoEvents and short Thread.Sleep pauses. It then updates state that the whole partial
' class shares: the per-digit arrays for the upper, left and right rows, the carriage position
' pubint_現在桁位置, the mode string pubstr_乗除区分 and the decimal-pointer coordinates. The drag handlers
' need the order MouseDown, MouseMove, MouseUp: MouseDown sets an "on" flag and records the grab
' point, MouseMove moves the control only while that flag is "on", and MouseUp snaps the control
' and sets the flag back to "off".
Partial Public Class frmGearTypeCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the upper row. The key dips and returns before any digit changes. Then each of
    ''' positions 1 to 10 is driven to 0 through the lever and digit routines, and pubint_レバー値 and
    ''' pubint_現表示値U are reset to match.
    ''' </summary>
    Private Sub picUClear_Click(sender As System.Object, e As System.EventArgs) Handles picUClear.Click

        Dim _val As Double
        Dim int_Top As Integer
        Dim int_Height As Integer = 20
        Dim int_loop As Integer
        Dim int_LenSum As Integer
        Dim int_Current As Integer
        Dim Duration As Integer
        Dim str_1st As String
        Dim str_値 As String
        Dim arry_表示値(0 To 21) As String


        int_LenSum = 0
        int_Current = 0
        Duration = 10


        str_1st = "1st"

        '■指定の高さだけ上がりきったら、下がって、停止
        int_Top = picUClear.Top
        ' Raising Top moves the key down 20 pixels, one pixel every 10 ms. DoEvents lets the form
        ' repaint between steps, so the dip and the return loop together animate for about 0.4 s.
        For int_loop = int_Top To int_Top + int_Height
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picUClear.Top = int_loop
        Next
        For int_loop = int_Top + int_Height To int_Top Step -1
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picUClear.Top = int_loop
        Next

        _val = 0

        ' Str(0) gives " 0", with a leading space for the sign, so Trim leaves "0" and int_LenSum
        ' becomes 1.
        str_値 = Trim(Str(_val))

        int_LenSum = Len(str_値)

        '■全てのレバー位置を一旦 0 に設定する
        For int_loop = 1 To 10
            arry_表示値(int_loop) = "0"
        Next

        '■左から入力された値を右から一文字づつに分解して、分解値を配列に格納する、
        For int_loop = int_LenSum To 1 Step -1
            ' Digits are stored from the rightmost character upward, starting at index 1. For "0"
            ' only index 1 is written, and indexes 2 to 10 keep the "0" set in the loop above.
            int_Current += 1
            arry_表示値(int_Current) = Mid(str_値, int_loop, 1)

        Next

        For int_loop = 1 To 10
            '■ 初回の動作として、シャッと小さな音を入れる
            If str_1st = "1st" And pubint_レバー値(int_loop) > 0 Then
                ' Only the first position whose lever value is above zero plays the sound.
                ' Switching str_1st to "2nd" keeps every later position silent, and if all
                ' positions are already 0 no sound plays.
                W930_サウンド_シャッ_再生処理()
                str_1st = "2nd"
            End If

            '■値を設定していく
            W020_レバー戻し処理(picレバー(int_loop))
            '現指針が小数点の右か左かを判定して適切な個所に指針を移動する
            W040_数字表示処理(picU(int_loop), pubint_レバー値(int_loop), Val(arry_表示値(int_loop)))
            ' The stored value is overwritten only after W040 has received it as its second
            ' argument, so W040 gets both the old digit and the new one.
            pubint_レバー値(int_loop) = Val(arry_表示値(int_loop))
            pubint_現表示値U(int_loop) = Val(arry_表示値(int_loop))
        Next


    End Sub

    ''' <summary>
    ''' Clears positions 1 to 10 of the left row in pubint_現表示値L. Unlike the upper clear, the key
    ''' stays down while the digits reset and returns only afterwards, and no lever pictures are
    ''' touched.
    ''' </summary>
    Private Sub picLClear_Click(sender As System.Object, e As System.EventArgs) Handles picLClear.Click

        Dim _val As Double
        Dim int_Top As Integer
        Dim int_Height As Integer = 20
        Dim int_loop As Integer
        Dim int_LenSum As Integer
        Dim int_Current As Integer
        Dim Duration As Integer
        Dim str_1st As String
        Dim str_値 As String
        Dim arry_表示値(0 To 21) As String


        int_LenSum = 0
        int_Current = 0
        Duration = 10


        str_1st = "1st"

        '■指定の高さだけ上がりきったら、下がって、停止
        int_Top = picLClear.Top
        For int_loop = int_Top To int_Top + int_Height
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picLClear.Top = int_loop
        Next

        _val = 0

        str_値 = Trim(Str(_val))

        int_LenSum = Len(str_値)

        '■全てのレバー位置を一旦 0 に設定する
        For int_loop = 1 To 10
            arry_表示値(int_loop) = "0"
        Next

        '■左から入力された値を右から一文字づつに分解して、分解値を配列に格納する、
        For int_loop = int_LenSum To 1 Step -1
            int_Current += 1
            arry_表示値(int_Current) = Mid(str_値, int_loop, 1)

        Next

        For int_loop = 1 To 10
            '■ 初回の動作として、シャッと小さな音を入れる
            If str_1st = "1st" And pubint_現表示値L(int_loop) > 0 Then
                W930_サウンド_シャッ_再生処理()
                str_1st = "2nd"
            End If

            '■値を設定していく
            W040_数字表示処理(picL(int_loop), pubint_現表示値L(int_loop), Val(arry_表示値(int_loop)))
            pubint_現表示値L(int_loop) = Val(arry_表示値(int_loop))

        Next

        ' This return trip runs after the digits are reset, so the key stays down for the whole
        ' clear.
        For int_loop = int_Top + int_Height To int_Top Step -1
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picLClear.Top = int_loop
        Next

    End Sub
    ''' <summary>
    ''' Follows the same sequence as the left clear, but covers 20 positions of the right row in
    ''' pubint_現表示値R, which is why both loops run to 20.
    ''' </summary>
    Private Sub picRClear_Click(sender As System.Object, e As System.EventArgs) Handles picRClear.Click

        Dim _val As Double
        Dim int_Top As Integer
        Dim int_Height As Integer = 20
        Dim int_loop As Integer
        Dim int_LenSum As Integer
        Dim int_Current As Integer
        Dim Duration As Integer
        Dim str_1st As String
        Dim str_値 As String
        Dim arry_表示値(0 To 21) As String


        int_LenSum = 0
        int_Current = 0
        Duration = 10


        str_1st = "1st"

        '＜＜＜ 指定の高さだけ上がりきったら、下がって、停止 ＞＞＞
        int_Top = picRClear.Top
        For int_loop = int_Top To int_Top + int_Height
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picRClear.Top = int_loop
        Next

        _val = 0

        str_値 = Trim(Str(_val))

        int_LenSum = Len(str_値)

        '■全てのレバー位置を一旦 0 に設定する
        For int_loop = 1 To 20
            arry_表示値(int_loop) = "0"
        Next

        '■左から入力された値を右から一文字づつに分解して、分解値を配列に格納する、
        For int_loop = int_LenSum To 1 Step -1
            int_Current += 1
            arry_表示値(int_Current) = Mid(str_値, int_loop, 1)

        Next


        For int_loop = 1 To 20

            '■ 初回の動作として、シャッと小さな音を入れる
            If str_1st = "1st" And pubint_現表示値R(int_loop) > 0 Then
                W930_サウンド_シャッ_再生処理()
                str_1st = "2nd"
            End If

            '■値を設定していく
            W040_数字表示処理(picR(int_loop), pubint_現表示値R(int_loop), Val(arry_表示値(int_loop)))
            pubint_現表示値R(int_loop) = Val(arry_表示値(int_loop))
        Next

        For int_loop = int_Top + int_Height To int_Top Step -1
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picRClear.Top = int_loop
        Next

    End Sub

    ''' <summary>
    ''' Copies the right row into the upper row at the current carriage offset, then clears the
    ''' right row. Upper position n takes right index n + pubint_現在桁位置 - 1. With the carriage at 3,
    ''' upper positions 1 to 10 take right positions 3 to 12; with the carriage at 10 they take 10
    ''' to 19.
    ''' </summary>
    Private Sub picRMove_Click(sender As System.Object, e As System.EventArgs) Handles picRMove.Click

        Dim int_Top As Integer
        Dim int_Height As Integer = 20
        Dim int_loop As Integer
        Dim int_LenSum As Integer
        Dim int_Current As Integer
        Dim Duration As Integer
        Dim str_1st As String
        Dim arry_表示値(0 To 21) As String


        int_LenSum = 0
        int_Current = 0

        Duration = 10

        str_1st = "1st"

        '■指定の高さだけ上がりきったら、下がって、停止
        int_Top = picRMove.Top
        For int_loop = int_Top To int_Top + int_Height
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picRMove.Top = int_loop
        Next

        For int_loop = 1 To 10
            '■ 初回の動作として、シャッと小さな音を入れる
            If str_1st = "1st" And pubint_現表示値U(int_loop) > 0 Then
                W930_サウンド_シャッ_再生処理()
                str_1st = "2nd"
            End If

            ' W030 receives the lever picture, its position and the new value. W040 receives the
            ' old upper value, which two lines down is overwritten with the copied right digit.
            W030_レバーセット処理(picレバー(int_loop), int_loop, pubint_現表示値R(int_loop + pubint_現在桁位置 - 1))
            W040_数字表示処理(picU(int_loop), pubint_現表示値U(int_loop), pubint_現表示値R(int_loop + pubint_現在桁位置 - 1))
            pubint_現表示値U(int_loop) = pubint_現表示値R(int_loop + pubint_現在桁位置 - 1)

        Next

        ' These two DoEvents calls let pending repaints of the upper row run before the right row
        ' starts resetting.
        Application.DoEvents()
        Application.DoEvents()

        ' str_1st is not reset here, so if the upper loop already played the sound, the right-row
        ' reset stays silent. All 20 right positions end at 0.
        For int_loop = 1 To 20
            '■ 初回の動作として、シャッと小さな音を入れる
            If str_1st = "1st" And pubint_現表示値R(int_loop) > 0 Then
                W930_サウンド_シャッ_再生処理()
                str_1st = "2nd"
            End If

            W040_数字表示処理(picR(int_loop), pubint_現表示値R(int_loop), 0)
            pubint_現表示値R(int_loop) = 0
        Next


        For int_loop = int_Top + int_Height To int_Top Step -1
            Application.DoEvents()
            Threading.Thread.Sleep(Duration)
            picRMove.Top = int_loop
        Next

    End Sub

    ''' <summary>
    ''' The crank reacts only inside the grip area. Because the comparisons are strict, that area is
    ''' X 61 to 87 and Y 1 to 25 in the picture's own coordinates; clicks elsewhere do nothing.
    ''' </summary>
    Private Sub picハンドル_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picハンドル.MouseClick

        Dim int_loop As Integer

        If e.X > 60 And e.X < 88 And e.Y > 0 And e.Y < 26 Then

            ' Disabling the handle during the frame animation stops the DoEvents calls from
            ' delivering another click into this handler before the turn finishes. The handle is
            ' enabled again after either branch.
            picハンドル.Enabled = False

            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left
                    ' A left click plays frames 2 to 12 and then frame 1 for step 13, so a forward
                    ' turn ends on the starting frame, at 30 ms per frame.
                    For int_loop = 2 To 13
                        If int_loop = 13 Then
                            picハンドル.Image = picHandle(1).Image
                        Else
                            picハンドル.Image = picHandle(int_loop).Image
                        End If
                        Application.DoEvents()
                        Threading.Thread.Sleep(30)
                    Next

                    W930_サウンド_シャッ_再生処理()

                    ' In division mode a left turn is passed to W150 as "減算"; in any other mode it
                    ' is passed as "加算". W160 always receives the direction of the button that was
                    ' clicked, whatever the mode.
                    Select Case pubstr_乗除区分
                        Case "÷"
                            W150_回転と回転結果の表示処理("減算")
                        Case Else
                            W150_回転と回転結果の表示処理("加算")
                    End Select
                    W160_計算と計算結果の表示処理("加算")

                Case Windows.Forms.MouseButtons.Right
                    ' A right click plays frames 12 down to 1, the reverse order, and also ends on
                    ' frame 1. In division mode W150 then gets "除算"; otherwise it gets "減算".
                    For int_loop = 12 To 1 Step -1
                        picハンドル.Image = picHandle(int_loop).Image
                        Application.DoEvents()
                        Threading.Thread.Sleep(30)
                    Next

                    W930_サウンド_シャッ_再生処理()

                    Select Case pubstr_乗除区分
                        Case "÷"
                            W150_回転と回転結果の表示処理("除算")
                        Case Else
                            W150_回転と回転結果の表示処理("減算")
                    End Select
                    W160_計算と計算結果の表示処理("減算")
            End Select

            picハンドル.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Shows the mouse coordinates in the test labels. It uses the same grip rectangle as the click
    ''' handler to switch to a hand cursor, so the cursor hint covers exactly the clickable area.
    ''' </summary>
    Private Sub picハンドル_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picハンドル.MouseMove
        test_lblＸ座標.Text = e.X
        test_lblＹ座標.Text = e.Y

        If e.X > 60 And e.X < 88 And e.Y > 0 And e.Y < 26 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shifts the carriage one digit left. The position stays within 1 to 10, and each step moves
    ''' every control in MyControls by 16 pixels. The form width becomes 808 plus 16 for each step
    ''' above 1, for example 808 at position 1 and 856 at position 4.
    ''' </summary>
    Private Sub cmd左桁送り_Click(sender As System.Object, e As System.EventArgs) Handles cmd左桁送り.Click

        Dim CurCtrl As Control

        If pubint_現在桁位置 <= 1 Then Exit Sub

        pubint_現在桁位置 = pubint_現在桁位置 - 1

        For Each CurCtrl In MyControls
            CurCtrl.Left = CurCtrl.Left - 16

        Next

        Me.Width = 808 + (pubint_現在桁位置 - 1) * 16
        Application.DoEvents()

        W950_サウンド_チョッ_再生処理()

        Cursor.Position = New Point(Cursor.Position.X - cmd左桁送り.Height / 2, Cursor.Position.Y)

    End Sub
    ''' <summary>
    ''' Mirrors the left shift: the position rises by one up to 10, and the controls move 16 pixels
    ''' right.
    ''' </summary>
    Private Sub cmd右桁送り_Click(sender As System.Object, e As System.EventArgs) Handles cmd右桁送り.Click

        Dim CurCtrl As Control

        If pubint_現在桁位置 >= 10 Then Exit Sub

        pubint_現在桁位置 = pubint_現在桁位置 + 1

        For Each CurCtrl In MyControls
            CurCtrl.Left = CurCtrl.Left + 16
        Next

        Me.Width = 808 + (pubint_現在桁位置 - 1) * 16
        Application.DoEvents()

        W950_サウンド_チョッ_再生処理()

        Cursor.Position = New Point(Cursor.Position.X + cmd左桁送り.Height / 2, Cursor.Position.Y)

    End Sub

    ''' <summary>
    ''' Jumps straight to position 10 in one move. int_Def is the remaining distance, so from
    ''' position 7 it is 3, every control shifts 48 pixels at once, and the width becomes 808 + 9 *
    ''' 16 = 952.
    ''' </summary>
    Private Sub cmd右端送り_Click(sender As System.Object, e As System.EventArgs) Handles cmd右端送り.Click

        Dim CurCtrl As Control
        Dim int_Def As Integer

        If pubint_現在桁位置 >= 10 Then Exit Sub

        int_Def = 10 - pubint_現在桁位置

        pubint_現在桁位置 = pubint_現在桁位置 + int_Def

        For Each CurCtrl In MyControls
            CurCtrl.Left = CurCtrl.Left + 16 * int_Def
        Next

        Me.Width = 808 + (pubint_現在桁位置 - 1) * 16
        Application.DoEvents()

        W950_サウンド_チョッ_再生処理()

    End Sub

    ''' <summary>
    ''' Jumps back to position 1. From position 7, int_Def is 6, the controls shift 96 pixels left
    ''' and the width returns to 808.
    ''' </summary>
    Private Sub cmd左端送り_Click(sender As System.Object, e As System.EventArgs) Handles cmd左端送り.Click

        Dim CurCtrl As Control
        Dim int_Def As Integer

        If pubint_現在桁位置 <= 1 Then Exit Sub

        int_Def = pubint_現在桁位置 - 1

        pubint_現在桁位置 = pubint_現在桁位置 - int_Def

        For Each CurCtrl In MyControls
            CurCtrl.Left = CurCtrl.Left - 16 * int_Def
        Next

        Me.Width = 808 + (pubint_現在桁位置 - 1) * 16
        Application.DoEvents()

        W950_サウンド_チョッ_再生処理()

    End Sub


    ''' <summary>
    ''' Starts the mode-switch drag and records where inside the switch it was grabbed, so MouseMove
    ''' can keep that grab offset.
    ''' </summary>
    Private Sub pic乗除ＳＷ_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic乗除ＳＷ.MouseDown
        pubstr_ＳＷ乗除 = "on"
        pubint_StartX = e.X
    End Sub

    Private Sub pic乗除ＳＷ_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic乗除ＳＷ.MouseMove
        Dim intMinX As Integer = 646
        Dim intMaxX As Integer = 680

        If pubstr_ＳＷ乗除 = "on" Then
            ' The new Left is the current Left plus how far the mouse has moved from the grab
            ' point, clamped to 646 through 680. The result is kept in pubint_乗除ＳＷ座標X for MouseUp
            ' to read.
            pubint_乗除ＳＷ座標X = pic乗除ＳＷ.Left + e.X - pubint_StartX
            If pubint_乗除ＳＷ座標X > intMaxX Then pubint_乗除ＳＷ座標X = intMaxX
            If pubint_乗除ＳＷ座標X < intMinX Then pubint_乗除ＳＷ座標X = intMinX
            pic乗除ＳＷ.Left = pubint_乗除ＳＷ座標X
            test_lblレバーや指針の座標.Text = pubint_乗除ＳＷ座標X
        End If

    End Sub

    Private Sub pic乗除ＳＷ_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic乗除ＳＷ.MouseUp

        Dim intMinX As Integer = 646
        Dim intMaxX As Integer = 680
        Dim intLoop As Integer

        ' Positions 646 to 664 snap left and select multiplication "Ｘ"; 665 to 680 snap right and
        ' select division "÷". Each snap steps one pixel at a time with Refresh, so the slide is
        ' drawn. The switch sound plays only when the mode actually changes. A stored value
        ' outside 646 to 680 matches neither case and leaves the mode unchanged.
        Select Case pubint_乗除ＳＷ座標X
            Case intMinX To 664
                For intLoop = pubint_乗除ＳＷ座標X To intMinX Step -1
                    pic乗除ＳＷ.Left = intLoop
                    pic乗除ＳＷ.Refresh()
                Next
                ' The yellow and blue pointer images trade places between the right and left
                ' pointers when the mode changes.
                pic指針R.Image = pic黄指針_原本.Image
                pic指針L.Image = pic青指針_原本.Image
                If pubstr_乗除区分 = "÷" Then
                    W910_サウンド_ＳＷ_再生処理()
                End If
                pubstr_乗除区分 = "Ｘ"
                lbl上エリア説明.Text = "＋：加数　－：減数　Ｘ：被乗数"
                lbl左エリア説明.Text = "Ｘ：乗数"
                lbl右エリア説明.Text = "＋：和　－：差　Ｘ：積"
            Case 665 To intMaxX
                For intLoop = pubint_乗除ＳＷ座標X To intMaxX
                    pic乗除ＳＷ.Left = intLoop
                    pic乗除ＳＷ.Refresh()
                Next
                pic指針R.Image = pic青指針_原本.Image
                pic指針L.Image = pic黄指針_原本.Image
                If pubstr_乗除区分 = "Ｘ" Then
                    W910_サウンド_ＳＷ_再生処理()
                End If
                pubstr_乗除区分 = "÷"
                lbl上エリア説明.Text = "＋：加数　－：減数　÷：除数"
                lbl左エリア説明.Text = "÷：商"
                lbl右エリア説明.Text = "＋：和　－：差　÷：被除数（余り）"
        End Select

        '■上下の指針位置が入れ替わっている場合は、左指針方向を正しくして、乗算の小数位置に合わせる

        Select Case pubstr_乗除区分
            ' Both decimal-setting routines run in either mode, but the routine for the active
            ' mode runs first.
            Case "Ｘ"
                W090_乗算の小数点設定処理()
                W100_除算の小数点設定処理()
            Case "÷"
                W100_除算の小数点設定処理()
                W090_乗算の小数点設定処理()
        End Select

        ' Setting the flag to "off" ends the drag, and MouseMove ignores further events until the
        ' next MouseDown.
        pubstr_ＳＷ乗除 = "off"
    End Sub

    ''' <summary>
    ''' The speed switch uses the same drag scheme and the same 646 to 680 range as the mode switch.
    ''' </summary>
    Private Sub pic処理速度ＳＷ_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic処理速度ＳＷ.MouseDown
        pubstr_ＳＷ処理速度 = "on"
        pubint_StartX = e.X
    End Sub

    Private Sub pic処理速度ＳＷ_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic処理速度ＳＷ.MouseMove
        Dim intMinX As Integer = 646
        Dim intMaxX As Integer = 680

        If pubstr_ＳＷ処理速度 = "on" Then
            pubint_処理速度ＳＷ座標X = pic処理速度ＳＷ.Left + e.X - pubint_StartX
            If pubint_処理速度ＳＷ座標X > intMaxX Then pubint_処理速度ＳＷ座標X = intMaxX
            If pubint_処理速度ＳＷ座標X < intMinX Then pubint_処理速度ＳＷ座標X = intMinX
            pic処理速度ＳＷ.Left = pubint_処理速度ＳＷ座標X
            test_lblレバーや指針の座標.Text = pubint_処理速度ＳＷ座標X
        End If
    End Sub

    Private Sub pic処理速度ＳＷ_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic処理速度ＳＷ.MouseUp
        Dim intMinX As Integer = 646
        ' Speed is the distance from the left end, from 0 to 34; a switch released at 660 gives
        ' 14. The switch is not snapped, so any pixel position in the range is kept as the speed.
        pubint_処理速度 = pubint_処理速度ＳＷ座標X - intMinX
        pubstr_ＳＷ処理速度 = "off"
    End Sub

    Private Sub pic指針U_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic指針U.MouseDown
        pubstr_ＳＷ上小数点 = "on"
        pubint_StartX = e.X
    End Sub

    Private Sub pic指針U_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic指針U.MouseMove
        Dim intMinX As Integer = 469
        Dim intMaxX As Integer = 613

        If pubstr_ＳＷ上小数点 = "on" Then
            ' Clamped to 469 through 613, a span of exactly nine 16-pixel digit steps.
            pubint_上小数点座標X = pic指針U.Left + e.X - pubint_StartX
            If pubint_上小数点座標X > intMaxX Then pubint_上小数点座標X = intMaxX
            If pubint_上小数点座標X < intMinX Then pubint_上小数点座標X = intMinX
            pic指針U.Left = pubint_上小数点座標X
            test_lblレバーや指針の座標.Text = pubint_上小数点座標X
        End If
    End Sub

    Private Sub pic指針U_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic指針U.MouseUp
        Dim intMinX As Integer = 469

        ' Each 16-pixel band maps to a decimal place, from 9 at the left end to 0 at the right
        ' end; the two end bands are half width. For example, X = 530 falls in 526 to 541 and
        ' gives place 5, and the next step snaps the pointer to (9 - 5) * 16 + 469 = 533.
        Select Case pubint_上小数点座標X
            '小数位置番号：0～9
            ' 6 0 . 0 1

            Case intMinX To 477
                pubint_上小数点位置 = 9
            Case 478 To 493
                pubint_上小数点位置 = 8
            Case 494 To 509
                pubint_上小数点位置 = 7
            Case 510 To 525
                pubint_上小数点位置 = 6
            Case 526 To 541
                pubint_上小数点位置 = 5
            Case 542 To 557
                pubint_上小数点位置 = 4
            Case 558 To 573
                pubint_上小数点位置 = 3
            Case 574 To 589
                pubint_上小数点位置 = 2
            Case 590 To 605
                pubint_上小数点位置 = 1
            Case 606 To 613
                pubint_上小数点位置 = 0
        End Select

        '■小数点の指針を移動する
        pic指針U.Left = (9 - pubint_上小数点位置) * 16 + intMinX


        '■上下の指針位置が入れ替わっている場合は、左指針方向を正しくして、乗算の小数位置に合わせる

        Select Case pubstr_乗除区分
            ' In multiplication the order is the multiplication setting, the division setting,
            ' then the right and left pointers. Division reverses each pair, so the active mode's
            ' routines run first.
            Case "Ｘ"
                W090_乗算の小数点設定処理()
                W100_除算の小数点設定処理()
                W130_右指針表示処理()
                W140_左指針表示処理()

            Case "÷"
                W100_除算の小数点設定処理()
                W090_乗算の小数点設定処理()
                W140_左指針表示処理()
                W130_右指針表示処理()

        End Select

        pubstr_ＳＷ上小数点 = "off"


    End Sub

    ''' <summary>
    ''' The right decimal pointer can be dragged only in division mode. In multiplication the flag
    ''' is set to "off", so MouseMove ignores the drag.
    ''' </summary>
    Private Sub pic指針R_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic指針R.MouseDown


        Select Case pubstr_乗除区分
            Case "Ｘ"
                pubstr_ＳＷ右小数点 = "off"
            Case "÷"
                pubstr_ＳＷ右小数点 = "on"
        End Select

        pubint_StartX = e.X
    End Sub

    Private Sub pic指針R_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pic指針R.MouseMove
        ' Both limits are offset by pic計算機中部.Left, so the allowed range of 309 to 613 moves with
        ' that control's horizontal position.
        Dim intMinX As Integer = 309 + pic計算機中部.Left
        Dim intMaxX As Integer = 613 + pic計算機中部.Left

        If pubstr_ＳＷ右小数点 = "on" Then
            pubint_右小数点座標X = pic指針R.Left + e.X - pubint_StartX
            If pubint_右小数点座標X > intMaxX Then pubint_右小数点座標X = intMaxX
            If pubint_右小数点座標X < intMinX Then pubint_右小数点座標X = intMinX
            pic指針R.Left = pubint_右小数点座標X
            test_lblレバーや指針の座標.Text = pubint_右小数点座標X
        End If
    End Sub

End Class
