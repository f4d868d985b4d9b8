''' <summary>
''' Shows a fifteen-column abacus board as an always-on-top window. Beads are drawn by swapping
''' images. The user can set beads by clicking a column, clear the board, or place a calculated
''' result on it. Load stores the column picture boxes and the ten digit images in arrays in
''' modSoroban: in one the index is the column number, in the other it is the digit. Those arrays
''' must be set before any click or calculation touches the board. Column clicks pass the column
''' number, button and cursor height to P110_盤上操作. The operator buttons store their symbol in the
''' shared str演算子, which cmd計算 reads to compute a result, lay it across columns and record each
''' digit in int値. The outer frame picture box also acts as a drag handle: MouseDown stores the grab
''' point and MouseMove moves the window by the pointer's offset from it.
''' </summary>
Public Class frmSoroban

    '-------------------------------------------------------------------------------
    '【機能】
    ' １．マウス・クリックによる珠（桁）のはじき動作 
    ' ２．ご破算ボタンで全珠を消去 
    '-------------------------------------------------------------------------------
    '【備考】
    ' １．マウスの左右クリックで珠をはじく動作ですが、左クリックは一つの珠を右クリックは
    ' 　五珠も一緒にはじきます。 
    '-------------------------------------------------------------------------------

    Public Sub New()

        InitializeComponent()

        ' pic外枠_MouseDown has no Handles clause, so this line is what connects it. Without it the
        ' grab point read by pic外枠_MouseMove would never be recorded, and a drag would measure
        ' from whatever value the field already held.
        AddHandler pic外枠.MouseDown, AddressOf pic外枠_MouseDown

    End Sub

    ''' <summary>
    ''' Runs once before the form is first shown. The arrays are stored in modSoroban before the
    ''' timer is enabled, so the first clearing of the board, which happens on the timer tick after
    ''' Load returns, finds them in place.
    ''' </summary>
    Private Sub frmSoroban_Load _
                ( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                ) _
                Handles MyBase.Load

        'フォームのプロパティを設定する。
        Me.KeyPreview = True
        '透過キーに白を設定
        Me.TransparencyKey = System.Drawing.Color.White
        ' Together with the white TransparencyKey above, any pixel drawn exactly white on the form
        ' or its images becomes see-through, and the window stays above other windows.
        Me.TopMost = True

        ' The index is the column number, so upper bound 14 gives fifteen columns. It must match
        ' the number each pic桁NN_MouseDown handler passes and the positions cmd計算 writes to.
        Dim pic桁(14) As System.Windows.Forms.PictureBox
        pic桁(0) = Me.pic桁00
        pic桁(1) = Me.pic桁01
        pic桁(2) = Me.pic桁02
        pic桁(3) = Me.pic桁03
        pic桁(4) = Me.pic桁04
        pic桁(5) = Me.pic桁05
        pic桁(6) = Me.pic桁06
        pic桁(7) = Me.pic桁07
        pic桁(8) = Me.pic桁08
        pic桁(9) = Me.pic桁09
        pic桁(10) = Me.pic桁10
        pic桁(11) = Me.pic桁11
        pic桁(12) = Me.pic桁12
        pic桁(13) = Me.pic桁13
        pic桁(14) = Me.pic桁14
        ' Stored in the module so that module procedures such as P110_盤上操作 can reach the column
        ' controls. Any board operation run before this assignment would find no columns.
        modSoroban.pic桁 = pic桁

        ' The index is the digit 0 to 9 whose bead picture the box holds. Showing digit d in a
        ' column means copying pic珠(d).Image into that column's picture box.
        Dim pic珠(9) As System.Windows.Forms.PictureBox
        pic珠(0) = Me.pic珠00
        pic珠(1) = Me.pic珠01
        pic珠(2) = Me.pic珠02
        pic珠(3) = Me.pic珠03
        pic珠(4) = Me.pic珠04
        pic珠(5) = Me.pic珠05
        pic珠(6) = Me.pic珠06
        pic珠(7) = Me.pic珠07
        pic珠(8) = Me.pic珠08
        pic珠(9) = Me.pic珠09
        modSoroban.pic珠 = pic珠

        ' Makes addition the operator, so cmd計算 works even if no operator button has been pressed
        ' yet.
        str演算子 = "+"

        'ツール・チップセット
        ToolTip1.SetToolTip(Me.cmd終了, "閉じるボタン" + vbCr + "・そろばんを閉じます。")
        ' The vbCr in each text splits the tip into a title line and a description line.
        ToolTip1.SetToolTip(Me.cmdご破算, "ご破算ボタン" + vbCr + "・全珠を払います。")

        ToolTip1.SetToolTip(Me.chk算盤音, "サウンド・チェック" + vbCr + "・音を鳴らします。")


        ' All fifteen columns get the same tip, set one by one down to pic桁14.
        ToolTip1.SetToolTip _
        ( _
            Me.pic桁00, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁01, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁02, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁03, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁04, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁05, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁06, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁07, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁08, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁09, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁10, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁11, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁12, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁13, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ToolTip1.SetToolTip _
        ( _
            Me.pic桁14, _
            "珠" + vbCr + _
            "・左クリックで珠をはじきます。" + vbCr + _
            "・右クリックでは、五珠も一緒にはじきます。" _
        )

        ' Enabling the timer here puts off the first clearing of the board until the first tick.
        ' The tick handler then turns the timer off again.
        Timer1.Enabled = True

        ' Reparenting makes lblSound's Location relative to pic外枠, and the label is drawn as a
        ' child of that picture box rather than of the form.
        Me.lblSound.Parent = Me.pic外枠

    End Sub

    Private Sub cmd終了_Click _
                ( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                ) _
                Handles cmd終了.Click

        '終了の前に、先ず前例機能画面を呼び出し表示 

        frmGearTypeCalc.Show()

        ' Hide keeps this instance and its bead images, so if the form is shown again the board is
        ' as it was left.
        Me.Hide()


    End Sub


    Private Sub cmdご破算_Click _
                ( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                ) _
                Handles cmdご破算.Click

        ' The board is cleared before the sound plays.
        Call P100_ご破算で願いましては()
        Call W020_サウンド_シャッ_再生処理()


    End Sub

    Private Sub Timer1_Tick _
                ( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                ) Handles Timer1.Tick

        Call P100_ご破算で願いましては()
        ' Lets pending messages, paints included, run so the cleared board is drawn before the
        ' timer is switched off.
        Application.DoEvents()
        ' Turning the timer off inside its own tick makes it fire once each time it is enabled.
        ' Load is the only place here that enables it.
        Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' All fifteen column handlers share this shape. Only the column number passed differs, and it
    ''' must equal that column's index in pic桁.
    ''' </summary>
    Private Sub pic桁00_MouseDown _
                ( _
                    ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.MouseEventArgs _
                ) Handles pic桁00.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        ' Y comes from the cursor in form client coordinates, not from e.Y. Columns start at Y =
        ' 12, so e.Y would be 12 smaller than the value P110_盤上操作 receives.
        ' Any button other than left or right passes an empty bt.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        P110_盤上操作(0, bt, pt.Y)

    End Sub

    Private Sub pic桁01_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁01.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(1, bt, pt.Y)

    End Sub

    Private Sub pic桁02_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁02.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(2, bt, pt.Y)

    End Sub

    Private Sub pic桁03_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁03.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(3, bt, pt.Y)

    End Sub

    Private Sub pic桁04_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁04.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(4, bt, pt.Y)

    End Sub

    Private Sub pic桁05_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁05.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(5, bt, pt.Y)

    End Sub

    Private Sub pic桁06_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁06.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(6, bt, pt.Y)

    End Sub

    Private Sub pic桁07_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁07.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(7, bt, pt.Y)

    End Sub

    Private Sub pic桁08_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁08.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(8, bt, pt.Y)

    End Sub

    Private Sub pic桁09_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁09.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(9, bt, pt.Y)

    End Sub

    Private Sub pic桁10_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁10.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(10, bt, pt.Y)

    End Sub

    Private Sub pic桁11_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁11.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(11, bt, pt.Y)
    End Sub

    Private Sub pic桁12_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁12.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(12, bt, pt.Y)

    End Sub

    Private Sub pic桁13_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁13.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        Call P110_盤上操作(13, bt, pt.Y)

    End Sub

    Private Sub pic桁14_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic桁14.MouseDown

        Dim pt As System.Drawing.Point
        Dim bt As String
        pt = PointToClient(Windows.Forms.Cursor.Position)
        bt = ""
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                bt = "左"
            Case Windows.Forms.MouseButtons.Right
                bt = "右"
        End Select
        ' 14 is the last column and the upper bound of pic桁.
        Call P110_盤上操作(14, bt, pt.Y)

    End Sub

    Private Sub cmd外観_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd外観.Click

        Dim 状態 As String

        状態 = Me.cmd外観.Text
        ' Only these two exact button texts are handled; any other text leaves the border
        ' unchanged. Example: with "□" showing, a click gives a Fixed3D border and the text "ﾛ",
        ' and the next click gives no border and "□" again.
        Select Case 状態
            Case "□"
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
                Me.cmd外観.Text = "ﾛ"

            Case "ﾛ"
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.cmd外観.Text = "□"

        End Select

    End Sub

    ''' <summary>
    ''' Draws on pic白線 through CreateGraphics, so the strip exists only on screen and is redrawn
    ''' each time the form raises Paint.
    ''' </summary>
    Private Sub frmSoroban_Paint _
                (ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
                Handles MyBase.Paint

        Dim pg As System.Drawing.Graphics

        pg = Me.pic白線.CreateGraphics()


        ' A 481 by 7 outline covers pixels 0 to 481 across and 0 to 7 down. The fill that follows
        ' starts at 1,1 and is 480 by 6, so it stays inside the outline and leaves a one-pixel
        ' black border.
        pg.DrawRectangle(Pens.Black, 0, 0, 481, 7)

        pg.FillRectangle(Brushes.AntiqueWhite, 1, 1, 480, 6)

        ' Five 3-pixel dots at X 46, 142, 238, 334 and 430, each 96 pixels apart. The middle one,
        ' at 238, is red and the rest are dark green.
        pg.FillEllipse(Brushes.DarkGreen, 46, 2, 3, 3)

        pg.FillEllipse(Brushes.DarkGreen, 142, 2, 3, 3)

        pg.FillEllipse(Brushes.Red, 238, 2, 3, 3)

        pg.FillEllipse(Brushes.DarkGreen, 334, 2, 3, 3)

        pg.FillEllipse(Brushes.DarkGreen, 430, 2, 3, 3)
        ' The Graphics was created here, so it is released here once drawing ends.
        pg.Dispose()

        Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Each operator button writes its symbol to the shared str演算子, turns itself Goldenrod and
    ''' turns the other three Yellow. The colour only shows the choice; cmd計算 reads str演算子.
    ''' </summary>
    Private Sub cmd加算_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd加算.Click

        modSoroban.str演算子 = "+"
        Me.cmd加算.BackColor = Color.Goldenrod
        Me.cmd減算.BackColor = Color.Yellow
        Me.cmd乗算.BackColor = Color.Yellow
        Me.cmd除算.BackColor = Color.Yellow

    End Sub

    Private Sub cmd減算_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd減算.Click

        modSoroban.str演算子 = "-"
        Me.cmd加算.BackColor = Color.Yellow
        Me.cmd減算.BackColor = Color.Goldenrod
        Me.cmd乗算.BackColor = Color.Yellow
        Me.cmd除算.BackColor = Color.Yellow

    End Sub


    Private Sub cmd乗算_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd乗算.Click

        modSoroban.str演算子 = "*"
        Me.cmd加算.BackColor = Color.Yellow
        Me.cmd減算.BackColor = Color.Yellow
        Me.cmd乗算.BackColor = Color.Goldenrod
        Me.cmd除算.BackColor = Color.Yellow

    End Sub


    Private Sub cmd除算_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd除算.Click

        modSoroban.str演算子 = "/"
        Me.cmd加算.BackColor = Color.Yellow
        Me.cmd減算.BackColor = Color.Yellow
        Me.cmd乗算.BackColor = Color.Yellow
        Me.cmd除算.BackColor = Color.Goldenrod

    End Sub

    ''' <summary>
    ''' Both inputs go through Val, which reads the leading number in the text and gives 0 when
    ''' there is none. For example, "12abc" gives 12 and an empty box gives 0.
    ''' </summary>
    Private Sub cmd計算_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles cmd計算.Click

        Dim 計算結果 As Double
        Dim i As Integer '作業用index
        Dim 小数点位置 As Integer '計算後の値の小数点の位置
        Dim 長さ As Integer '計算後の値の桁数
        Dim 整数桁数 As Integer '計算後の値の左の桁数
        Dim 先頭桁 As Integer '計算後の値は仮想算盤の左から何桁目に対応するか
        Dim 数値 As String '計算後の値

        Select Case str演算子

            Case "+"
                計算結果 = Val(txt被数.Text) + Val(txt数.Text)

            Case "-"
                計算結果 = Val(txt被数.Text) - Val(txt数.Text)

            Case "*"
                計算結果 = Val(txt被数.Text) * Val(txt数.Text)

            Case "/"
                ' A zero divisor gives a result of 0, so the board shows 0.000 instead of a
                ' division result.
                If Val(txt数.Text) = 0.0 Then
                    計算結果 = 0
                Else
                    計算結果 = Val(txt被数.Text) / Val(txt数.Text)

                End If

        End Select

        ' The rods hold digits only, so a negative result shows its size without the sign.
        数値 = Format(Math.Abs(計算結果), "0.000")
        長さ = Len(数値)
        ' Format "0.000" always gives three decimals, rounded. Example: 12.5 becomes "12.500", so
        ' 長さ = 6, 小数点位置 = 3, 整数桁数 = 2, 先頭桁 = 6.
        小数点位置 = InStr(数値, ".")
        整数桁数 = 小数点位置 - 1
        ' The integer digits fill columns 先頭桁 to 7 and the decimals fill columns 8 onward. For 先頭桁
        ' to stay at 0 or above, the integer part can have at most 8 characters. A longer one is
        ' not placed, and the beads stay as they were.
        先頭桁 = 8 - 整数桁数
        If 先頭桁 < 0 Then
            MsgBox("計算結果の整数部が８桁を超えるため、算盤に置けません。", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        ' Columns not written below, those left of 先頭桁 and columns 11 to 14, keep whatever state
        ' this call leaves them in.
        P100_ご破算で願いましては()

        ' Integer digits go left to right. Example: 100 - 0.25 gives "99.750", so 先頭桁 = 6; i = 1
        ' puts 9 in column 6 and i = 2 puts 9 in column 7.
        For i = 1 To 整数桁数
            ' CInt of the one-character digit is the index into pic珠. int値 gets the same digit for
            ' that column, so the images and int値 stay in step.
            pic桁(先頭桁 + i - 1).Image = pic珠(CInt(Mid(数値, i, 1))).Image
            int値(先頭桁 + i - 1) = CInt(Val(Mid(数値, i, 1)))
        Next i

        ' For "99.750" the loop runs over character positions 4 to 6, which puts 7, 5 and 0 in
        ' columns 8, 9 and 10.
        For i = 小数点位置 + 1 To 長さ
            ' The first decimal (i = 小数点位置 + 1) lands on column 8. With three decimals, they fill
            ' columns 8, 9 and 10.
            pic桁(8 + i - 小数点位置 - 1).Image = pic珠(CInt(Mid(数値, i, 1))).Image
            int値(8 + i - 小数点位置 - 1) = CInt(Val(Mid(数値, i, 1)))
        Next i

    End Sub

    Private Sub txt被数_TextChanged _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles txt被数.TextChanged

    End Sub

    ''' <summary>
    ''' Only a right click does anything here. The catch covers only IOException, so an exception of
    ''' another type still leaves this handler. ChDrive and ChDir change the process's current
    ''' directory, and it stays changed afterwards.
    ''' </summary>
    Private Sub pic外枠_MouseClick _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic外枠.MouseClick

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                ' Where the drive, the folder or the program is missing, the right click does
                ' nothing.
                Try
                    ChDrive("c:")
                    ChDir("\")

                    ChDir("C:\Program Files (x86)\Microsoft Visual Studio 8\Common7\IDE\")
                    Application.DoEvents()

                    Shell("C:\Program Files (x86)\Microsoft Visual Studio 8\Common7\IDE\devenv.exe C:\AnVb\VBAP2005\soroban\soroban.vbproj", AppWinStyle.NormalFocus)
                Catch ex As System.IO.IOException
                End Try


        End Select

    End Sub

    ''' <summary>
    ''' Records the press point in pic外枠's own coordinates for every mouse button. Only a
    ''' left-button drag in MouseMove makes use of it.
    ''' </summary>
    Private Sub pic外枠_MouseDown _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    )

        'ドラッグの掴み位置を記録
        pubpoi_MousePoint = New Point(e.X, e.Y)

    End Sub

    ''' <summary>
    ''' While the left button is held, the window moves by the pointer's offset from the recorded
    ''' grab point. Example: grabbed at (10,20), with the pointer now at (15,18), the form moves 5
    ''' right and 2 up. Because the form follows the pointer, later events are measured from near
    ''' the grab point again.
    ''' </summary>
    Private Sub pic外枠_MouseMove _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs _
                    ) Handles pic外枠.MouseMove

        ' The And mask tests only the left-button bit, so the window still drags when another
        ' button is held at the same time.
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            '左クリックで動かす
            Me.Location = _
            New Point _
            ( _
                Me.Location.X + e.X - pubpoi_MousePoint.X, _
                Me.Location.Y + e.Y - pubpoi_MousePoint.Y _
            )
            'カーソル
            System.Windows.Forms.Cursor.Current = New System.Windows.Forms.Cursor(My.Resources.手ぐー.Handle)
        Else
            ' When not dragging, the pointer shows the default cursor inside X 281 to 459 and Y 81
            ' to 269 (strict bounds, in pic外枠 coordinates), and the open-hand resource cursor
            ' everywhere else on the frame.
            If e.X > 280 And e.X < 460 And (e.Y > 80 And e.Y < 270) Then
                '通常のカーソルにしてみる
                System.Windows.Forms.Cursor.Current = Cursors.Default
            Else
                'カーソル
                System.Windows.Forms.Cursor.Current = New System.Windows.Forms.Cursor(My.Resources.手ぱー.Handle)
            End If
        End If

    End Sub

    Private Sub pic桁00_Click _
                    ( _
                        ByVal sender As Object, _
                        ByVal e As System.EventArgs _
                    ) Handles pic桁00.Click

    End Sub

End Class
