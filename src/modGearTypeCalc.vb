Module modGearTypeCalc
    ''' <summary>
    ''' Rolling digit frames handed over by frmParts: picN(d * 8 + 1) is the face of digit d, the
    ''' seven frames after it roll the wheel towards d + 1, and picN(81) is the 0 after 9.
    ''' </summary>
    Public picN() As PictureBox
    ''' <summary>
    ''' Crank frames handed over by frmParts; the crank plays 1 to 12.
    ''' </summary>
    Public picHandle() As PictureBox
    ''' <summary>
    ''' Levers and dials of frmGearTypeCalc, filled at its load. Index n is column n, counted from
    ''' the right.
    ''' </summary>
    Public picレバー() As PictureBox
    Public picU() As PictureBox
    Public picL() As PictureBox
    Public picR() As PictureBox

    '各ダイヤルの桁ごとの数字（添字１から）
    Public pubint_現表示値U(10) As Integer
    Public pubint_新表示値U(10) As Integer
    Public pubint_現表示値L(10) As Integer
    Public pubint_新表示値L(10) As Integer
    Public pubint_レバー値(10) As Integer
    Public pubint_現表示値R(20) As Integer
    Public pubint_新表示値R(20) As Integer

    ''' <summary>
    ''' Carriage position 1 to 10: lever n stands over right column n + pubint_現在桁位置 - 1, and
    ''' the crank counts in left column pubint_現在桁位置.
    ''' </summary>
    Public pubint_現在桁位置 As Integer = 1
    '乗除区分（全角の "Ｘ" か "÷"）
    Public pubstr_乗除区分 As String = "Ｘ"

    '小数点位置（上・左：０～９、右：０～１９）
    Public pubint_上小数点位置 As Integer
    Public pubint_左小数点位置 As Integer
    Public pubint_右小数点位置 As Integer

    'ドラッグ中の座標（処理速度ＳＷは初期位置から：動かさずに離しても速度０）
    Public pubint_上小数点座標X As Integer
    Public pubint_左小数点座標X As Integer
    Public pubint_右小数点座標X As Integer
    Public pubint_乗除ＳＷ座標X As Integer
    Public pubint_処理速度ＳＷ座標X As Integer = 646
    Public pubint_StartX As Integer
    Public pubint_StartY As Integer

    '処理速度（１コマごとの待ち時間 msec：Ｈ側０～Ｌ側３４）
    Public pubint_処理速度 As Integer

    'ドラッグ中の状態（"on" / "off"）
    Public pubstr_ＳＷレバー As String = "off"
    Public pubstr_ＳＷ乗除 As String = "off"
    Public pubstr_ＳＷ処理速度 As String = "off"
    Public pubstr_ＳＷ上小数点 As String = "off"
    Public pubstr_ＳＷ左小数点 As String = "off"
    Public pubstr_ＳＷ右小数点 As String = "off"

    Public pubstr_ExePath As String
    Public pubintスクリーン高 As Integer
    Public pubintスクリーン幅 As Integer
    Public pubintスクリーン中央 As Integer

    'レバーの０の目盛りの Top と目盛りの間隔
    Private Const intレバー基準Top As Integer = 92
    Private Const intレバー間隔 As Integer = 18

    ''' <summary>
    ''' Cuts the digit strip picN0_9 (digits 0 to 9 and one more 0, 16 px each) into the 81
    ''' rolling frames, 2 px apart. The boxes are taken off frmParts, because Mono drops a
    ''' PictureBox's Image when the form that holds it is disposed.
    ''' </summary>
    Public Sub P010_回転数字初期作成処理()

        Dim bmp数字 As Bitmap = CType(frmParts.picN0_9.Image, Bitmap)

        For intコマ As Integer = 1 To 81
            picN(intコマ).Image = bmp数字.Clone(New Rectangle(0, (intコマ - 1) * 2, 11, 16), bmp数字.PixelFormat)
        Next

        'frmParts の Dispose で画像が消えないように、親から外す
        For Each pic As PictureBox In picN
            pic.Parent = Nothing
        Next
        For Each pic As PictureBox In picHandle
            pic.Parent = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Turns one dial from the old digit to the new through the frames between them, waiting
    ''' pubint_処理速度 msec a frame. The caller stores the new value.
    ''' </summary>
    Public Sub W040_数字表示処理(ByVal picダイヤル As PictureBox, ByVal int現値 As Integer, ByVal int新値 As Integer)

        Dim int方向 As Integer = 1

        If int新値 < int現値 Then int方向 = -1

        For intコマ As Integer = int現値 * 8 + 1 To int新値 * 8 + 1 Step int方向
            picダイヤル.Image = picN(intコマ).Image
            Application.DoEvents()
            Threading.Thread.Sleep(pubint_処理速度)
        Next

    End Sub

    ''' <summary>
    ''' While a lever is held, it follows the pointer between row 0 and row 9.
    ''' </summary>
    Public Sub W050_レバー_MouseMove処理(ByVal ctlレバー As Control, ByVal int桁 As Integer, ByVal intY As Integer)

        Dim intTop As Integer

        If pubstr_ＳＷレバー = "on" Then
            intTop = ctlレバー.Top + intY - pubint_StartY
            If intTop < intレバー基準Top Then intTop = intレバー基準Top
            If intTop > intレバー基準Top + 9 * intレバー間隔 Then intTop = intレバー基準Top + 9 * intレバー間隔
            ctlレバー.Top = intTop
            frmGearTypeCalc.test_lblレバーや指針の座標.Text = intTop
        End If

    End Sub

    ''' <summary>
    ''' On release the lever snaps to the nearest row, and that digit goes to the lever value and
    ''' the upper dial.
    ''' </summary>
    Public Sub W060_レバー_MouseUp処理(ByVal ctlレバー As Control, ByVal int桁 As Integer)

        Dim int目盛 As Integer

        int目盛 = CInt((ctlレバー.Top - intレバー基準Top) / intレバー間隔)

        W030_レバーセット処理(ctlレバー, int桁, int目盛)
        picU(int桁).Image = picN(int目盛 * 8 + 1).Image

        pubstr_ＳＷレバー = "off"

    End Sub

    'レバーを０の目盛りに戻す（値は呼び出し元で戻す）
    Public Sub W020_レバー戻し処理(ByVal ctlレバー As Control)
        ctlレバー.Top = intレバー基準Top
    End Sub

    'レバーを数字の目盛りに置き、レバー値を設定する
    Public Sub W030_レバーセット処理(ByVal ctlレバー As Control, ByVal int桁 As Integer, ByVal int数字 As Integer)
        ctlレバー.Top = int数字 * intレバー間隔 + intレバー基準Top
        pubint_レバー値(int桁) = int数字
    End Sub

    '乗算：右の小数位置 ＝ 上 ＋ 左
    Public Sub W090_乗算の小数点設定処理()
        pubint_右小数点位置 = pubint_上小数点位置 + pubint_左小数点位置
    End Sub

    '除算：左の小数位置 ＝ 右 － 上
    Public Sub W100_除算の小数点設定処理()
        pubint_左小数点位置 = pubint_右小数点位置 - pubint_上小数点位置
    End Sub

    ''' <summary>
    ''' Shifts every right-dial digit one column left; column 1 becomes 0 and column 20's digit
    ''' drops off. The right and left decimal places follow, so the value stays.
    ''' </summary>
    Public Sub W110_右ダイヤルの１桁左シフト処理(ByVal strMarker As String)

        For int桁 As Integer = 20 To 2 Step -1
            pubint_新表示値R(int桁) = pubint_現表示値R(int桁 - 1)
        Next
        pubint_新表示値R(1) = 0

        For int桁 As Integer = 1 To 20
            W040_数字表示処理(picR(int桁), pubint_現表示値R(int桁), pubint_新表示値R(int桁))
            pubint_現表示値R(int桁) = pubint_新表示値R(int桁)
        Next

        pubint_右小数点位置 += 1
        pubint_左小数点位置 += 1
        W130_右指針表示処理()
        W140_左指針表示処理()

    End Sub

    ''' <summary>
    ''' Shifts every right-dial digit one column right; column 20 becomes 0 and column 1's digit
    ''' drops off. The right and left decimal places follow, so the value stays.
    ''' </summary>
    Public Sub W120_右ダイヤルの１桁右シフト処理(ByVal strMarker As String)

        For int桁 As Integer = 1 To 19
            pubint_新表示値R(int桁) = pubint_現表示値R(int桁 + 1)
        Next
        pubint_新表示値R(20) = 0

        For int桁 As Integer = 1 To 20
            W040_数字表示処理(picR(int桁), pubint_現表示値R(int桁), pubint_新表示値R(int桁))
            pubint_現表示値R(int桁) = pubint_新表示値R(int桁)
        Next

        pubint_右小数点位置 -= 1
        pubint_左小数点位置 -= 1
        W130_右指針表示処理()
        W140_左指針表示処理()

    End Sub

    ''' <summary>
    ''' Puts the right pointer on its place; a place off the 0 to 19 scale shows the red pointer on
    ''' that side instead.
    ''' </summary>
    Public Sub W130_右指針表示処理()
        With frmGearTypeCalc
            .pic指針R.Left = (19 - pubint_右小数点位置) * 16 + 309 + .pic計算機中部.Left
            .pic指針R.Visible = (pubint_右小数点位置 >= 0 And pubint_右小数点位置 <= 19)
            .pic赤指針R左.Visible = (pubint_右小数点位置 > 19)
            .pic赤指針R右.Visible = (pubint_右小数点位置 < 0)
        End With
    End Sub

    '左指針の表示（０～９の外は赤指針）
    Public Sub W140_左指針表示処理()
        With frmGearTypeCalc
            .pic指針L.Left = (9 - pubint_左小数点位置) * 16 + 101 + .pic計算機中部.Left
            .pic指針L.Visible = (pubint_左小数点位置 >= 0 And pubint_左小数点位置 <= 9)
            .pic赤指針L左.Visible = (pubint_左小数点位置 > 9)
            .pic赤指針L右.Visible = (pubint_左小数点位置 < 0)
        End With
    End Sub

    ''' <summary>
    ''' The revolution counter: the left column at the carriage counts one turn, "加算" and "除算"
    ''' up, "減算" down, carrying into the higher columns; past column 10 the carry drops.
    ''' </summary>
    Public Sub W150_回転と回転結果の表示処理(ByVal str区分 As String)

        Dim int繰上 As Integer = 1

        If str区分 = "減算" Then int繰上 = -1

        For int桁 As Integer = pubint_現在桁位置 To 10
            pubint_新表示値L(int桁) = pubint_現表示値L(int桁) + int繰上
            int繰上 = 0
            If pubint_新表示値L(int桁) > 9 Then pubint_新表示値L(int桁) -= 10 : int繰上 = 1
            If pubint_新表示値L(int桁) < 0 Then pubint_新表示値L(int桁) += 10 : int繰上 = -1

            W040_数字表示処理(picL(int桁), pubint_現表示値L(int桁), pubint_新表示値L(int桁))
            pubint_現表示値L(int桁) = pubint_新表示値L(int桁)
            If int繰上 = 0 Then Exit For
        Next

    End Sub

    ''' <summary>
    ''' One crank turn on the right dial: "加算" adds, "減算" subtracts the levers' number, lever n
    ''' on column n + pubint_現在桁位置 - 1, carrying or borrowing up to column 20, past which the
    ''' carry drops (0 - 1 leaves twenty 9s).
    ''' </summary>
    Public Sub W160_計算と計算結果の表示処理(ByVal str区分 As String)

        Dim int符号 As Integer = 1
        Dim int繰上 As Integer = 0
        Dim intレバー As Integer

        If str区分 = "減算" Then int符号 = -1

        For int桁 As Integer = 1 To 20
            pubint_新表示値R(int桁) = pubint_現表示値R(int桁) + int繰上
            intレバー = int桁 - pubint_現在桁位置 + 1
            If intレバー >= 1 And intレバー <= 10 Then
                pubint_新表示値R(int桁) += int符号 * pubint_レバー値(intレバー)
            End If
            int繰上 = 0
            If pubint_新表示値R(int桁) > 9 Then pubint_新表示値R(int桁) -= 10 : int繰上 = 1
            If pubint_新表示値R(int桁) < 0 Then pubint_新表示値R(int桁) += 10 : int繰上 = -1

            W040_数字表示処理(picR(int桁), pubint_現表示値R(int桁), pubint_新表示値R(int桁))
            pubint_現表示値R(int桁) = pubint_新表示値R(int桁)
        Next

    End Sub

    'サウンド・チェックがＯＮのとき、音を鳴らす
    Public Sub W910_サウンド_ＳＷ_再生処理()
        If frmGearTypeCalc.chkSound.Checked = True Then My.Computer.Audio.Play(My.Resources.ＳＷ, AudioPlayMode.WaitToComplete)
    End Sub

    Public Sub W930_サウンド_シャッ_再生処理()
        If frmGearTypeCalc.chkSound.Checked = True Then My.Computer.Audio.Play(My.Resources.シャッ, AudioPlayMode.WaitToComplete)
    End Sub

    Public Sub W950_サウンド_チョッ_再生処理()
        If frmGearTypeCalc.chkSound.Checked = True Then My.Computer.Audio.Play(My.Resources.チョッ, AudioPlayMode.WaitToComplete)
    End Sub

    ''' <summary>
    ''' Sets the operands of the checked sample problem (hidden RadioButton1 to 20) as a user would
    ''' before cranking. "*": the first factor on the levers, the upper pointer at its decimals and
    ''' the left pointer at the second factor's. "/": the dividend on the right dial from column 1
    ''' with the right pointer at its decimals, the divisor on the levers with the upper pointer at
    ''' its decimals. The derived pointer then follows the mode.
    ''' </summary>
    Public Sub Z010_テスト_数値セット()

        Dim str問題 As String = ""
        Dim str項() As String
        Dim strレバー As String
        Dim str右 As String
        Dim int数字 As Integer

        For Each ctl As Control In frmGearTypeCalc.Controls
            If TypeOf ctl Is RadioButton AndAlso CType(ctl, RadioButton).Checked Then str問題 = ctl.Text
        Next

        '「(15)     203,008.343 /     825     =      246.071」から２つの数を取り出す
        str問題 = Mid(str問題, InStr(str問題, ")") + 1)
        str問題 = Left(str問題, InStr(str問題, "=") - 1).Replace(",", "")
        If InStr(str問題, "*") > 0 Then
            str項 = str問題.Split("*"c)
            strレバー = Trim(str項(0))
            pubint_左小数点位置 = Z020_小数桁数(Trim(str項(1)))
        Else
            str項 = str問題.Split("/"c)
            strレバー = Trim(str項(1))
            str右 = Trim(str項(0))
            pubint_右小数点位置 = Z020_小数桁数(str右)
            str右 = str右.Replace(".", "").PadLeft(20, "0"c)
            For int桁 As Integer = 1 To 20
                int数字 = Val(Mid(str右, 21 - int桁, 1))
                W040_数字表示処理(picR(int桁), pubint_現表示値R(int桁), int数字)
                pubint_現表示値R(int桁) = int数字
            Next
        End If

        'レバーと上ダイヤル、上の小数点
        pubint_上小数点位置 = Z020_小数桁数(strレバー)
        frmGearTypeCalc.pic指針U.Left = (9 - pubint_上小数点位置) * 16 + 469
        strレバー = strレバー.Replace(".", "").PadLeft(10, "0"c)
        For int桁 As Integer = 1 To 10
            int数字 = Val(Mid(strレバー, 11 - int桁, 1))
            W040_数字表示処理(picU(int桁), pubint_レバー値(int桁), int数字)
            W030_レバーセット処理(picレバー(int桁), int桁, int数字)
            pubint_現表示値U(int桁) = int数字
        Next

        '乗除区分に従って、残りの小数点を決めて指針を表示する
        If pubstr_乗除区分 = "Ｘ" Then
            W090_乗算の小数点設定処理()
        Else
            W100_除算の小数点設定処理()
        End If
        W130_右指針表示処理()
        W140_左指針表示処理()

    End Sub

    '数字の文字列の小数桁数
    Private Function Z020_小数桁数(ByVal str数 As String) As Integer
        If InStr(str数, ".") = 0 Then Return 0
        Return Len(str数) - InStr(str数, ".")
    End Function

End Module
