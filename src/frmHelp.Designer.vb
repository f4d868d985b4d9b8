<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtヘルプ = New System.Windows.Forms.TextBox()
        Me.cmd終了 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtヘルプ
        '
        Me.txtヘルプ.Location = New System.Drawing.Point(12, 12)
        Me.txtヘルプ.Multiline = True
        Me.txtヘルプ.Name = "txtヘルプ"
        Me.txtヘルプ.ReadOnly = True
        Me.txtヘルプ.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtヘルプ.Size = New System.Drawing.Size(496, 400)
        Me.txtヘルプ.TabIndex = 1
        Me.txtヘルプ.Lines = New String() { _
            "■ダイヤル・レバー（ドラッグで移動）", _
            "・０～９の位置に縦ドラッグして下さい。結果は上ダイヤルに表示されます。", _
            "■ハンドル（つまみ部分クリックで回転）", _
            "・Ｘ＋算は左クリック（＋回転）して下さい。", _
            "・÷－算は右クリック（－回転）して下さい。", _
            "■上・左・右クリア・ボタン（クリックで押下）", _
            "・上・左・右ダイヤルをクリアーします。", _
            "■右⇒上ムーブ・ボタン（クリックで押下）", _
            "・右ダイヤルの数値を上ダイヤルへ移動します。（移動後、右ダイヤルはクリアされます）", _
            "■上・左・右小数点指針（ドラッグで移動）", _
            "・上・左・右ダイヤルの小数点位置を示します。", _
            "■Ｘ÷ＳＷ（ドラッグで移動）", _
            "・Ｘ算はＸ側に、÷算は÷側にドラッグして下さい。", _
            "■処理速度スライダー（ドラッグで移動）", _
            "・高速はＨ側～低速はＬ側。この範囲内で処理速度を選べます。", _
            "■計算桁位置マーク", _
            "・現在の計算桁位置を示します。この位置に、ハンドルの回転数が表示されます。", _
            "■右・左桁送りボタン、右・左端送りボタン（クリックで移動）", _
            "・キャレージを右・左へ１桁、または右端・左端へ移動します。", _
            "　計算したい桁を、計算桁位置マークに合わせる時に使います。", _
            "■ダイヤル左・右シフト・ボタン（クリックで移動）", _
            "・右ダイヤルの有効数字を左・右へ１桁移動します。", _
            "　移動に伴い、左ダイヤルの小数点も連動します。", _
            "■サウンド・チェック", _
            "・サウンドのＯＮ／ＯＦＦ選択を行います。", _
            "■困ったときボタン", _
            "・故障などで使用できなくなり、困ったときに押して下さい。", _
            "■閉じるボタン", _
            "・プログラムを終了します。"}
        '
        'cmd終了
        '
        Me.cmd終了.Location = New System.Drawing.Point(433, 420)
        Me.cmd終了.Name = "cmd終了"
        Me.cmd終了.Size = New System.Drawing.Size(75, 23)
        Me.cmd終了.TabIndex = 0
        Me.cmd終了.Text = "閉じる"
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 455)
        Me.Controls.Add(Me.cmd終了)
        Me.Controls.Add(Me.txtヘルプ)
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ヘルプ"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtヘルプ As System.Windows.Forms.TextBox
    Friend WithEvents cmd終了 As System.Windows.Forms.Button
End Class
