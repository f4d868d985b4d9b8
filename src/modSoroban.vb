''' <summary>
''' Keeps the state of an on-screen abacus with fifteen digit columns and turns mouse clicks into
''' bead moves. Each column's digit lives in int値 and is shown by copying one of the digit images in
''' pic珠 into that column's PictureBox in pic桁, so both arrays must be filled before any sub here
''' runs. P100_ご破算で願いましては draws the frame and divider and clears every column to 0. P110_盤上操作 takes
''' a column index, a button name and a mouse Y, and picks the next digit from the current digit and
''' the band that Y falls in. It then plays a click sound through W010, which, like W020, only
''' sounds when the checkbox on frmSoroban is ticked and blocks until playback ends.
''' </summary>
Module modSoroban
    ''' <summary>
    ''' Current digit of each of the 15 columns, indices 0 to 14; every assignment here stores a
    ''' value from 0 to 9 together with the matching image in pic桁.
    ''' </summary>
    Public int値(14) As Integer
    ''' <summary>
    ''' One PictureBox per column, indexed like int値; it needs at least 15 entries because P100
    ''' walks indices 0 to 14.
    ''' </summary>
    Public pic桁() As PictureBox
    ''' <summary>
    ''' Digit images indexed by the digit they show, 0 to 9; only their Image property is read and
    ''' copied into pic桁 entries.
    ''' </summary>
    Public pic珠() As PictureBox

    Public str演算子 As String
    Public pubpoi_MousePoint As Point
    '
    Public Sub P100_ご破算で願いましては()

        ' Drawing goes through CreateGraphics, so it is painted straight onto the controls and is
        ' not kept; anything that repaints them wipes it until this sub runs again.
        Dim grf外枠 As Graphics = frmSoroban.pic外枠.CreateGraphics
        Dim grf白線 As Graphics = frmSoroban.pic白線.CreateGraphics
        grf外枠.DrawRectangle(Pens.Brown, 19, 11, 481, 117)
        ' The black outline is 481 by 7 and the fill below is 480 by 6 starting at 1,1, so the
        ' fill stays inside and leaves the one-pixel border visible.
        grf白線.DrawRectangle(Pens.Black, 0, 0, 481, 7)
        grf白線.FillRectangle(Brushes.AntiqueWhite, 1, 1, 480, 6)
        ' Five 4 by 3 dots, 96 pixels apart (x = 46, 142, 238, 334, 430); the middle one at 238 is
        ' red and the rest dark green.
        grf白線.FillEllipse(Brushes.DarkGreen, 46, 2, 4, 3)
        grf白線.FillEllipse(Brushes.DarkGreen, 142, 2, 4, 3)
        grf白線.FillEllipse(Brushes.Red, 238, 2, 4, 3)
        grf白線.FillEllipse(Brushes.DarkGreen, 334, 2, 4, 3)
        grf白線.FillEllipse(Brushes.DarkGreen, 430, 2, 4, 3)
        ' Each Graphics object from CreateGraphics is new and holds a device context, so it is
        ' disposed as soon as drawing ends.
        grf外枠.Dispose()
        grf白線.Dispose()
        'pic桁 pic珠
        For i As Integer = 0 To 14
            pic桁(i).Image = pic珠(0).Image
            int値(i) = 0
        Next

    End Sub

    ''' <summary>
    ''' Applies one click to column int桁位置. The outer Select picks the current digit and the inner
    ''' one the band that intMouseY falls in. strボタン is compared with "左" and "右" only where a band
    ''' allows two outcomes; in other bands either button gives the same result. A digit outside 0
    ''' to 9 or a Y outside every band leaves the column unchanged, but the sound at the end still
    ''' plays. An index outside 0 to 14 throws IndexOutOfRangeException on the first array read.
    ''' </summary>
    Public Sub P110_盤上操作(ByVal int桁位置 As Integer, ByVal strボタン As String, ByVal intMouseY As Integer)

        Select Case int値(int桁位置)
            ' For digit 0, lower-bead bands start at Y 55 and step by 18 (55, 73, 91, 109). The
            ' band hit sets how many lower beads move, and the right button also adds the upper
            ' bead, worth 5. Example: Y = 80 falls in 73 To 90 and gives 2 with "左" or 7 with "右".
            Case 0
                Select Case intMouseY
                    Case 55 To 72
                        '5>6  (6>5へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(1).Image
                            int値(int桁位置) = 1
                            '6>5  (5>6へ)
                        ElseIf strボタン = "右" Then
                            ' The right button moves the upper bead and one lower bead together,
                            ' so 0 becomes 1 + 5 = 6.
                            pic桁(int桁位置).Image = pic珠(6).Image
                            int値(int桁位置) = 6
                        End If
                    Case 73 To 90
                        '4>7  (7>4へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(2).Image
                            int値(int桁位置) = 2
                            '7>4  (4>7へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(7).Image
                            int値(int桁位置) = 7
                        End If
                    Case 91 To 108
                        '3>8  (8>3へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(3).Image
                            int値(int桁位置) = 3
                            '8>3  (3>8へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(8).Image
                            int値(int桁位置) = 8
                        End If
                    Case 109 To 126
                        '2>9  (9>2へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(4).Image
                            int値(int桁位置) = 4
                            '9>2  (2>9へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(9).Image
                            int値(int桁位置) = 9
                        End If
                    ' Only the left button moves the upper bead here, turning 0 into 5; the right
                    ' button leaves the column as it is.
                    Case 12 To 29
                        '1>5
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(5).Image
                            int値(int桁位置) = 5
                        ElseIf strボタン = "右" Then
                            '5>1  (禁止)
                        End If
                End Select
            ' For digits 1 to 4, bands over the raised beads set a smaller digit without a button
            ' test. Bands below them add beads as in case 0. For 1, Y 46 To 63 drops the raised
            ' bead and gives 0.
            Case 1
                Select Case intMouseY
                    Case 46 To 63
                        '0
                        pic桁(int桁位置).Image = pic珠(0).Image
                        int値(int桁位置) = 0
                    Case 73 To 90
                        '4>7  (7>4へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(2).Image
                            int値(int桁位置) = 2
                            '7>4  (4>7へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(7).Image
                            int値(int桁位置) = 7
                        End If
                    Case 91 To 108
                        '3>8  (8>3へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(3).Image
                            int値(int桁位置) = 3
                            '8>3  (3>8へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(8).Image
                            int値(int桁位置) = 8
                        End If
                    Case 109 To 126
                        '2>9  (9>2へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(4).Image
                            int値(int桁位置) = 4
                            '9>2  (2>9へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(9).Image
                            int値(int桁位置) = 9
                        End If
                    ' The upper bead adds 5 to the current lower-bead count, so 1 becomes 6 with
                    ' the left button.
                    Case 12 To 29
                        '1>6  (6>1へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(6).Image
                            int値(int桁位置) = 6
                            '6>1   (1>6へ)
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 2
                Select Case intMouseY
                    Case 46 To 63
                        '0
                        pic桁(int桁位置).Image = pic珠(0).Image
                        int値(int桁位置) = 0
                    ' With two beads up, clicking the second band (64 To 81) leaves one raised and
                    ' gives 1.
                    Case 64 To 81
                        '1
                        pic桁(int桁位置).Image = pic珠(1).Image
                        int値(int桁位置) = 1
                    Case 91 To 108
                        '3>8  (8>3へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(3).Image
                            int値(int桁位置) = 3
                            '8>3  (3>8へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(8).Image
                            int値(int桁位置) = 8
                        End If
                    Case 109 To 126
                        '2>9  (9>2へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(4).Image
                            int値(int桁位置) = 4
                            '9>2  (2>9へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(9).Image
                            int値(int桁位置) = 9
                        End If
                    Case 12 To 29
                        '1>7  (7>1へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(7).Image
                            int値(int桁位置) = 7
                            '7>1   (1>7へ)
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 3
                Select Case intMouseY
                    Case 46 To 63
                        '0
                        pic桁(int桁位置).Image = pic珠(0).Image
                        int値(int桁位置) = 0
                    Case 64 To 81
                        '1
                        pic桁(int桁位置).Image = pic珠(1).Image
                        int値(int桁位置) = 1
                    Case 82 To 99
                        '2
                        pic桁(int桁位置).Image = pic珠(2).Image
                        int値(int桁位置) = 2
                    ' From 3, only the bottom band still adds a bead: Y = 115 gives 4 with "左" or
                    ' 9 with "右".
                    Case 109 To 126
                        '2>9  (9>2へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(4).Image
                            int値(int桁位置) = 4
                            '9>2  (2>9へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(9).Image
                            int値(int桁位置) = 9
                        End If
                    Case 12 To 29
                        '1>8  (8>1へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(8).Image
                            int値(int桁位置) = 8
                            '8>1  (1>8へ)
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 4
                Select Case intMouseY
                    Case 46 To 63
                        '0
                        pic桁(int桁位置).Image = pic珠(0).Image
                        int値(int桁位置) = 0
                    Case 64 To 81
                        '1
                        pic桁(int桁位置).Image = pic珠(1).Image
                        int値(int桁位置) = 1
                    Case 82 To 99
                        '2
                        pic桁(int桁位置).Image = pic珠(2).Image
                        int値(int桁位置) = 2
                    ' At 4 every lower bead is raised, so every lower band sets a smaller digit
                    ' and none adds one; Y = 105 gives 3.
                    Case 100 To 117
                        '3
                        pic桁(int桁位置).Image = pic珠(3).Image
                        int値(int桁位置) = 3
                    Case 12 To 29
                        '1>9  (9>1へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(9).Image
                            int値(int桁位置) = 9
                            '9>1  (1>9へ)
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            ' For digits 5 to 9 the upper bead is down and its band becomes 19 To 36, where the
            ' left button lifts it and subtracts 5. From 5, every lower band adds beads whatever
            ' the button; Y = 60 gives 6.
            Case 5
                Select Case intMouseY
                    Case 55 To 72
                        '6
                        pic桁(int桁位置).Image = pic珠(6).Image
                        int値(int桁位置) = 6
                    Case 73 To 90
                        '7
                        pic桁(int桁位置).Image = pic珠(7).Image
                        int値(int桁位置) = 7
                    Case 91 To 108
                        '8
                        pic桁(int桁位置).Image = pic珠(8).Image
                        int値(int桁位置) = 8
                    Case 109 To 126
                        '9
                        pic桁(int桁位置).Image = pic珠(9).Image
                        int値(int桁位置) = 9
                    ' The right button does nothing on the upper bead here, so from 5 only the
                    ' left button returns the column to 0.
                    Case 19 To 36
                        '0
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(0).Image
                            int値(int桁位置) = 0
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 6
                Select Case intMouseY
                    ' From 6, band 46 To 63 drops the single raised lower bead: "左" keeps the
                    ' upper bead and gives 5, while "右" lifts it too and gives 0.
                    Case 46 To 63
                        '5>6  (6>5へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(5).Image
                            int値(int桁位置) = 5
                            '6>5  (5>6へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(0).Image
                            int値(int桁位置) = 0
                        End If
                    Case 73 To 90
                        '7
                        pic桁(int桁位置).Image = pic珠(7).Image
                        int値(int桁位置) = 7
                    Case 91 To 108
                        '8
                        pic桁(int桁位置).Image = pic珠(8).Image
                        int値(int桁位置) = 8
                    Case 109 To 126
                        '9
                        pic桁(int桁位置).Image = pic珠(9).Image
                        int値(int桁位置) = 9
                    ' Lifting the upper bead from 6 leaves one lower bead, giving 1.
                    Case 19 To 36
                        '1
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(1).Image
                            int値(int桁位置) = 1
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 7
                Select Case intMouseY
                    Case 46 To 63
                        '5>6  (6>5へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(5).Image
                            int値(int桁位置) = 5
                            '6>5  (5>6へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(0).Image
                            int値(int桁位置) = 0
                        End If
                    ' From 7, band 64 To 81 leaves one bead raised: "左" gives 6, and "右" also
                    ' removes the upper bead and gives 1.
                    Case 64 To 81
                        '4>7  (7>4へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(6).Image
                            int値(int桁位置) = 6
                            '7>4  (4>7へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(1).Image
                            int値(int桁位置) = 1
                        End If
                    Case 91 To 108
                        '8
                        pic桁(int桁位置).Image = pic珠(8).Image
                        int値(int桁位置) = 8
                    Case 109 To 126
                        '9
                        pic桁(int桁位置).Image = pic珠(9).Image
                        int値(int桁位置) = 9
                    Case 19 To 36
                        '2
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(2).Image
                            int値(int桁位置) = 2
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            Case 8
                Select Case intMouseY
                    Case 46 To 63
                        '5>6  (6>5へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(5).Image
                            int値(int桁位置) = 5
                            '6>5  (5>6へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(0).Image
                            int値(int桁位置) = 0
                        End If
                    Case 64 To 81
                        '4>7  (7>4へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(6).Image
                            int値(int桁位置) = 6
                            '7>4  (4>7へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(1).Image
                            int値(int桁位置) = 1
                        End If
                    ' From 8 the same pairing holds: a band over a raised bead gives n with "左" or
                    ' n minus 5 with "右", so 82 To 99 gives 7 or 2.
                    Case 82 To 99
                        '3>8  (8>3へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(7).Image
                            int値(int桁位置) = 7
                            '8>3  (3>8へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(2).Image
                            int値(int桁位置) = 2
                        End If
                    Case 109 To 126
                        '9
                        pic桁(int桁位置).Image = pic珠(9).Image
                        int値(int桁位置) = 9
                    Case 19 To 36
                        '3
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(3).Image
                            int値(int桁位置) = 3
                        ElseIf strボタン = "右" Then
                        End If
                End Select
            ' At 9 every lower band removes beads; Y = 110 falls in 100 To 117 and gives 8 with
            ' "左" or 3 with "右".
            Case 9
                Select Case intMouseY
                    Case 46 To 63
                        '5>6  (6>5へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(5).Image
                            int値(int桁位置) = 5
                            '6>5  (5>6へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(0).Image
                            int値(int桁位置) = 0
                        End If
                    Case 64 To 81
                        '4>7  (7>4へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(6).Image
                            int値(int桁位置) = 6
                            '7>4  (4>7へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(1).Image
                            int値(int桁位置) = 1
                        End If
                    Case 82 To 99
                        '3>8  (8>3へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(7).Image
                            int値(int桁位置) = 7
                            '8>3  (3>8へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(2).Image
                            int値(int桁位置) = 2
                        End If
                    Case 100 To 117
                        '2>9  (9>2へ)
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(8).Image
                            int値(int桁位置) = 8
                            '9>2  (2>9へ)
                        ElseIf strボタン = "右" Then
                            pic桁(int桁位置).Image = pic珠(3).Image
                            int値(int桁位置) = 3
                        End If
                    ' Lifting the upper bead from 9 leaves the four lower beads, giving 4.
                    Case 19 To 36
                        '4
                        If strボタン = "左" Then
                            pic桁(int桁位置).Image = pic珠(4).Image
                            int値(int桁位置) = 4
                        ElseIf strボタン = "右" Then
                        End If
                End Select
        End Select
        ' Runs after every call, including clicks that matched no band and changed nothing.
        W010_サウンド_パッ_再生処理()
    End Sub
    '
    Public Sub W010_サウンド_パッ_再生処理()
        ' Sound depends on the checkbox on frmSoroban; when it is unticked the sub returns
        ' silently.
        If frmSoroban.chk算盤音.Checked = True Then
            Dim s As System.IO.Stream = My.Resources.パッ
            ' WaitToComplete blocks the calling thread until playback ends, so P110 returns only
            ' after the sound finishes.
            My.Computer.Audio.Play(s, AudioPlayMode.WaitToComplete)
        End If
    End Sub
    '
    Public Sub W020_サウンド_シャッ_再生処理()
        If frmSoroban.chk算盤音.Checked = True Then
            ' Plays the シャッ resource with the same checkbox test and blocking mode as W010.
            Dim s As System.IO.Stream = My.Resources.シャッ
            My.Computer.Audio.Play(s, AudioPlayMode.WaitToComplete)
        End If
    End Sub

End Module
