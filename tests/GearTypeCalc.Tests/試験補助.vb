Imports System.Reflection
Imports System.Threading

'フォームは一度に一つのスレッドだけで動かす
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, so that My.Forms (per thread) gives it new default
''' instances, and starts the calculator as My.Application does: its main form shown.
''' </summary>
Friend Module 試験補助

    Friend ReadOnly Property 計算機 As frmGearTypeCalc
        Get
            Return GearTypeCalc.My.MyProject.Forms.frmGearTypeCalc
        End Get
    End Property

    Friend ReadOnly Property 算盤 As frmSoroban
        Get
            Return GearTypeCalc.My.MyProject.Forms.frmSoroban
        End Get
    End Property

    ''' <summary>
    ''' Runs 処理 on a new STA thread after resetting the module's shared values, then blocks until
    ''' that thread ends. Any exception from it is caught there and rethrown here, so the calling
    ''' test fails with the original as its inner exception.
    ''' </summary>
    Friend Sub 計算機で(ByVal 処理 As Action)
        Dim 例外 As Exception = Nothing
        Dim th As New Thread(
            Sub()
                Try
                    'モジュールの状態を起動時に戻す
                    pubint_現在桁位置 = 1
                    pubstr_乗除区分 = "Ｘ"
                    pubint_上小数点位置 = 0 : pubint_左小数点位置 = 0 : pubint_右小数点位置 = 0
                    pubint_処理速度 = 0 : pubint_処理速度ＳＷ座標X = 646
                    Array.Clear(pubint_現表示値U, 0, 11) : Array.Clear(pubint_現表示値L, 0, 11)
                    計算機.Show()
                    処理()
                Catch ex As Exception
                    例外 = ex
                Finally
                    ' Copied to an array first, because disposing a form removes it from
                    ' Application.OpenForms while the loop would still be walking it.
                    For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        frm.Dispose()
                    Next
                End Try
            End Sub)
        ' Windows Forms controls need a single-threaded apartment.
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
        th.Join()
        If 例外 IsNot Nothing Then Throw New Exception(例外.Message, 例外)
    End Sub

    '保護された On～ メソッドでイベントを起こす
    Friend Sub 発生(ByVal ctl As Control, ByVal 名前 As String, Optional ByVal e As EventArgs = Nothing)
        ' For example, 名前 "Click" invokes the control's protected OnClick, and a missing e is
        ' passed as EventArgs.Empty.
        ctl.GetType().GetMethod("On" & 名前, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {If(e, EventArgs.Empty)})
    End Sub

    Friend Sub マウス(ByVal ctl As Control, ByVal 名前 As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal ボタン As MouseButtons = MouseButtons.Left)
        発生(ctl, 名前, New MouseEventArgs(ボタン, 1, x, y, 0))
    End Sub

    '右ダイヤル・左ダイヤルの数字を上の桁から並べる
    Friend Function 右() As String
        Return 数(pubint_現表示値R, 20)
    End Function

    Friend Function 左() As String
        Return 数(pubint_現表示値L, 10)
    End Function

    Private Function 数(ByVal 値() As Integer, ByVal 桁数 As Integer) As String
        ' Reads indices from 桁数 down to 1, so the highest digit comes first, then drops leading
        ' zeros: with 10 digits, 値(2)=1 and 値(1)=5, the string 0000000015 becomes 15.
        Dim s As String = String.Join("", Enumerable.Range(1, 桁数).Reverse().Select(Function(i) 値(i))).TrimStart("0"c)
        ' All zeros trim to an empty string, which is shown as 0.
        Return If(s = "", "0", s)
    End Function

    '上部のクリックでレバーに数を置く（右端の列から）
    Friend Sub レバーを置く(ByVal 数字列 As String)
        ' The i-th character from the right goes to column x = 438 − 16(i−1) and row y = 97 + 18 ×
        ' digit: for "25", 5 is clicked at (438, 187) and 2 at (422, 133).
        For i As Integer = 1 To Len(数字列)
            マウス(計算機.pic計算機上部, "MouseClick", 438 - (i - 1) * 16, 97 + 18 * Val(Mid(数字列, Len(数字列) - i + 1, 1)))
        Next
    End Sub

    'ハンドルを回す（左：＋回転、右：－回転）
    Friend Sub 回す(ByVal 回数 As Integer, Optional ByVal ボタン As MouseButtons = MouseButtons.Left)
        For i As Integer = 1 To 回数
            マウス(計算機.picハンドル, "MouseClick", 70, 10, ボタン)
        Next
    End Sub

    'つまみを x 方向にドラッグする
    Friend Sub ドラッグ(ByVal ctl As Control, ByVal dx As Integer)
        マウス(ctl, "MouseDown", 5, 5)
        マウス(ctl, "MouseMove", 5 + dx, 5)
        マウス(ctl, "MouseUp", 5 + dx, 5)
    End Sub

End Module
