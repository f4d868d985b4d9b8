''' <summary>
''' Checks that starting the calculator shows its form, keeps the digit and handle images in picN
''' and picHandle after loading them, and leaves every dial, lever and shared value at its starting
''' state.
''' </summary>
Public Class 起動Tests

    <Fact>
    Public Sub 起動すると部品を受け取り全ダイヤルが0()
        計算機で(
            Sub()
                Assert.True(計算機.Visible)
                Assert.Equal(82, picN.Length)
                Assert.Equal(13, picHandle.Length)
                'frmParts が閉じた後も、数字と回転ハンドルの絵が残る
                Assert.True(picN.Skip(1).All(Function(p) p.Image IsNot Nothing))
                Assert.True(picHandle.Skip(1).All(Function(p) p.Image IsNot Nothing))
                For i As Integer = 1 To 20
                    Assert.Equal(0, pubint_現表示値R(i))
                    ' Every zero dial shows the very image object held in picN(1), not a copy.
                    Assert.Same(picN(1).Image, picR(i).Image)
                Next
                For i As Integer = 1 To 10
                    Assert.Equal(0, pubint_現表示値L(i))
                    Assert.Equal(0, pubint_レバー値(i))
                    Assert.Equal(92, picレバー(i).Top)
                    Assert.Same(picN(1).Image, picL(i).Image)
                    Assert.Same(picN(1).Image, picU(i).Image)
                Next
                Assert.Equal(1, pubint_現在桁位置)
                Assert.Equal("Ｘ", pubstr_乗除区分)
            End Sub)
    End Sub

End Class
