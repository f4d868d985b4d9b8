''' <summary>
''' The abacus window that 困ったとき opens, the window drags and the help window.
''' </summary>
Public Class 算盤Tests

    ''' <summary>
    ''' Opens the abacus through the calculator's button and returns only once Timer1 has stopped,
    ''' so each test starts from a board the timer has already reset rather than one about to be
    ''' reset.
    ''' </summary>
    Private Sub 算盤を開く()
        発生(計算機.cmd困ったとき, "Click")
        '表示後のタイマーによるご破算を済ませる
        Do While 算盤.Timer1.Enabled
            ' Pumping messages lets the timer's Tick run; a timer that ticks through the message
            ' loop could never switch itself off without it, and this loop would not end.
            Application.DoEvents()
        Loop
    End Sub

    '桁の珠を、フォーム上の高さ y でクリックする（ハンドラはカーソル位置から y を読む）
    Private Sub 珠(ByVal 桁 As Integer, ByVal y As Integer, ByVal ボタン As MouseButtons)
        ' Columns sit 32 px apart from x = 36; moving the real cursor is what gives the handler
        ' its y, while the event itself carries y less 12.
        Cursor.Position = 算盤.PointToScreen(New Point(36 + 32 * 桁, y))
        マウス(pic桁(桁), "MouseDown", 16, y - 12, ボタン)
    End Sub

    ''' <summary>
    ''' After the reset every column is 0 and shows pic珠(0), checked on column 14; the calculator
    ''' hides while the abacus shows and comes back when it closes.
    ''' </summary>
    <Fact>
    Public Sub 困ったときで算盤を開き閉じるで計算機に戻る()
        計算機で(
            Sub()
                算盤を開く()
                Assert.True(算盤.Visible)
                Assert.False(計算機.Visible)
                Assert.True(int値.All(Function(v) v = 0))
                Assert.Same(pic珠(0).Image, pic桁(14).Image)
                発生(算盤.cmd終了, "Click")
                Assert.True(計算機.Visible)
                Assert.False(算盤.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub 珠を左右クリックではじきご破算で払う()
        計算機で(
            Sub()
                算盤を開く()
                珠(0, 80, MouseButtons.Left)
                ' The same height gives 2 with the left button here and 7 with the right button on
                ' the next column, and a column's picture becomes pic珠(n) for its new value n.
                Assert.Equal(2, int値(0))
                Assert.Same(pic珠(2).Image, pic桁(0).Image)
                珠(1, 80, MouseButtons.Right)
                Assert.Equal(7, int値(1))
                '7 の珠：左は 6、右は五珠も払って 1
                算盤.chk算盤音.Checked = False
                珠(1, 70, MouseButtons.Left)
                ' On a column holding 7, the left button at 70 drops it to 6 and at 73 lifts it
                ' back to 7, so which bead is hit turns on a few pixels of height.
                Assert.Equal(6, int値(1))
                珠(1, 73, MouseButtons.Left)
                Assert.Equal(7, int値(1))
                珠(1, 70, MouseButtons.Right)
                Assert.Equal(1, int値(1))
                'どの珠にも当たらなければ変わらない
                珠(2, 40, MouseButtons.Left)
                Assert.Equal(0, int値(2))
                '5 の桁：一つ目の珠は 55～72
                珠(3, 20, MouseButtons.Left)
                珠(3, 50, MouseButtons.Left)
                ' From 0, clicks at 20 and then 50 leave 5, and 66, inside the first bead's band,
                ' then gives 6.
                Assert.Equal(5, int値(3))
                珠(3, 66, MouseButtons.Left)
                Assert.Equal(6, int値(3))
                発生(算盤.cmdご破算, "Click")
                Assert.True(int値.All(Function(v) v = 0))
                Assert.Same(pic珠(0).Image, pic桁(1).Image)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each 計算 applies the chosen operator to txt被数 and txt数 afresh: 12.5 + 0, 12.5 × 4 = 50 and
    ''' 12.5 ÷ 5 = 2.5, with the units at index 7 and the first decimal at index 8.
    ''' </summary>
    <Fact>
    Public Sub 演算子を選んで計算すると結果が珠に並ぶ()
        計算機で(
            Sub()
                算盤を開く()
                算盤.txt被数.Text = "12.5"
                算盤.txt数.Text = "0"
                発生(算盤.cmd計算, "Click")
                Assert.Equal({0, 1, 2, 5, 0, 0, 0}, int値.Skip(5).Take(7).ToArray())
                発生(算盤.cmd乗算, "Click")
                ' The chosen operator turns Goldenrod while the others stay Yellow.
                Assert.Equal(Color.Goldenrod, 算盤.cmd乗算.BackColor)
                Assert.Equal(Color.Yellow, 算盤.cmd加算.BackColor)
                算盤.txt数.Text = "4"
                発生(算盤.cmd計算, "Click")
                Assert.Equal({5, 0, 0, 0, 0}, int値.Skip(6).Take(5).ToArray())
                発生(算盤.cmd除算, "Click")
                算盤.txt数.Text = "5"
                発生(算盤.cmd計算, "Click")
                Assert.Equal({0, 2, 5, 0, 0}, int値.Skip(6).Take(5).ToArray())
                '0 で割ると 0、空の欄は 0
                算盤.txt数.Text = ""
                発生(算盤.cmd計算, "Click")
                Assert.True(int値.All(Function(v) v = 0))
                発生(算盤.cmd減算, "Click")
                算盤.txt被数.Text = "7"
                発生(算盤.cmd計算, "Click")
                Assert.Equal(7, int値(7))
                '負の結果は符号を除いて置く
                算盤.txt数.Text = "9"
                発生(算盤.cmd計算, "Click")
                ' 7 − 9 = −2 lays only the 2, in the units column.
                Assert.Equal({0, 2, 0}, int値.Skip(6).Take(3).ToArray())
                '整数部が８桁を超えると置かずに知らせる
                発生(算盤.cmd乗算, "Click")
                算盤.txt被数.Text = "12345"
                算盤.txt数.Text = "67890"
                ' 12345 × 67890 = 838102050 has nine integer digits; its notice is modal and
                ' blocks the 計算 click, so a timer closes every modal form 500 ms later and keeps
                ' its title.
                Dim 閉じる As New Timer With {.Interval = 500}
                Dim 知らせ As String = Nothing
                AddHandler 閉じる.Tick,
                    Sub()
                        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray()
                            If frm.Modal Then 知らせ = frm.Text : frm.Close()
                        Next
                    End Sub
                閉じる.Start()
                発生(算盤.cmd計算, "Click")
                閉じる.Dispose()
                ' The notice carries the abacus's title, and the beads keep the 2 from before.
                Assert.Equal(算盤.Text, 知らせ)
                Assert.Equal(2, int値(7))
            End Sub)
    End Sub

    <Fact>
    Public Sub 外観で枠を付け外しする()
        計算機で(
            Sub()
                算盤を開く()
                発生(算盤.cmd外観, "Click")
                ' Each click flips the border between Fixed3D and None and the button text between
                ' ﾛ and □.
                Assert.Equal(FormBorderStyle.Fixed3D, 算盤.FormBorderStyle)
                Assert.Equal("ﾛ", 算盤.cmd外観.Text)
                発生(算盤.cmd外観, "Click")
                Assert.Equal(FormBorderStyle.None, 算盤.FormBorderStyle)
                Assert.Equal("□", 算盤.cmd外観.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub 左ボタンのドラッグで二つの窓が動く()
        計算機で(
            Sub()
                ' The calculator is dragged by its top picture and the abacus by its frame; with
                ' the button held, moving from (100, 100) to (130, 110) shifts the form by (30,
                ' 10).
                For Each 組 In {Tuple.Create(Of Form, Control)(計算機, 計算機.pic計算機上部), Tuple.Create(Of Form, Control)(算盤, 算盤.pic外枠)}
                    組.Item1.Show()
                    Dim 元 As Point = 組.Item1.Location
                    マウス(組.Item2, "MouseDown", 100, 100)
                    マウス(組.Item2, "MouseMove", 130, 110)
                    Assert.Equal(New Point(元.X + 30, 元.Y + 10), 組.Item1.Location)
                    'ボタンなしの移動では動かない
                    マウス(組.Item2, "MouseMove", 150, 150, MouseButtons.None)
                    Assert.Equal(New Point(元.X + 30, 元.Y + 10), 組.Item1.Location)
                Next
                '枠の右クリックは、開発環境の無い機械では何もしない
                マウス(算盤.pic外枠, "MouseClick", 100, 100, MouseButtons.Right)
                Assert.True(算盤.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ヘルプボタンで同じヘルプ画面を開く()
        計算機で(
            Sub()
                発生(計算機.cmdヘルプ, "Click")
                ' The default instance is the form the button shows; a second click brings back
                ' the same form and leaves one frmHelp open, and cmd終了 hides it.
                Dim help As frmHelp = GearTypeCalc.My.MyProject.Forms.frmHelp
                Assert.True(help.Visible)
                Assert.Contains("ハンドル", help.txtヘルプ.Text)
                発生(計算機.cmdヘルプ, "Click")
                Assert.Same(help, GearTypeCalc.My.MyProject.Forms.frmHelp)
                Assert.Equal(1, Application.OpenForms.OfType(Of frmHelp).Count())
                発生(help.cmd終了, "Click")
                Assert.False(help.Visible)
            End Sub)
    End Sub

End Class
