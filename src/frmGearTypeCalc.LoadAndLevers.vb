' Sets up the gear-type calculator window when it loads and handles mouse input on the upper panel
' and the ten dial levers. The load handler fills the index-addressed control arrays picレバー, picU,
' picL and picR, then resets every dial slot from 1 upward to the digit-0 image, so it must run
' before any handler that indexes those arrays. A click on the upper panel turns a pixel position
' into a column 1–10 and a digit 0–9, then sets that column's dial image, lever value and lever
' position together. Dragging the panel moves the whole form, using the grab point saved on
' MouseDown as the offset. Each lever's MouseDown stores a shared flag and start Y; its MouseMove
' and MouseUp pass the lever's own number to W050 and W060.
Option Strict Off
Option Explicit On
Partial Public Class frmGearTypeCalc
	Inherits System.Windows.Forms.Form

	
	''' <summary>
	''' Order matters here: the control arrays are filled before the reset loops further down,
	''' because those loops reach the pictures only through picR, picU and picL.
	''' </summary>
	Private Sub frmGearTypeCalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'======================================================================================
		'フォーム・ロード時の初期メッセージ
		'======================================================================================
		
		Dim intIndex As Integer
		
		' Only Win32NT 5.1 takes action: when the primary screen is not at 16 bits per pixel, a
		' notice suggests switching to 16-bit colour. The 6.0 and 6.1 branches are empty, so every
		' other version passes silently.
		With System.Environment.OSVersion
			Select Case .Platform
				Case PlatformID.Win32NT
					Select Case .Version.Major
						Case 5
							Select Case .Version.Minor
								Case 1  'Windows XP（.Version.Revisionが"2600"だと未適用で"2758"で適用実行)
                                    If System.Windows.Forms.Screen.PrimaryScreen.BitsPerPixel <> 16 Then
                                        MsgBox("画面表示に異常が生じた場合、画面の色を１６ビットに変更して下さい。" & vbCr & vbCr & "[画面を右クリック]－[プロパティ]－[画面のプロパティ]－[設定タブ]－[画面の色]－[１６ビット]", MsgBoxStyle.Information, "「手動の歯車式計算機」を、ＷｉｎｄｏｗｓＸＰでご使用の方へのお知らせ")
                                    End If
							End Select
						Case 6
							Select Case .Version.Minor
								Case 0  'Windows Vista
								Case 1  'Windows 7
							End Select
					End Select
			End Select
		End With
		
		
		'実行中プログラムのパスを取得（名前なし）
		pubstr_ExePath = Application.StartupPath
		
		' Screen size comes from the primary screen's full bounds, not its working area. The
		' centre value is half the width, for example 1920 gives 960.
		pubintスクリーン高 = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
		pubintスクリーン幅 = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
		pubintスクリーン中央 = pubintスクリーン幅 * 0.5
		
		'透過で表示
		Me.TransparencyKey = Color.Red
		
		'フォーム最前面
		Me.TopMost = True
		
		'レバーのピクチャーを配列に格納
		ReDim picレバー(10)
		' ReDim with an upper bound of 10 gives slots 0 to 10, so lever n is reached directly as
		' picレバー(n). Slot 0 is filled too, but the loops below start at 1.
		picレバー(0) = picレバー00
		picレバー(1) = picレバー01
		picレバー(2) = picレバー02
		picレバー(3) = picレバー03
		picレバー(4) = picレバー04
		picレバー(5) = picレバー05
		picレバー(6) = picレバー06
		picレバー(7) = picレバー07
		picレバー(8) = picレバー08
		picレバー(9) = picレバー09
		picレバー(10) = picレバー10
		
		'上ダイアルのピクチャーを配列に格納
		ReDim picU(10)
		' Same layout as the levers: column n of the upper dial is picU(n).
		picU(0) = picU00
		picU(1) = picU01
		picU(2) = picU02
		picU(3) = picU03
		picU(4) = picU04
		picU(5) = picU05
		picU(6) = picU06
		picU(7) = picU07
		picU(8) = picU08
		picU(9) = picU09
		picU(10) = picU10
		
		'左ダイアルのピクチャーを配列に格納
		ReDim picL(10)
		' The left dial uses the same 0–10 layout as the upper dial.
		picL(0) = picL00
		picL(1) = picL01
		picL(2) = picL02
		picL(3) = picL03
		picL(4) = picL04
		picL(5) = picL05
		picL(6) = picL06
		picL(7) = picL07
		picL(8) = picL08
		picL(9) = picL09
		picL(10) = picL10
		
		'右ダイアルのピクチャーを配列に格納
		ReDim picR(20)
		' The right dial is twice as wide, with slots 0 to 20. Slot 1 holds the lowest-order
		' digit, as the test handlers below show.
		picR(0) = picR00
		picR(1) = picR01
		picR(2) = picR02
		picR(3) = picR03
		picR(4) = picR04
		picR(5) = picR05
		picR(6) = picR06
		picR(7) = picR07
		picR(8) = picR08
		picR(9) = picR09
		picR(10) = picR10
		picR(11) = picR11
		picR(12) = picR12
		picR(13) = picR13
		picR(14) = picR14
		picR(15) = picR15
		picR(16) = picR16
		picR(17) = picR17
		picR(18) = picR18
		picR(19) = picR19
		picR(20) = picR20
		
		
		
		'すべてのコントロールを配列に格納（色反転後の元色表示に使用）
		MyControls.Add(pic計算機中部)
		MyControls.Add(pic指針L)
		MyControls.Add(pic指針R)
		MyControls.Add(picLClear)
		MyControls.Add(picRClear)
		MyControls.Add(picRMove)
		MyControls.Add(cmd右桁送り)
		MyControls.Add(cmd左桁送り)
		MyControls.Add(cmd右端送り)
		MyControls.Add(cmd左端送り)
		MyControls.Add(cmd左シフト)
		MyControls.Add(cmd右シフト)
		MyControls.Add(picL00)
		MyControls.Add(picL01)
		MyControls.Add(picL02)
		MyControls.Add(picL03)
		MyControls.Add(picL04)
		MyControls.Add(picL05)
		MyControls.Add(picL06)
		MyControls.Add(picL07)
		MyControls.Add(picL08)
		MyControls.Add(picL09)
		MyControls.Add(picL10)
		MyControls.Add(picR00)
		MyControls.Add(picR01)
		MyControls.Add(picR02)
		MyControls.Add(picR03)
		MyControls.Add(picR04)
		MyControls.Add(picR05)
		MyControls.Add(picR06)
		MyControls.Add(picR07)
		MyControls.Add(picR08)
		MyControls.Add(picR09)
		MyControls.Add(picR10)
		MyControls.Add(picR11)
		MyControls.Add(picR12)
		MyControls.Add(picR13)
		MyControls.Add(picR14)
		MyControls.Add(picR15)
		MyControls.Add(picR16)
		MyControls.Add(picR17)
		MyControls.Add(picR18)
		MyControls.Add(picR19)
		MyControls.Add(picR20)
		MyControls.Add(Label5)
		MyControls.Add(Label6)
		MyControls.Add(Label7)
		MyControls.Add(Label8)
		MyControls.Add(Label9)
		MyControls.Add(Label10)
		MyControls.Add(pic赤指針L右)
		MyControls.Add(pic赤指針L左)
		MyControls.Add(pic赤指針R右)
		MyControls.Add(pic赤指針R左)
		
		'上エリアの説明ラベルをピクチャー・ボックスの中に移動
		pic計算機上部.Controls.Add(lbl上エリア説明)
		' Controls.Add re-parents the label, but its Top and Left still hold form coordinates.
		' Subtracting the container's position keeps it in the same place on screen. For example,
		' label Top 100 inside a box at Top 40 becomes 60. The transparent back colour then shows
		' the picture box rather than the form.
		lbl上エリア説明.BackColor = Color.Transparent
		lbl上エリア説明.Top = lbl上エリア説明.Top - pic計算機上部.Top
		lbl上エリア説明.Left = lbl上エリア説明.Left - pic計算機上部.Left
		
		'左エリアの説明ラベルをピクチャー・ボックスの中に移動
		pic計算機中部.Controls.Add(lbl左エリア説明)
		' Same re-parenting as above, into the middle picture box.
		lbl左エリア説明.BackColor = Color.Transparent
		lbl左エリア説明.Top = lbl左エリア説明.Top - pic計算機中部.Top
		lbl左エリア説明.Left = lbl左エリア説明.Left - pic計算機中部.Left
		
		'右エリアの説明ラベルをピクチャー・ボックスの中に移動
		pic計算機中部.Controls.Add(lbl右エリア説明)
		' The right-area label goes into the same middle box as the left one, converted the same
		' way.
		lbl右エリア説明.BackColor = Color.Transparent
		lbl右エリア説明.Top = lbl右エリア説明.Top - pic計算機中部.Top
		lbl右エリア説明.Left = lbl右エリア説明.Left - pic計算機中部.Left
		
		'上エリアの説明ラベル
		lbl上エリア説明.Text = "＋：加数" & "　" & "－：減数" & "　" & "Ｘ：被乗数"
		
		'左エリアの説明ラベル
		lbl左エリア説明.Text = "Ｘ：乗数"
		
		'右エリアの説明ラベル
		lbl右エリア説明.Text = "＋：和" & "　" & "－：差" & "　" & "Ｘ：積"
		
		
		'小移動計算機を読み込む
		frmParts.Show()
		
		'右ダイアルの表示を　０　にする
		For intIndex = 1 To 20
			' picN(1) is the image used for digit 0, matching the index rule in the upper-panel
			' click handler (digit d uses picN(d*8+1)). The current value is set equal to the new
			' one so that the value stored for each dial matches the image now shown.
			picR(intIndex).Image = picN(1).Image
			pubint_新表示値R(intIndex) = 0
			pubint_現表示値R(intIndex) = pubint_新表示値R(intIndex)
		Next intIndex
		
		'上ダイアル・左ダイアルと　レバー　の表示を　０　にする
		For intIndex = 1 To 10
			' Upper and left dials are reset together. The lever value mirrors the upper dial's
			' new value, so each lever starts at 0.
			picU(intIndex).Image = picN(1).Image
			picL(intIndex).Image = picN(1).Image
			pubint_新表示値U(intIndex) = 0
			pubint_レバー値(intIndex) = pubint_新表示値U(intIndex)
			pubint_新表示値L(intIndex) = 0
			pubint_現表示値L(intIndex) = pubint_新表示値L(intIndex)
		Next intIndex
		
		
		'ツールチップ
		ToolTip1 = New System.Windows.Forms.ToolTip(components)  'ToolTipＣ
		ToolTip1.InitialDelay = 1000  '初回表示までの遅延時間(msec)
		ToolTip1.ReshowDelay = 1000  'マウス移動後の再表示までの時間
		ToolTip1.AutoPopDelay = 10000  'ヒントの表示時間
		ToolTip1.ShowAlways = True  'フォーカス状況に関わらず表示するか
		''設定：(コントロール名, "ヒント文字列")
		ToolTip1.SetToolTip(Me.cmd終了, "閉じるボタン" & vbCr & "・プログラムを終了します。")
		ToolTip1.SetToolTip(Me.cmdヘルプ, "ヘルプ・ボタン" & vbCr & "・ヘルプ画面を表示します。")
		ToolTip1.SetToolTip(Me.picハンドル, "ハンドル（つまみ部分クリックで回転）" & vbCr & "・Ｘ＋算は左クリック（＋回転）して下さい。" & vbCr & "・÷－算は右クリック（－回転）して下さい。")
		ToolTip1.SetToolTip(Me.picUClear, "上クリア・ボタン（クリックで押下）" & vbCr & "・上ダイヤルをクリアーします。")
		ToolTip1.SetToolTip(Me.picLClear, "左クリア・ボタン（クリックで押下）" & vbCr & "・左ダイヤルをクリアーします。")
		ToolTip1.SetToolTip(Me.picRClear, "右クリア・ボタン（クリックで押下）" & vbCr & "・右ダイヤルをクリアーします。")
		ToolTip1.SetToolTip(Me.pic指針U, "上小数点指針（ドラッグで移動）" & vbCr & "・上ダイヤルの小数点位置を示します。")
		ToolTip1.SetToolTip(Me.pic指針L, "左小数点指針（ドラッグで移動）" & vbCr & "・左ダイヤルの小数点位置を示します。")
		ToolTip1.SetToolTip(Me.pic指針R, "右小数点指針（ドラッグで移動）" & vbCr & "・右ダイヤルの小数点位置を示します。")
		ToolTip1.SetToolTip(Me.picRMove, "右⇒上ムーブ・ボタン（クリックで押下）" & vbCr & "・右ダイヤルの数値を上ダイヤルへ移動します。" & vbCr & "（移動後、右ダイヤルはクリアされます）")
		ToolTip1.SetToolTip(Me.pic乗除ＳＷ, "Ｘ÷ＳＷ（ドラッグで移動）" & vbCr & "・Ｘ算はＸ側にドラッグして下さい。" & vbCr & "・÷算は÷側にドラッグして下さい。")
		ToolTip1.SetToolTip(Me.pic処理速度ＳＷ, "処理速度スライダー（ドラッグで移動）" & vbCr & "・高速はＨ側～低速はＬ側。この範囲内で処理速度を選べます。")
		ToolTip1.SetToolTip(Me.pic計算桁位置マーク, "計算桁位置マーク" & vbCr & "・現在の計算桁位置を示します。" & vbCr & "　この位置に、ハンドルの回転数が表示されます。")
		ToolTip1.SetToolTip(Me.cmd右桁送り, "右桁送りボタン（クリックで移動）" & vbCr & "・キャレージを右へ１桁移動します。" & vbCr & "　計算したい桁を、計算桁位置マークに合わせる時に使います。")
		ToolTip1.SetToolTip(Me.cmd左桁送り, "左桁送りボタン（クリックで移動）" & vbCr & "・キャレージを左へ１桁移動します。" & vbCr & "　計算したい桁を、計算桁位置マークに合わせる時に使います。")
		ToolTip1.SetToolTip(Me.cmd右端送り, "右端送りボタン（クリックで移動）" & vbCr & "・キャレージを右端へ移動します。" & vbCr & "　計算したい桁を、計算桁位置マークに合わせる時に使います。")
		ToolTip1.SetToolTip(Me.cmd左端送り, "左端送りボタン（クリックで移動）" & vbCr & "・キャレージを左端へ移動します。" & vbCr & "　計算したい桁を、計算桁位置マークに合わせる時に使います。")
		ToolTip1.SetToolTip(Me.cmd左シフト, "ダイヤル左シフト・ボタン（クリックで移動）" & vbCr & "・右ダイヤルの有効数字を左へ１桁移動します。" & vbCr & "　移動に伴い、左ダイヤルの小数点も連動します。")
		ToolTip1.SetToolTip(Me.cmd右シフト, "ダイヤル右シフト・ボタン（クリックで移動）" & vbCr & "・右ダイヤルの有効数字を右へ１桁移動します。" & vbCr & "　移動に伴い、左ダイヤルの小数点も連動します。")
		ToolTip1.SetToolTip(Me.picレバー01, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー02, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー03, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー04, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー05, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー06, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー07, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー08, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー09, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.picレバー10, "ダイヤル・レバー（ドラッグで移動）" & vbCr & "・０～９の位置に縦ドラッグして下さい。" & vbCr & "　結果は上ダイヤルに表示されます。")
		ToolTip1.SetToolTip(Me.chkSound, "サウンド・チェック" & vbCr & "・サウンドのＯＮ／ＯＦＦ選択を行います。")
		ToolTip1.SetToolTip(Me.cmd困ったとき, "困ったときボタン" & vbCr & "・故障などで使用できなくなり、困ったときに押して下さい。")
	End Sub
	
	''' <summary>
	''' Writes the fixed number 35187 into the right dial through the normal display routine, slot
	''' by slot.
	''' </summary>
	Private Sub test_cmd右数値セット_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles test_cmd右数値セット.Click
		Dim i As Double = 35187
		Dim j As Integer
		Dim intLen As Integer
		Dim int桁 As Integer
		Const intINDEXNUM As Integer = 20
		Dim str右値(intINDEXNUM + 1) As String  '文字列格納用
		Dim strValue As String
		
		intLen = 0
		int桁 = 0
		
		'数値を文字変数に格納
		strValue = Trim(Str(i))  '　」なしの文字
		intLen = Len(strValue)  '文字列の桁数
		'空白を「0」で置き換え
		For int桁 = 1 To intINDEXNUM
			str右値(int桁) = "0"
		Next int桁
		
		'１文字づつバラバラにする
		int桁 = 0
		' The text is walked from its last character, so slot 1 gets the ones digit. For 35187:
		' slot1=7, slot2=8, slot3=1, slot4=5, slot5=3, and slots 6–20 stay "0".
		For j = intLen To 1 Step -1
			int桁 = int桁 + 1
			str右値(int桁) = Mid(strValue, j, 1)
		Next j
		
		For int桁 = 1 To intINDEXNUM
			' W040 gets the picture, the value currently shown and the target digit. The shown
			' value is updated only after the call, so the routine still sees the old value.
			Call W040_数字表示処理(picR(int桁), pubint_現表示値R(int桁), Val(str右値(int桁)))
			pubint_現表示値R(int桁) = Val(str右値(int桁))
		Next int桁
	End Sub
	
	''' <summary>
	''' Same steps as the handler above, but with 0. strValue is "0", so only slot 1 is written, and
	''' it is written as "0". All twenty right dials go through W040 back to digit 0.
	''' </summary>
	Private Sub test_cmd右数値クリア_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles test_cmd右数値クリア.Click
		Dim i As Double = 0
		Dim intIndex As Integer
		Dim intLen As Integer
		Dim int桁 As Integer
		Const intINDEXNUM As Integer = 20
		Dim str右値(intINDEXNUM + 1) As String  '文字列格納用
		Dim strValue As String
		
		intLen = 0
		' int桁 must start at 0, because the split loop below pre-increments it before the first
		' write.
		int桁 = 0
		
		'数値を文字変数に格納
		strValue = Trim(Str(i))  '　」なしの文字
		intLen = Len(strValue)  '文字列の桁数
		'空白を「0」で置き換え
		For intIndex = 1 To intINDEXNUM
			str右値(intIndex) = "0"
		Next intIndex
		
		'１文字づつバラバラにする
		For intIndex = intLen To 1 Step -1
			int桁 = int桁 + 1
			str右値(int桁) = Mid(strValue, intIndex, 1)
		Next intIndex
		
		For intIndex = 1 To intINDEXNUM
			Call W040_数字表示処理(picR(intIndex), pubint_現表示値R(intIndex), Val(str右値(intIndex)))
			pubint_現表示値R(intIndex) = Val(str右値(intIndex))
		Next intIndex
	End Sub
	
	'************************************************************************************************
	'上ツマミをクリックした時の処理
	'************************************************************************************************
	Private Sub pic計算機上部_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic計算機上部.MouseClick
		' 99 marks "not hit": if either Select finds no matching range, the sentinel survives and
		' the handler exits.
		Dim intXnum As Integer = 99
		Dim intYnum As Integer = 99
		' Pixel Y of the top of the digit-0 row. The row lookup below and the lever placement both
		' count from it.
		Dim intYkijunTop As Integer = 92
		
		
		'X位置で上段のどのダイヤルかを決める
		'Xと上ダイヤルの　Image　を対応させる（上段の説明は小から大へ、Xが小さくなる）
		'ダイヤル上ツマミのX座標範囲を決める
		'X座標がダイヤル・ツマミの段の中にあるかを判断
		Select Case e.X
			' Each column band is 13 pixels wide on a 16-pixel pitch, with column 10 at the left
			' and column 1 at the right. The 424 minus the panel's Left converts form coordinates
			' into panel coordinates. For example, with the panel at Left 424, column 1 spans X
			' 184–196. Clicks in the 3-pixel gaps match no case.
			Case 40 + 424 - pic計算機上部.Left To 52 + 424 - pic計算機上部.Left
				intXnum = 10  '10段目
			Case 56 + 424 - pic計算機上部.Left To 68 + 424 - pic計算機上部.Left
				intXnum = 9  '9段目
			Case 72 + 424 - pic計算機上部.Left To 84 + 424 - pic計算機上部.Left
				intXnum = 8  '8段目
			Case 88 + 424 - pic計算機上部.Left To 100 + 424 - pic計算機上部.Left
				intXnum = 7  '7段目
			Case 104 + 424 - pic計算機上部.Left To 116 + 424 - pic計算機上部.Left
				intXnum = 6  '6段目
			Case 120 + 424 - pic計算機上部.Left To 132 + 424 - pic計算機上部.Left
				intXnum = 5  '5段目
			Case 136 + 424 - pic計算機上部.Left To 148 + 424 - pic計算機上部.Left
				intXnum = 4  '4段目
			Case 152 + 424 - pic計算機上部.Left To 164 + 424 - pic計算機上部.Left
				intXnum = 3  '3段目
			Case 168 + 424 - pic計算機上部.Left To 180 + 424 - pic計算機上部.Left
				intXnum = 2  '2段目
			Case 184 + 424 - pic計算機上部.Left To 196 + 424 - pic計算機上部.Left
				intXnum = 1  '1段目
		End Select
		
		'X座標が範囲外だったならば、何もせず終了
		If intXnum = 99 Then Exit Sub
		
		'Y位置で上段のどの目盛りかを決める
		'Yと上ダイヤルの　Image　を対応させる（Yが小さくなる）
		'目盛り・ツマミの範囲を決める
		'Y座標が目盛り・ツマミの中にあるかを判断
		Select Case e.Y
			' Rows are 18 pixels apart. Row 0 covers 92–108 and row 9 covers 253–269. For example,
			' e.Y = 150 is 58 below the base, which falls in 53–70, so digit 3.
			Case intYkijunTop To intYkijunTop + 16
				intYnum = 0  '0の位置
			Case intYkijunTop + 17 To intYkijunTop + 34
				intYnum = 1
			Case intYkijunTop + 35 To intYkijunTop + 52
				intYnum = 2
			Case intYkijunTop + 53 To intYkijunTop + 70
				intYnum = 3
			Case intYkijunTop + 71 To intYkijunTop + 88
				intYnum = 4
			Case intYkijunTop + 89 To intYkijunTop + 106
				intYnum = 5
			Case intYkijunTop + 107 To intYkijunTop + 124
				intYnum = 6
			Case intYkijunTop + 125 To intYkijunTop + 142
				intYnum = 7
			Case intYkijunTop + 143 To intYkijunTop + 160
				intYnum = 8
			Case intYkijunTop + 161 To intYkijunTop + 177
				intYnum = 9
		End Select
		
		'Y座標が範囲外だったならば、何もせず終了
		If intYnum = 99 Then Exit Sub
		
		'クリックした段の上ダイアルの表示を、上段の説明を示す
		picU(intXnum).Image = picN(intYnum * 8 + 1).Image
		
		'レバーの値を、上段の説明を示す
		pubint_レバー値(intXnum) = intYnum
		
		'レバーの表示だけを、その目盛りに移動
		picレバー(intXnum).Top = intYnum * 18 + intYkijunTop
		
	End Sub
	
	'************************************************************************************************
	'計算機上部を押した時の処理（ドラッグの掴み位置を記録）
	'************************************************************************************************
	Private Sub pic計算機上部_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic計算機上部.MouseDown
		' The grab point is in panel coordinates. MouseMove subtracts it from later pointer
		' positions to get how far the form should move.
		pubpoi_MousePoint = New System.Drawing.Point(e.X, e.Y)
	End Sub
	
	'************************************************************************************************
	'計算機上部を移動する場合の処理
	'************************************************************************************************
	Private Sub pic計算機上部_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic計算機上部.MouseMove
		'******************************
		'座標確認処理
		'******************************
		'X,Y座標をラベルに表示
		test_lblＸ座標.Text = CType(e.X, String)
		' The pointer position is shown in the test labels on every move, whether or not a button
		' is held.
		test_lblＹ座標.Text = CType(e.Y, String)
		
		'******************************
		'マウス処理
		'******************************
		If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
										System.Windows.Forms.MouseButtons.Left Then
			'左ボタンを押しながら移動している場合
			Me.Location = New System.Drawing.Point(Me.Location.X + e.X - pubpoi_MousePoint.X, _
												Me.Location.Y + e.Y - pubpoi_MousePoint.Y)
			' While the left button is held, the form moves by the pointer's offset from the grab
			' point. For example, grabbing at (50,20) and moving to (55,18) shifts the form by
			' +5,−2, which keeps the grab point under the pointer. Without the button, the pointer
			' over the panel's digit area (X 280–460, Y 80–270) shows the default cursor, and
			' elsewhere shows the open-hand cursor.
			Cursor.Current = New Cursor(My.Resources.手ぐー.Handle)
		ElseIf (e.X > 280 And e.X < 460 And e.Y > 80 And e.Y < 270) Then
			'上部の数字の上では・・・
			Cursor.Current = Cursors.Default
		Else
			'その他の場所ならば・・・
			Cursor.Current = New Cursor(My.Resources.手ぱー.Handle)
		End If
		
	End Sub
	
	
	'************************************************************************************************
	'レバー01をクリックした時の処理
	'************************************************************************************************
	Private Sub picレバー01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー01.MouseDown
		' MouseDown only sets the shared "on" flag and the pointer's Y inside the lever. It does
		' not record which lever was pressed; the move and up handlers pass that number
		' themselves.
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー01_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー01.MouseMove
		' The sender, this lever's number and the pointer's Y relative to the lever are passed on.
		' The drag itself is handled in W050.
		Call W050_レバー_MouseMove処理(CType(sender, Control), 1, e.Y)
	End Sub
	
	Private Sub picレバー01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー01.MouseUp
		' Release handling for lever 1 is done by W060, which receives the same lever number.
		Call W060_レバー_MouseUp処理(CType(sender, Control), 1)
	End Sub
	
	''' <summary>
	''' Levers 2 to 10 repeat lever 1's three handlers exactly. Only the lever number passed to W050
	''' and W060 changes, and it must match the picレバー slot of the control.
	''' </summary>
	Private Sub picレバー02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー02.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー02.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 2, e.Y)
	End Sub
	
	Private Sub picレバー02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー02.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 2)
	End Sub
	
	Private Sub picレバー03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー03.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー03.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 3, e.Y)
	End Sub
	
	Private Sub picレバー03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー03.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 3)
	End Sub
	
	Private Sub picレバー04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー04.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー04.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 4, e.Y)
	End Sub
	
	Private Sub picレバー04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー04.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 4)
	End Sub
	
	Private Sub picレバー05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー05.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー05.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 5, e.Y)
	End Sub
	
	Private Sub picレバー05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー05.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 5)
	End Sub
	
	Private Sub picレバー06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー06.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー06.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 6, e.Y)
	End Sub
	
	Private Sub picレバー06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー06.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 6)
	End Sub
	
	Private Sub picレバー07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー07.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー07.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 7, e.Y)
	End Sub
	
	Private Sub picレバー07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー07.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 7)
	End Sub
	
	Private Sub picレバー08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー08.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー08_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー08.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 8, e.Y)
	End Sub
	
	Private Sub picレバー08_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー08.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 8)
	End Sub
	
	Private Sub picレバー09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー09.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー09_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー09.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 9, e.Y)
	End Sub
	
	Private Sub picレバー09_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー09.MouseUp
		Call W060_レバー_MouseUp処理(CType(sender, Control), 9)
	End Sub
	
	''' <summary>
	''' Lever 10 is the highest column and matches picレバー(10), the last slot set up at load.
	''' </summary>
	Private Sub picレバー10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー10.MouseDown
		pubstr_ＳＷレバー = "on"
		pubint_StartY = e.Y
	End Sub
	
	Private Sub picレバー10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー10.MouseMove
		Call W050_レバー_MouseMove処理(CType(sender, Control), 10, e.Y)
	End Sub
	
	Private Sub picレバー10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picレバー10.MouseUp
		' Passing 10 here keeps the release tied to the same column the move handler used.
		Call W060_レバー_MouseUp処理(CType(sender, Control), 10)
	End Sub
End Class
