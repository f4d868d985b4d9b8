Partial Class frmGearTypeCalc
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGearTypeCalc))
        Me.pic計算機上部 = New System.Windows.Forms.PictureBox()
        Me.pic計算機下部 = New System.Windows.Forms.PictureBox()
        Me.picハンドル = New System.Windows.Forms.PictureBox()
        Me.picU10 = New System.Windows.Forms.PictureBox()
        Me.picU01 = New System.Windows.Forms.PictureBox()
        Me.picU02 = New System.Windows.Forms.PictureBox()
        Me.picU03 = New System.Windows.Forms.PictureBox()
        Me.picU04 = New System.Windows.Forms.PictureBox()
        Me.picU05 = New System.Windows.Forms.PictureBox()
        Me.picU06 = New System.Windows.Forms.PictureBox()
        Me.picU07 = New System.Windows.Forms.PictureBox()
        Me.picU09 = New System.Windows.Forms.PictureBox()
        Me.picU08 = New System.Windows.Forms.PictureBox()
        Me.pic指針U = New System.Windows.Forms.PictureBox()
        Me.picUClear = New System.Windows.Forms.PictureBox()
        Me.test_cmd右数値セット = New System.Windows.Forms.Button()
        Me.picU00 = New System.Windows.Forms.PictureBox()
        Me.test_cmd右数値クリア = New System.Windows.Forms.Button()
        Me.picレバー01 = New System.Windows.Forms.PictureBox()
        Me.picレバー00 = New System.Windows.Forms.PictureBox()
        Me.picレバー02 = New System.Windows.Forms.PictureBox()
        Me.picレバー03 = New System.Windows.Forms.PictureBox()
        Me.picレバー04 = New System.Windows.Forms.PictureBox()
        Me.picレバー05 = New System.Windows.Forms.PictureBox()
        Me.picレバー06 = New System.Windows.Forms.PictureBox()
        Me.picレバー07 = New System.Windows.Forms.PictureBox()
        Me.picレバー08 = New System.Windows.Forms.PictureBox()
        Me.picレバー09 = New System.Windows.Forms.PictureBox()
        Me.picレバー10 = New System.Windows.Forms.PictureBox()
        Me.test_lblＸ座標 = New System.Windows.Forms.Label()
        Me.test_lblＹ座標 = New System.Windows.Forms.Label()
        Me.picR01 = New System.Windows.Forms.PictureBox()
        Me.picR02 = New System.Windows.Forms.PictureBox()
        Me.picRMove = New System.Windows.Forms.PictureBox()
        Me.picR03 = New System.Windows.Forms.PictureBox()
        Me.pic計算機中部 = New System.Windows.Forms.PictureBox()
        Me.picR04 = New System.Windows.Forms.PictureBox()
        Me.picR05 = New System.Windows.Forms.PictureBox()
        Me.picR06 = New System.Windows.Forms.PictureBox()
        Me.picR07 = New System.Windows.Forms.PictureBox()
        Me.picR08 = New System.Windows.Forms.PictureBox()
        Me.picR09 = New System.Windows.Forms.PictureBox()
        Me.picR10 = New System.Windows.Forms.PictureBox()
        Me.picR11 = New System.Windows.Forms.PictureBox()
        Me.picR12 = New System.Windows.Forms.PictureBox()
        Me.picR13 = New System.Windows.Forms.PictureBox()
        Me.picR14 = New System.Windows.Forms.PictureBox()
        Me.picR15 = New System.Windows.Forms.PictureBox()
        Me.picR16 = New System.Windows.Forms.PictureBox()
        Me.picR17 = New System.Windows.Forms.PictureBox()
        Me.picR18 = New System.Windows.Forms.PictureBox()
        Me.picR19 = New System.Windows.Forms.PictureBox()
        Me.picR20 = New System.Windows.Forms.PictureBox()
        Me.picL01 = New System.Windows.Forms.PictureBox()
        Me.picL02 = New System.Windows.Forms.PictureBox()
        Me.picL03 = New System.Windows.Forms.PictureBox()
        Me.picL04 = New System.Windows.Forms.PictureBox()
        Me.picL05 = New System.Windows.Forms.PictureBox()
        Me.picL06 = New System.Windows.Forms.PictureBox()
        Me.picL07 = New System.Windows.Forms.PictureBox()
        Me.picL08 = New System.Windows.Forms.PictureBox()
        Me.picL09 = New System.Windows.Forms.PictureBox()
        Me.picL10 = New System.Windows.Forms.PictureBox()
        Me.pic指針R = New System.Windows.Forms.PictureBox()
        Me.pic指針L = New System.Windows.Forms.PictureBox()
        Me.picLClear = New System.Windows.Forms.PictureBox()
        Me.picRClear = New System.Windows.Forms.PictureBox()
        Me.picR00 = New System.Windows.Forms.PictureBox()
        Me.picL00 = New System.Windows.Forms.PictureBox()
        Me.cmd右桁送り = New System.Windows.Forms.Button()
        Me.cmd左桁送り = New System.Windows.Forms.Button()
        Me.cmd終了 = New System.Windows.Forms.Button()
        Me.pic乗除ＳＷ = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.test_lblレバーや指針の座標 = New System.Windows.Forms.Label()
        Me.pic処理速度ＳＷ = New System.Windows.Forms.PictureBox()
        Me.cmdテスト = New System.Windows.Forms.Button()
        Me.lbl右エリア説明 = New System.Windows.Forms.Label()
        Me.lbl左エリア説明 = New System.Windows.Forms.Label()
        Me.lbl上エリア説明 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.cmd左シフト = New System.Windows.Forms.Button()
        Me.cmd右シフト = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pic赤指針L左 = New System.Windows.Forms.PictureBox()
        Me.pic赤指針L右 = New System.Windows.Forms.PictureBox()
        Me.pic赤指針R左 = New System.Windows.Forms.PictureBox()
        Me.pic赤指針R右 = New System.Windows.Forms.PictureBox()
        Me.pic青指針_原本 = New System.Windows.Forms.PictureBox()
        Me.pic黄指針_原本 = New System.Windows.Forms.PictureBox()
        Me.cmd左端送り = New System.Windows.Forms.Button()
        Me.cmd右端送り = New System.Windows.Forms.Button()
        Me.chkSound = New System.Windows.Forms.CheckBox()
        Me.pic計算桁位置マーク = New System.Windows.Forms.PictureBox()
        Me.cmd困ったとき = New System.Windows.Forms.Button()
        CType(Me.pic計算機上部, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic計算機下部, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picハンドル, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic指針U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picレバー10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic計算機中部, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic指針R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic指針L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗除ＳＷ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic処理速度ＳＷ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic赤指針L左, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic赤指針L右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic赤指針R左, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic赤指針R右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic青指針_原本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic黄指針_原本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic計算桁位置マーク, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic計算機上部
        '
        Me.pic計算機上部.Image = CType(resources.GetObject("pic計算機上部.Image"), System.Drawing.Image)
        Me.pic計算機上部.Location = New System.Drawing.Point(176, 0)
        Me.pic計算機上部.Name = "pic計算機上部"
        Me.pic計算機上部.Size = New System.Drawing.Size(547, 307)
        Me.pic計算機上部.TabIndex = 0
        Me.pic計算機上部.TabStop = False
        '
        'pic計算機下部
        '
        Me.pic計算機下部.Image = CType(resources.GetObject("pic計算機下部.Image"), System.Drawing.Image)
        Me.pic計算機下部.Location = New System.Drawing.Point(176, 446)
        Me.pic計算機下部.Name = "pic計算機下部"
        Me.pic計算機下部.Size = New System.Drawing.Size(547, 69)
        Me.pic計算機下部.TabIndex = 2
        Me.pic計算機下部.TabStop = False
        '
        'picハンドル
        '
        Me.picハンドル.Cursor = System.Windows.Forms.Cursors.Default
        Me.picハンドル.Image = CType(resources.GetObject("picハンドル.Image"), System.Drawing.Image)
        Me.picハンドル.Location = New System.Drawing.Point(719, 94)
        Me.picハンドル.Name = "picハンドル"
        Me.picハンドル.Size = New System.Drawing.Size(106, 148)
        Me.picハンドル.TabIndex = 3
        Me.picハンドル.TabStop = False
        '
        'picU10
        '
        Me.picU10.BackColor = System.Drawing.Color.Black
        Me.picU10.Location = New System.Drawing.Point(464, 60)
        Me.picU10.Name = "picU10"
        Me.picU10.Size = New System.Drawing.Size(11, 16)
        Me.picU10.TabIndex = 4
        Me.picU10.TabStop = False
        '
        'picU01
        '
        Me.picU01.BackColor = System.Drawing.Color.Black
        Me.picU01.Location = New System.Drawing.Point(608, 60)
        Me.picU01.Name = "picU01"
        Me.picU01.Size = New System.Drawing.Size(11, 16)
        Me.picU01.TabIndex = 5
        Me.picU01.TabStop = False
        '
        'picU02
        '
        Me.picU02.BackColor = System.Drawing.Color.Black
        Me.picU02.Location = New System.Drawing.Point(592, 60)
        Me.picU02.Name = "picU02"
        Me.picU02.Size = New System.Drawing.Size(11, 16)
        Me.picU02.TabIndex = 6
        Me.picU02.TabStop = False
        '
        'picU03
        '
        Me.picU03.BackColor = System.Drawing.Color.Black
        Me.picU03.Location = New System.Drawing.Point(576, 60)
        Me.picU03.Name = "picU03"
        Me.picU03.Size = New System.Drawing.Size(11, 16)
        Me.picU03.TabIndex = 7
        Me.picU03.TabStop = False
        '
        'picU04
        '
        Me.picU04.BackColor = System.Drawing.Color.Black
        Me.picU04.Location = New System.Drawing.Point(560, 60)
        Me.picU04.Name = "picU04"
        Me.picU04.Size = New System.Drawing.Size(11, 16)
        Me.picU04.TabIndex = 8
        Me.picU04.TabStop = False
        '
        'picU05
        '
        Me.picU05.BackColor = System.Drawing.Color.Black
        Me.picU05.Location = New System.Drawing.Point(544, 60)
        Me.picU05.Name = "picU05"
        Me.picU05.Size = New System.Drawing.Size(11, 16)
        Me.picU05.TabIndex = 9
        Me.picU05.TabStop = False
        '
        'picU06
        '
        Me.picU06.BackColor = System.Drawing.Color.Black
        Me.picU06.Location = New System.Drawing.Point(528, 60)
        Me.picU06.Name = "picU06"
        Me.picU06.Size = New System.Drawing.Size(11, 16)
        Me.picU06.TabIndex = 10
        Me.picU06.TabStop = False
        '
        'picU07
        '
        Me.picU07.BackColor = System.Drawing.Color.Black
        Me.picU07.Location = New System.Drawing.Point(512, 60)
        Me.picU07.Name = "picU07"
        Me.picU07.Size = New System.Drawing.Size(11, 16)
        Me.picU07.TabIndex = 11
        Me.picU07.TabStop = False
        '
        'picU09
        '
        Me.picU09.BackColor = System.Drawing.Color.Black
        Me.picU09.Location = New System.Drawing.Point(480, 60)
        Me.picU09.Name = "picU09"
        Me.picU09.Size = New System.Drawing.Size(11, 16)
        Me.picU09.TabIndex = 12
        Me.picU09.TabStop = False
        '
        'picU08
        '
        Me.picU08.BackColor = System.Drawing.Color.Black
        Me.picU08.Location = New System.Drawing.Point(496, 60)
        Me.picU08.Name = "picU08"
        Me.picU08.Size = New System.Drawing.Size(11, 16)
        Me.picU08.TabIndex = 13
        Me.picU08.TabStop = False
        '
        'pic指針U
        '
        Me.pic指針U.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic指針U.Image = CType(resources.GetObject("pic指針U.Image"), System.Drawing.Image)
        Me.pic指針U.Location = New System.Drawing.Point(613, 28)
        Me.pic指針U.Name = "pic指針U"
        Me.pic指針U.Size = New System.Drawing.Size(18, 30)
        Me.pic指針U.TabIndex = 44
        Me.pic指針U.TabStop = False
        '
        'picUClear
        '
        Me.picUClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picUClear.Image = CType(resources.GetObject("picUClear.Image"), System.Drawing.Image)
        Me.picUClear.Location = New System.Drawing.Point(642, 115)
        Me.picUClear.Name = "picUClear"
        Me.picUClear.Size = New System.Drawing.Size(62, 31)
        Me.picUClear.TabIndex = 49
        Me.picUClear.TabStop = False
        '
        'test_cmd右数値セット
        '
        Me.test_cmd右数値セット.Location = New System.Drawing.Point(729, 433)
        Me.test_cmd右数値セット.Name = "test_cmd右数値セット"
        Me.test_cmd右数値セット.Size = New System.Drawing.Size(76, 19)
        Me.test_cmd右数値セット.TabIndex = 51
        Me.test_cmd右数値セット.Text = "右数値セット"
        Me.test_cmd右数値セット.UseVisualStyleBackColor = True
        Me.test_cmd右数値セット.Visible = False
        '
        'picU00
        '
        Me.picU00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picU00.Location = New System.Drawing.Point(625, 60)
        Me.picU00.Name = "picU00"
        Me.picU00.Size = New System.Drawing.Size(11, 16)
        Me.picU00.TabIndex = 54
        Me.picU00.TabStop = False
        Me.picU00.Visible = False
        '
        'test_cmd右数値クリア
        '
        Me.test_cmd右数値クリア.Location = New System.Drawing.Point(811, 433)
        Me.test_cmd右数値クリア.Name = "test_cmd右数値クリア"
        Me.test_cmd右数値クリア.Size = New System.Drawing.Size(76, 19)
        Me.test_cmd右数値クリア.TabIndex = 55
        Me.test_cmd右数値クリア.Text = "右数値クリア"
        Me.test_cmd右数値クリア.UseVisualStyleBackColor = True
        Me.test_cmd右数値クリア.Visible = False
        '
        'picレバー01
        '
        Me.picレバー01.BackColor = System.Drawing.Color.Yellow
        Me.picレバー01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー01.Image = CType(resources.GetObject("picレバー01.Image"), System.Drawing.Image)
        Me.picレバー01.Location = New System.Drawing.Point(617, 92)
        Me.picレバー01.Name = "picレバー01"
        Me.picレバー01.Size = New System.Drawing.Size(9, 16)
        Me.picレバー01.TabIndex = 57
        Me.picレバー01.TabStop = False
        '
        'picレバー00
        '
        Me.picレバー00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picレバー00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picレバー00.Location = New System.Drawing.Point(632, 92)
        Me.picレバー00.Name = "picレバー00"
        Me.picレバー00.Size = New System.Drawing.Size(9, 16)
        Me.picレバー00.TabIndex = 59
        Me.picレバー00.TabStop = False
        Me.picレバー00.Visible = False
        '
        'picレバー02
        '
        Me.picレバー02.BackColor = System.Drawing.Color.Yellow
        Me.picレバー02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー02.Image = CType(resources.GetObject("picレバー02.Image"), System.Drawing.Image)
        Me.picレバー02.Location = New System.Drawing.Point(602, 92)
        Me.picレバー02.Name = "picレバー02"
        Me.picレバー02.Size = New System.Drawing.Size(9, 16)
        Me.picレバー02.TabIndex = 60
        Me.picレバー02.TabStop = False
        '
        'picレバー03
        '
        Me.picレバー03.BackColor = System.Drawing.Color.Yellow
        Me.picレバー03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー03.Image = CType(resources.GetObject("picレバー03.Image"), System.Drawing.Image)
        Me.picレバー03.Location = New System.Drawing.Point(585, 92)
        Me.picレバー03.Name = "picレバー03"
        Me.picレバー03.Size = New System.Drawing.Size(9, 16)
        Me.picレバー03.TabIndex = 61
        Me.picレバー03.TabStop = False
        '
        'picレバー04
        '
        Me.picレバー04.BackColor = System.Drawing.Color.Yellow
        Me.picレバー04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー04.Image = CType(resources.GetObject("picレバー04.Image"), System.Drawing.Image)
        Me.picレバー04.Location = New System.Drawing.Point(569, 92)
        Me.picレバー04.Name = "picレバー04"
        Me.picレバー04.Size = New System.Drawing.Size(9, 16)
        Me.picレバー04.TabIndex = 62
        Me.picレバー04.TabStop = False
        '
        'picレバー05
        '
        Me.picレバー05.BackColor = System.Drawing.Color.Yellow
        Me.picレバー05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー05.Image = CType(resources.GetObject("picレバー05.Image"), System.Drawing.Image)
        Me.picレバー05.Location = New System.Drawing.Point(553, 92)
        Me.picレバー05.Name = "picレバー05"
        Me.picレバー05.Size = New System.Drawing.Size(9, 16)
        Me.picレバー05.TabIndex = 63
        Me.picレバー05.TabStop = False
        '
        'picレバー06
        '
        Me.picレバー06.BackColor = System.Drawing.Color.Yellow
        Me.picレバー06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー06.Image = CType(resources.GetObject("picレバー06.Image"), System.Drawing.Image)
        Me.picレバー06.Location = New System.Drawing.Point(537, 92)
        Me.picレバー06.Name = "picレバー06"
        Me.picレバー06.Size = New System.Drawing.Size(9, 16)
        Me.picレバー06.TabIndex = 64
        Me.picレバー06.TabStop = False
        '
        'picレバー07
        '
        Me.picレバー07.BackColor = System.Drawing.Color.Yellow
        Me.picレバー07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー07.Image = CType(resources.GetObject("picレバー07.Image"), System.Drawing.Image)
        Me.picレバー07.Location = New System.Drawing.Point(521, 92)
        Me.picレバー07.Name = "picレバー07"
        Me.picレバー07.Size = New System.Drawing.Size(9, 16)
        Me.picレバー07.TabIndex = 65
        Me.picレバー07.TabStop = False
        '
        'picレバー08
        '
        Me.picレバー08.BackColor = System.Drawing.Color.Yellow
        Me.picレバー08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー08.Image = CType(resources.GetObject("picレバー08.Image"), System.Drawing.Image)
        Me.picレバー08.Location = New System.Drawing.Point(505, 92)
        Me.picレバー08.Name = "picレバー08"
        Me.picレバー08.Size = New System.Drawing.Size(9, 16)
        Me.picレバー08.TabIndex = 66
        Me.picレバー08.TabStop = False
        '
        'picレバー09
        '
        Me.picレバー09.BackColor = System.Drawing.Color.Yellow
        Me.picレバー09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー09.Image = CType(resources.GetObject("picレバー09.Image"), System.Drawing.Image)
        Me.picレバー09.Location = New System.Drawing.Point(489, 92)
        Me.picレバー09.Name = "picレバー09"
        Me.picレバー09.Size = New System.Drawing.Size(9, 16)
        Me.picレバー09.TabIndex = 67
        Me.picレバー09.TabStop = False
        '
        'picレバー10
        '
        Me.picレバー10.BackColor = System.Drawing.Color.Yellow
        Me.picレバー10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picレバー10.Image = CType(resources.GetObject("picレバー10.Image"), System.Drawing.Image)
        Me.picレバー10.Location = New System.Drawing.Point(473, 92)
        Me.picレバー10.Name = "picレバー10"
        Me.picレバー10.Size = New System.Drawing.Size(9, 16)
        Me.picレバー10.TabIndex = 68
        Me.picレバー10.TabStop = False
        '
        'test_lblＸ座標
        '
        Me.test_lblＸ座標.AutoSize = True
        Me.test_lblＸ座標.BackColor = System.Drawing.Color.White
        Me.test_lblＸ座標.Location = New System.Drawing.Point(739, 465)
        Me.test_lblＸ座標.Name = "test_lblＸ座標"
        Me.test_lblＸ座標.Size = New System.Drawing.Size(37, 12)
        Me.test_lblＸ座標.TabIndex = 69
        Me.test_lblＸ座標.Text = "Ｘ座標"
        Me.test_lblＸ座標.Visible = False
        '
        'test_lblＹ座標
        '
        Me.test_lblＹ座標.AutoSize = True
        Me.test_lblＹ座標.BackColor = System.Drawing.Color.White
        Me.test_lblＹ座標.Location = New System.Drawing.Point(782, 465)
        Me.test_lblＹ座標.Name = "test_lblＹ座標"
        Me.test_lblＹ座標.Size = New System.Drawing.Size(37, 12)
        Me.test_lblＹ座標.TabIndex = 70
        Me.test_lblＹ座標.Text = "Ｙ座標"
        Me.test_lblＹ座標.Visible = False
        '
        'picR01
        '
        Me.picR01.BackColor = System.Drawing.Color.Black
        Me.picR01.Location = New System.Drawing.Point(609, 328)
        Me.picR01.Name = "picR01"
        Me.picR01.Size = New System.Drawing.Size(11, 16)
        Me.picR01.TabIndex = 74
        Me.picR01.TabStop = False
        '
        'picR02
        '
        Me.picR02.BackColor = System.Drawing.Color.Black
        Me.picR02.Location = New System.Drawing.Point(593, 328)
        Me.picR02.Name = "picR02"
        Me.picR02.Size = New System.Drawing.Size(11, 16)
        Me.picR02.TabIndex = 75
        Me.picR02.TabStop = False
        '
        'picRMove
        '
        Me.picRMove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRMove.Image = CType(resources.GetObject("picRMove.Image"), System.Drawing.Image)
        Me.picRMove.Location = New System.Drawing.Point(721, 320)
        Me.picRMove.Name = "picRMove"
        Me.picRMove.Size = New System.Drawing.Size(73, 31)
        Me.picRMove.TabIndex = 108
        Me.picRMove.TabStop = False
        '
        'picR03
        '
        Me.picR03.BackColor = System.Drawing.Color.Black
        Me.picR03.Location = New System.Drawing.Point(577, 328)
        Me.picR03.Name = "picR03"
        Me.picR03.Size = New System.Drawing.Size(11, 16)
        Me.picR03.TabIndex = 76
        Me.picR03.TabStop = False
        '
        'pic計算機中部
        '
        Me.pic計算機中部.BackColor = System.Drawing.Color.Red
        Me.pic計算機中部.Image = CType(resources.GetObject("pic計算機中部.Image"), System.Drawing.Image)
        Me.pic計算機中部.Location = New System.Drawing.Point(0, 278)
        Me.pic計算機中部.Name = "pic計算機中部"
        Me.pic計算機中部.Size = New System.Drawing.Size(723, 196)
        Me.pic計算機中部.TabIndex = 73
        Me.pic計算機中部.TabStop = False
        '
        'picR04
        '
        Me.picR04.BackColor = System.Drawing.Color.Black
        Me.picR04.Location = New System.Drawing.Point(561, 328)
        Me.picR04.Name = "picR04"
        Me.picR04.Size = New System.Drawing.Size(11, 16)
        Me.picR04.TabIndex = 77
        Me.picR04.TabStop = False
        '
        'picR05
        '
        Me.picR05.BackColor = System.Drawing.Color.Black
        Me.picR05.Location = New System.Drawing.Point(545, 328)
        Me.picR05.Name = "picR05"
        Me.picR05.Size = New System.Drawing.Size(11, 16)
        Me.picR05.TabIndex = 78
        Me.picR05.TabStop = False
        '
        'picR06
        '
        Me.picR06.BackColor = System.Drawing.Color.Black
        Me.picR06.Location = New System.Drawing.Point(529, 328)
        Me.picR06.Name = "picR06"
        Me.picR06.Size = New System.Drawing.Size(11, 16)
        Me.picR06.TabIndex = 79
        Me.picR06.TabStop = False
        '
        'picR07
        '
        Me.picR07.BackColor = System.Drawing.Color.Black
        Me.picR07.Location = New System.Drawing.Point(513, 328)
        Me.picR07.Name = "picR07"
        Me.picR07.Size = New System.Drawing.Size(11, 16)
        Me.picR07.TabIndex = 80
        Me.picR07.TabStop = False
        '
        'picR08
        '
        Me.picR08.BackColor = System.Drawing.Color.Black
        Me.picR08.Location = New System.Drawing.Point(497, 328)
        Me.picR08.Name = "picR08"
        Me.picR08.Size = New System.Drawing.Size(11, 16)
        Me.picR08.TabIndex = 81
        Me.picR08.TabStop = False
        '
        'picR09
        '
        Me.picR09.BackColor = System.Drawing.Color.Black
        Me.picR09.Location = New System.Drawing.Point(481, 328)
        Me.picR09.Name = "picR09"
        Me.picR09.Size = New System.Drawing.Size(11, 16)
        Me.picR09.TabIndex = 82
        Me.picR09.TabStop = False
        '
        'picR10
        '
        Me.picR10.BackColor = System.Drawing.Color.Black
        Me.picR10.Location = New System.Drawing.Point(465, 328)
        Me.picR10.Name = "picR10"
        Me.picR10.Size = New System.Drawing.Size(11, 16)
        Me.picR10.TabIndex = 83
        Me.picR10.TabStop = False
        '
        'picR11
        '
        Me.picR11.BackColor = System.Drawing.Color.Black
        Me.picR11.Location = New System.Drawing.Point(449, 328)
        Me.picR11.Name = "picR11"
        Me.picR11.Size = New System.Drawing.Size(11, 16)
        Me.picR11.TabIndex = 84
        Me.picR11.TabStop = False
        '
        'picR12
        '
        Me.picR12.BackColor = System.Drawing.Color.Black
        Me.picR12.Location = New System.Drawing.Point(433, 328)
        Me.picR12.Name = "picR12"
        Me.picR12.Size = New System.Drawing.Size(11, 16)
        Me.picR12.TabIndex = 85
        Me.picR12.TabStop = False
        '
        'picR13
        '
        Me.picR13.BackColor = System.Drawing.Color.Black
        Me.picR13.Location = New System.Drawing.Point(417, 328)
        Me.picR13.Name = "picR13"
        Me.picR13.Size = New System.Drawing.Size(11, 16)
        Me.picR13.TabIndex = 86
        Me.picR13.TabStop = False
        '
        'picR14
        '
        Me.picR14.BackColor = System.Drawing.Color.Black
        Me.picR14.Location = New System.Drawing.Point(401, 328)
        Me.picR14.Name = "picR14"
        Me.picR14.Size = New System.Drawing.Size(11, 16)
        Me.picR14.TabIndex = 87
        Me.picR14.TabStop = False
        '
        'picR15
        '
        Me.picR15.BackColor = System.Drawing.Color.Black
        Me.picR15.Location = New System.Drawing.Point(385, 328)
        Me.picR15.Name = "picR15"
        Me.picR15.Size = New System.Drawing.Size(11, 16)
        Me.picR15.TabIndex = 88
        Me.picR15.TabStop = False
        '
        'picR16
        '
        Me.picR16.BackColor = System.Drawing.Color.Black
        Me.picR16.Location = New System.Drawing.Point(369, 328)
        Me.picR16.Name = "picR16"
        Me.picR16.Size = New System.Drawing.Size(11, 16)
        Me.picR16.TabIndex = 89
        Me.picR16.TabStop = False
        '
        'picR17
        '
        Me.picR17.BackColor = System.Drawing.Color.Black
        Me.picR17.Location = New System.Drawing.Point(353, 328)
        Me.picR17.Name = "picR17"
        Me.picR17.Size = New System.Drawing.Size(11, 16)
        Me.picR17.TabIndex = 90
        Me.picR17.TabStop = False
        '
        'picR18
        '
        Me.picR18.BackColor = System.Drawing.Color.Black
        Me.picR18.Location = New System.Drawing.Point(337, 328)
        Me.picR18.Name = "picR18"
        Me.picR18.Size = New System.Drawing.Size(11, 16)
        Me.picR18.TabIndex = 91
        Me.picR18.TabStop = False
        '
        'picR19
        '
        Me.picR19.BackColor = System.Drawing.Color.Black
        Me.picR19.Location = New System.Drawing.Point(321, 328)
        Me.picR19.Name = "picR19"
        Me.picR19.Size = New System.Drawing.Size(11, 16)
        Me.picR19.TabIndex = 92
        Me.picR19.TabStop = False
        '
        'picR20
        '
        Me.picR20.BackColor = System.Drawing.Color.Black
        Me.picR20.Location = New System.Drawing.Point(305, 328)
        Me.picR20.Name = "picR20"
        Me.picR20.Size = New System.Drawing.Size(11, 16)
        Me.picR20.TabIndex = 93
        Me.picR20.TabStop = False
        '
        'picL01
        '
        Me.picL01.BackColor = System.Drawing.Color.Black
        Me.picL01.Location = New System.Drawing.Point(241, 328)
        Me.picL01.Name = "picL01"
        Me.picL01.Size = New System.Drawing.Size(11, 16)
        Me.picL01.TabIndex = 94
        Me.picL01.TabStop = False
        '
        'picL02
        '
        Me.picL02.BackColor = System.Drawing.Color.Black
        Me.picL02.Location = New System.Drawing.Point(225, 328)
        Me.picL02.Name = "picL02"
        Me.picL02.Size = New System.Drawing.Size(11, 16)
        Me.picL02.TabIndex = 95
        Me.picL02.TabStop = False
        '
        'picL03
        '
        Me.picL03.BackColor = System.Drawing.Color.Black
        Me.picL03.Location = New System.Drawing.Point(209, 328)
        Me.picL03.Name = "picL03"
        Me.picL03.Size = New System.Drawing.Size(11, 16)
        Me.picL03.TabIndex = 96
        Me.picL03.TabStop = False
        '
        'picL04
        '
        Me.picL04.BackColor = System.Drawing.Color.Black
        Me.picL04.Location = New System.Drawing.Point(193, 328)
        Me.picL04.Name = "picL04"
        Me.picL04.Size = New System.Drawing.Size(11, 16)
        Me.picL04.TabIndex = 97
        Me.picL04.TabStop = False
        '
        'picL05
        '
        Me.picL05.BackColor = System.Drawing.Color.Black
        Me.picL05.Location = New System.Drawing.Point(177, 328)
        Me.picL05.Name = "picL05"
        Me.picL05.Size = New System.Drawing.Size(11, 16)
        Me.picL05.TabIndex = 98
        Me.picL05.TabStop = False
        '
        'picL06
        '
        Me.picL06.BackColor = System.Drawing.Color.Black
        Me.picL06.Location = New System.Drawing.Point(161, 328)
        Me.picL06.Name = "picL06"
        Me.picL06.Size = New System.Drawing.Size(11, 16)
        Me.picL06.TabIndex = 99
        Me.picL06.TabStop = False
        '
        'picL07
        '
        Me.picL07.BackColor = System.Drawing.Color.Black
        Me.picL07.Location = New System.Drawing.Point(145, 328)
        Me.picL07.Name = "picL07"
        Me.picL07.Size = New System.Drawing.Size(11, 16)
        Me.picL07.TabIndex = 100
        Me.picL07.TabStop = False
        '
        'picL08
        '
        Me.picL08.BackColor = System.Drawing.Color.Black
        Me.picL08.Location = New System.Drawing.Point(129, 328)
        Me.picL08.Name = "picL08"
        Me.picL08.Size = New System.Drawing.Size(11, 16)
        Me.picL08.TabIndex = 101
        Me.picL08.TabStop = False
        '
        'picL09
        '
        Me.picL09.BackColor = System.Drawing.Color.Black
        Me.picL09.Location = New System.Drawing.Point(113, 328)
        Me.picL09.Name = "picL09"
        Me.picL09.Size = New System.Drawing.Size(11, 16)
        Me.picL09.TabIndex = 102
        Me.picL09.TabStop = False
        '
        'picL10
        '
        Me.picL10.BackColor = System.Drawing.Color.Black
        Me.picL10.Location = New System.Drawing.Point(97, 328)
        Me.picL10.Name = "picL10"
        Me.picL10.Size = New System.Drawing.Size(11, 16)
        Me.picL10.TabIndex = 103
        Me.picL10.TabStop = False
        '
        'pic指針R
        '
        Me.pic指針R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic指針R.Image = CType(resources.GetObject("pic指針R.Image"), System.Drawing.Image)
        Me.pic指針R.Location = New System.Drawing.Point(613, 348)
        Me.pic指針R.Name = "pic指針R"
        Me.pic指針R.Size = New System.Drawing.Size(18, 29)
        Me.pic指針R.TabIndex = 104
        Me.pic指針R.TabStop = False
        '
        'pic指針L
        '
        Me.pic指針L.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic指針L.Image = CType(resources.GetObject("pic指針L.Image"), System.Drawing.Image)
        Me.pic指針L.Location = New System.Drawing.Point(244, 348)
        Me.pic指針L.Name = "pic指針L"
        Me.pic指針L.Size = New System.Drawing.Size(18, 29)
        Me.pic指針L.TabIndex = 105
        Me.pic指針L.TabStop = False
        '
        'picLClear
        '
        Me.picLClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLClear.Image = CType(resources.GetObject("picLClear.Image"), System.Drawing.Image)
        Me.picLClear.Location = New System.Drawing.Point(15, 387)
        Me.picLClear.Name = "picLClear"
        Me.picLClear.Size = New System.Drawing.Size(62, 31)
        Me.picLClear.TabIndex = 106
        Me.picLClear.TabStop = False
        '
        'picRClear
        '
        Me.picRClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRClear.Image = CType(resources.GetObject("picRClear.Image"), System.Drawing.Image)
        Me.picRClear.Location = New System.Drawing.Point(642, 387)
        Me.picRClear.Name = "picRClear"
        Me.picRClear.Size = New System.Drawing.Size(62, 31)
        Me.picRClear.TabIndex = 107
        Me.picRClear.TabStop = False
        '
        'picR00
        '
        Me.picR00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picR00.Location = New System.Drawing.Point(624, 328)
        Me.picR00.Name = "picR00"
        Me.picR00.Size = New System.Drawing.Size(11, 16)
        Me.picR00.TabIndex = 109
        Me.picR00.TabStop = False
        Me.picR00.Visible = False
        '
        'picL00
        '
        Me.picL00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picL00.Location = New System.Drawing.Point(256, 328)
        Me.picL00.Name = "picL00"
        Me.picL00.Size = New System.Drawing.Size(11, 16)
        Me.picL00.TabIndex = 110
        Me.picL00.TabStop = False
        Me.picL00.Visible = False
        '
        'cmd右桁送り
        '
        Me.cmd右桁送り.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd右桁送り.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.cmd右桁送り.FlatAppearance.BorderSize = 0
        Me.cmd右桁送り.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd右桁送り.Image = CType(resources.GetObject("cmd右桁送り.Image"), System.Drawing.Image)
        Me.cmd右桁送り.Location = New System.Drawing.Point(177, 387)
        Me.cmd右桁送り.Name = "cmd右桁送り"
        Me.cmd右桁送り.Size = New System.Drawing.Size(35, 33)
        Me.cmd右桁送り.TabIndex = 111
        Me.cmd右桁送り.UseVisualStyleBackColor = True
        '
        'cmd左桁送り
        '
        Me.cmd左桁送り.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd左桁送り.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.cmd左桁送り.FlatAppearance.BorderSize = 0
        Me.cmd左桁送り.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd左桁送り.Image = CType(resources.GetObject("cmd左桁送り.Image"), System.Drawing.Image)
        Me.cmd左桁送り.Location = New System.Drawing.Point(135, 387)
        Me.cmd左桁送り.Name = "cmd左桁送り"
        Me.cmd左桁送り.Size = New System.Drawing.Size(35, 33)
        Me.cmd左桁送り.TabIndex = 112
        Me.cmd左桁送り.UseVisualStyleBackColor = True
        '
        'cmd終了
        '
        Me.cmd終了.BackColor = System.Drawing.Color.Transparent
        Me.cmd終了.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd終了.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd終了.ForeColor = System.Drawing.Color.Black
        Me.cmd終了.Image = CType(resources.GetObject("cmd終了.Image"), System.Drawing.Image)
        Me.cmd終了.Location = New System.Drawing.Point(680, 28)
        Me.cmd終了.Name = "cmd終了"
        Me.cmd終了.Size = New System.Drawing.Size(24, 21)
        Me.cmd終了.TabIndex = 114
        Me.cmd終了.UseVisualStyleBackColor = False
        '
        'pic乗除ＳＷ
        '
        Me.pic乗除ＳＷ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic乗除ＳＷ.Image = CType(resources.GetObject("pic乗除ＳＷ.Image"), System.Drawing.Image)
        Me.pic乗除ＳＷ.Location = New System.Drawing.Point(646, 207)
        Me.pic乗除ＳＷ.Name = "pic乗除ＳＷ"
        Me.pic乗除ＳＷ.Size = New System.Drawing.Size(17, 20)
        Me.pic乗除ＳＷ.TabIndex = 115
        Me.pic乗除ＳＷ.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(631, 210)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox1.TabIndex = 116
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(698, 210)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(13, 13)
        Me.PictureBox2.TabIndex = 117
        Me.PictureBox2.TabStop = False
        '
        'test_lblレバーや指針の座標
        '
        Me.test_lblレバーや指針の座標.AutoSize = True
        Me.test_lblレバーや指針の座標.BackColor = System.Drawing.SystemColors.Control
        Me.test_lblレバーや指針の座標.Location = New System.Drawing.Point(739, 492)
        Me.test_lblレバーや指針の座標.Name = "test_lblレバーや指針の座標"
        Me.test_lblレバーや指針の座標.Size = New System.Drawing.Size(102, 12)
        Me.test_lblレバーや指針の座標.TabIndex = 118
        Me.test_lblレバーや指針の座標.Text = "レバーや指針の座標"
        Me.test_lblレバーや指針の座標.Visible = False
        '
        'pic処理速度ＳＷ
        '
        Me.pic処理速度ＳＷ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic処理速度ＳＷ.Image = CType(resources.GetObject("pic処理速度ＳＷ.Image"), System.Drawing.Image)
        Me.pic処理速度ＳＷ.Location = New System.Drawing.Point(646, 472)
        Me.pic処理速度ＳＷ.Name = "pic処理速度ＳＷ"
        Me.pic処理速度ＳＷ.Size = New System.Drawing.Size(17, 20)
        Me.pic処理速度ＳＷ.TabIndex = 119
        Me.pic処理速度ＳＷ.TabStop = False
        '
        'cmdテスト
        '
        Me.cmdテスト.Location = New System.Drawing.Point(337, 4)
        Me.cmdテスト.Name = "cmdテスト"
        Me.cmdテスト.Size = New System.Drawing.Size(71, 20)
        Me.cmdテスト.TabIndex = 120
        Me.cmdテスト.Text = "テスト"
        Me.cmdテスト.UseVisualStyleBackColor = True
        Me.cmdテスト.Visible = False
        '
        'lbl右エリア説明
        '
        Me.lbl右エリア説明.BackColor = System.Drawing.Color.Transparent
        Me.lbl右エリア説明.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl右エリア説明.ForeColor = System.Drawing.Color.Brown
        Me.lbl右エリア説明.Location = New System.Drawing.Point(304, 346)
        Me.lbl右エリア説明.Name = "lbl右エリア説明"
        Me.lbl右エリア説明.Size = New System.Drawing.Size(317, 12)
        Me.lbl右エリア説明.TabIndex = 122
        '
        'lbl左エリア説明
        '
        Me.lbl左エリア説明.BackColor = System.Drawing.Color.Transparent
        Me.lbl左エリア説明.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl左エリア説明.ForeColor = System.Drawing.Color.Brown
        Me.lbl左エリア説明.Location = New System.Drawing.Point(95, 346)
        Me.lbl左エリア説明.Name = "lbl左エリア説明"
        Me.lbl左エリア説明.Size = New System.Drawing.Size(172, 12)
        Me.lbl左エリア説明.TabIndex = 123
        '
        'lbl上エリア説明
        '
        Me.lbl上エリア説明.BackColor = System.Drawing.Color.Transparent
        Me.lbl上エリア説明.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl上エリア説明.ForeColor = System.Drawing.Color.Brown
        Me.lbl上エリア説明.Location = New System.Drawing.Point(463, 78)
        Me.lbl上エリア説明.Name = "lbl上エリア説明"
        Me.lbl上エリア説明.Size = New System.Drawing.Size(205, 12)
        Me.lbl上エリア説明.TabIndex = 124
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Green
        Me.RadioButton1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(891, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton1.TabIndex = 125
        Me.RadioButton1.Text = "(01)      7.1889 *      0.4736  =           3.405"
        Me.RadioButton1.UseVisualStyleBackColor = False
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Green
        Me.RadioButton2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(891, 27)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2.TabIndex = 126
        Me.RadioButton2.Text = "(02)     63.864  *      0.05766 =           3.682"
        Me.RadioButton2.UseVisualStyleBackColor = False
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Green
        Me.RadioButton3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(891, 46)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton3.TabIndex = 127
        Me.RadioButton3.Text = "(03) 81,467      *  4,152       = 338,250,984"
        Me.RadioButton3.UseVisualStyleBackColor = False
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Green
        Me.RadioButton4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(891, 65)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton4.TabIndex = 128
        Me.RadioButton4.Text = "(04) 55,979      *    570.8     =  31,952,813.2"
        Me.RadioButton4.UseVisualStyleBackColor = False
        Me.RadioButton4.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.BackColor = System.Drawing.Color.Green
        Me.RadioButton5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(891, 84)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton5.TabIndex = 129
        Me.RadioButton5.Text = "(05)  2,536      * 37,263       =  94,498,968"
        Me.RadioButton5.UseVisualStyleBackColor = False
        Me.RadioButton5.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.BackColor = System.Drawing.Color.Green
        Me.RadioButton6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(891, 103)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton6.TabIndex = 130
        Me.RadioButton6.Text = "(06)      0.7112 * 72,786       =      51,765.403"
        Me.RadioButton6.UseVisualStyleBackColor = False
        Me.RadioButton6.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.BackColor = System.Drawing.Color.Green
        Me.RadioButton7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(891, 123)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton7.TabIndex = 131
        Me.RadioButton7.Text = "(07)  8,608      * 30,142       = 259,462,336"
        Me.RadioButton7.UseVisualStyleBackColor = False
        Me.RadioButton7.Visible = False
        '
        'RadioButton8
        '
        Me.RadioButton8.BackColor = System.Drawing.Color.Green
        Me.RadioButton8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(891, 142)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton8.TabIndex = 132
        Me.RadioButton8.Text = "(08)  3,028      * 62,458       = 189,122,824"
        Me.RadioButton8.UseVisualStyleBackColor = False
        Me.RadioButton8.Visible = False
        '
        'RadioButton9
        '
        Me.RadioButton9.BackColor = System.Drawing.Color.Green
        Me.RadioButton9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.Color.White
        Me.RadioButton9.Location = New System.Drawing.Point(891, 161)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton9.TabIndex = 133
        Me.RadioButton9.Text = "(09) 26,823      *  9,003       = 241,487,469"
        Me.RadioButton9.UseVisualStyleBackColor = False
        Me.RadioButton9.Visible = False
        '
        'RadioButton10
        '
        Me.RadioButton10.BackColor = System.Drawing.Color.Green
        Me.RadioButton10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.Color.White
        Me.RadioButton10.Location = New System.Drawing.Point(891, 180)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton10.TabIndex = 134
        Me.RadioButton10.Text = "(10)  1,658      * 68,567       = 113,684,086"
        Me.RadioButton10.UseVisualStyleBackColor = False
        Me.RadioButton10.Visible = False
        '
        'RadioButton11
        '
        Me.RadioButton11.BackColor = System.Drawing.Color.Green
        Me.RadioButton11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton11.ForeColor = System.Drawing.Color.White
        Me.RadioButton11.Location = New System.Drawing.Point(891, 204)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton11.TabIndex = 144
        Me.RadioButton11.Text = "(11) 125,612,190     / 179,190     =      701"
        Me.RadioButton11.UseVisualStyleBackColor = False
        Me.RadioButton11.Visible = False
        '
        'RadioButton12
        '
        Me.RadioButton12.BackColor = System.Drawing.Color.Green
        Me.RadioButton12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton12.ForeColor = System.Drawing.Color.White
        Me.RadioButton12.Location = New System.Drawing.Point(891, 223)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton12.TabIndex = 143
        Me.RadioButton12.Text = "(12)   3,727,803.3   /      19.6   =  190,194.046"
        Me.RadioButton12.UseVisualStyleBackColor = False
        Me.RadioButton12.Visible = False
        '
        'RadioButton13
        '
        Me.RadioButton13.BackColor = System.Drawing.Color.Green
        Me.RadioButton13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.Color.White
        Me.RadioButton13.Location = New System.Drawing.Point(891, 242)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton13.TabIndex = 142
        Me.RadioButton13.Text = "(13) 762,385,442     / 892,723     =      854"
        Me.RadioButton13.UseVisualStyleBackColor = False
        Me.RadioButton13.Visible = False
        '
        'RadioButton14
        '
        Me.RadioButton14.BackColor = System.Drawing.Color.Green
        Me.RadioButton14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.Color.White
        Me.RadioButton14.Location = New System.Drawing.Point(891, 261)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton14.TabIndex = 141
        Me.RadioButton14.Text = "(14)   1,875,592.5   /      11.75  =  159,624.894"
        Me.RadioButton14.UseVisualStyleBackColor = False
        Me.RadioButton14.Visible = False
        '
        'RadioButton15
        '
        Me.RadioButton15.BackColor = System.Drawing.Color.Green
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.Color.White
        Me.RadioButton15.Location = New System.Drawing.Point(891, 280)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton15.TabIndex = 140
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "(15)     203,008.343 /     825     =      246.071"
        Me.RadioButton15.UseVisualStyleBackColor = False
        Me.RadioButton15.Visible = False
        '
        'RadioButton16
        '
        Me.RadioButton16.BackColor = System.Drawing.Color.Green
        Me.RadioButton16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton16.ForeColor = System.Drawing.Color.White
        Me.RadioButton16.Location = New System.Drawing.Point(891, 299)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton16.TabIndex = 139
        Me.RadioButton16.Text = "(16) 722,334,818     / 840,902     =      859"
        Me.RadioButton16.UseVisualStyleBackColor = False
        Me.RadioButton16.Visible = False
        '
        'RadioButton17
        '
        Me.RadioButton17.BackColor = System.Drawing.Color.Green
        Me.RadioButton17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.Color.White
        Me.RadioButton17.Location = New System.Drawing.Point(891, 317)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton17.TabIndex = 138
        Me.RadioButton17.Text = "(17)     135,210.56  /       0.758 =  178,378.047"
        Me.RadioButton17.UseVisualStyleBackColor = False
        Me.RadioButton17.Visible = False
        '
        'RadioButton18
        '
        Me.RadioButton18.BackColor = System.Drawing.Color.Green
        Me.RadioButton18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.Color.White
        Me.RadioButton18.Location = New System.Drawing.Point(891, 336)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton18.TabIndex = 137
        Me.RadioButton18.Text = "(18) 305,731,560     / 576,852     =      530"
        Me.RadioButton18.UseVisualStyleBackColor = False
        Me.RadioButton18.Visible = False
        '
        'RadioButton19
        '
        Me.RadioButton19.BackColor = System.Drawing.Color.Green
        Me.RadioButton19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton19.ForeColor = System.Drawing.Color.White
        Me.RadioButton19.Location = New System.Drawing.Point(891, 355)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton19.TabIndex = 136
        Me.RadioButton19.Text = "(19)   3,375,080.72  /      14.66  =  230,223.787"
        Me.RadioButton19.UseVisualStyleBackColor = False
        Me.RadioButton19.Visible = False
        '
        'RadioButton20
        '
        Me.RadioButton20.BackColor = System.Drawing.Color.Green
        Me.RadioButton20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton20.ForeColor = System.Drawing.Color.White
        Me.RadioButton20.Location = New System.Drawing.Point(891, 375)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton20.TabIndex = 135
        Me.RadioButton20.Text = "(20)     390,313.64  /       1.196 =  326,349.197"
        Me.RadioButton20.UseVisualStyleBackColor = False
        Me.RadioButton20.Visible = False
        '
        'cmd左シフト
        '
        Me.cmd左シフト.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd左シフト.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd左シフト.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd左シフト.Image = CType(resources.GetObject("cmd左シフト.Image"), System.Drawing.Image)
        Me.cmd左シフト.Location = New System.Drawing.Point(261, 326)
        Me.cmd左シフト.Name = "cmd左シフト"
        Me.cmd左シフト.Size = New System.Drawing.Size(41, 20)
        Me.cmd左シフト.TabIndex = 145
        Me.cmd左シフト.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmd左シフト.UseVisualStyleBackColor = True
        '
        'cmd右シフト
        '
        Me.cmd右シフト.BackColor = System.Drawing.Color.Transparent
        Me.cmd右シフト.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd右シフト.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd右シフト.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd右シフト.Image = CType(resources.GetObject("cmd右シフト.Image"), System.Drawing.Image)
        Me.cmd右シフト.Location = New System.Drawing.Point(624, 326)
        Me.cmd右シフト.Name = "cmd右シフト"
        Me.cmd右シフト.Size = New System.Drawing.Size(41, 20)
        Me.cmd右シフト.TabIndex = 146
        Me.cmd右シフト.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.Color.Transparent
        Me.cmdヘルプ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdヘルプ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdヘルプ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdヘルプ.ForeColor = System.Drawing.Color.Black
        Me.cmdヘルプ.Image = CType(resources.GetObject("cmdヘルプ.Image"), System.Drawing.Image)
        Me.cmdヘルプ.Location = New System.Drawing.Point(193, 471)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(52, 20)
        Me.cmdヘルプ.TabIndex = 147
        Me.cmdヘルプ.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Fuchsia
        Me.Label1.Location = New System.Drawing.Point(415, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 12)
        Me.Label1.TabIndex = 148
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Fuchsia
        Me.Label2.Location = New System.Drawing.Point(415, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 12)
        Me.Label2.TabIndex = 149
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Fuchsia
        Me.Label3.Location = New System.Drawing.Point(655, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 12)
        Me.Label3.TabIndex = 150
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Fuchsia
        Me.Label4.Location = New System.Drawing.Point(655, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 12)
        Me.Label4.TabIndex = 151
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Fuchsia
        Me.Label5.Location = New System.Drawing.Point(290, 381)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 12)
        Me.Label5.TabIndex = 155
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Fuchsia
        Me.Label6.Location = New System.Drawing.Point(290, 301)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 12)
        Me.Label6.TabIndex = 154
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Fuchsia
        Me.Label7.Location = New System.Drawing.Point(50, 381)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 12)
        Me.Label7.TabIndex = 153
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Fuchsia
        Me.Label8.Location = New System.Drawing.Point(50, 301)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 12)
        Me.Label8.TabIndex = 152
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Fuchsia
        Me.Label9.Location = New System.Drawing.Point(655, 381)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 12)
        Me.Label9.TabIndex = 159
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Fuchsia
        Me.Label10.Location = New System.Drawing.Point(655, 301)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 12)
        Me.Label10.TabIndex = 158
        Me.Label10.Visible = False
        '
        'pic赤指針L左
        '
        Me.pic赤指針L左.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic赤指針L左.Image = CType(resources.GetObject("pic赤指針L左.Image"), System.Drawing.Image)
        Me.pic赤指針L左.Location = New System.Drawing.Point(77, 348)
        Me.pic赤指針L左.Name = "pic赤指針L左"
        Me.pic赤指針L左.Size = New System.Drawing.Size(18, 29)
        Me.pic赤指針L左.TabIndex = 160
        Me.pic赤指針L左.TabStop = False
        Me.pic赤指針L左.Visible = False
        '
        'pic赤指針L右
        '
        Me.pic赤指針L右.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic赤指針L右.Image = CType(resources.GetObject("pic赤指針L右.Image"), System.Drawing.Image)
        Me.pic赤指針L右.Location = New System.Drawing.Point(261, 348)
        Me.pic赤指針L右.Name = "pic赤指針L右"
        Me.pic赤指針L右.Size = New System.Drawing.Size(18, 29)
        Me.pic赤指針L右.TabIndex = 161
        Me.pic赤指針L右.TabStop = False
        Me.pic赤指針L右.Visible = False
        '
        'pic赤指針R左
        '
        Me.pic赤指針R左.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic赤指針R左.Image = CType(resources.GetObject("pic赤指針R左.Image"), System.Drawing.Image)
        Me.pic赤指針R左.Location = New System.Drawing.Point(285, 348)
        Me.pic赤指針R左.Name = "pic赤指針R左"
        Me.pic赤指針R左.Size = New System.Drawing.Size(18, 29)
        Me.pic赤指針R左.TabIndex = 162
        Me.pic赤指針R左.TabStop = False
        Me.pic赤指針R左.Visible = False
        '
        'pic赤指針R右
        '
        Me.pic赤指針R右.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic赤指針R右.Image = CType(resources.GetObject("pic赤指針R右.Image"), System.Drawing.Image)
        Me.pic赤指針R右.Location = New System.Drawing.Point(627, 348)
        Me.pic赤指針R右.Name = "pic赤指針R右"
        Me.pic赤指針R右.Size = New System.Drawing.Size(18, 29)
        Me.pic赤指針R右.TabIndex = 163
        Me.pic赤指針R右.TabStop = False
        Me.pic赤指針R右.Visible = False
        '
        'pic青指針_原本
        '
        Me.pic青指針_原本.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic青指針_原本.Image = CType(resources.GetObject("pic青指針_原本.Image"), System.Drawing.Image)
        Me.pic青指針_原本.Location = New System.Drawing.Point(178, 448)
        Me.pic青指針_原本.Name = "pic青指針_原本"
        Me.pic青指針_原本.Size = New System.Drawing.Size(18, 29)
        Me.pic青指針_原本.TabIndex = 164
        Me.pic青指針_原本.TabStop = False
        Me.pic青指針_原本.Visible = False
        '
        'pic黄指針_原本
        '
        Me.pic黄指針_原本.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic黄指針_原本.Image = CType(resources.GetObject("pic黄指針_原本.Image"), System.Drawing.Image)
        Me.pic黄指針_原本.Location = New System.Drawing.Point(202, 448)
        Me.pic黄指針_原本.Name = "pic黄指針_原本"
        Me.pic黄指針_原本.Size = New System.Drawing.Size(18, 29)
        Me.pic黄指針_原本.TabIndex = 165
        Me.pic黄指針_原本.TabStop = False
        Me.pic黄指針_原本.Visible = False
        '
        'cmd左端送り
        '
        Me.cmd左端送り.BackColor = System.Drawing.Color.Transparent
        Me.cmd左端送り.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd左端送り.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.cmd左端送り.FlatAppearance.BorderSize = 0
        Me.cmd左端送り.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd左端送り.Image = CType(resources.GetObject("cmd左端送り.Image"), System.Drawing.Image)
        Me.cmd左端送り.Location = New System.Drawing.Point(94, 387)
        Me.cmd左端送り.Name = "cmd左端送り"
        Me.cmd左端送り.Size = New System.Drawing.Size(35, 33)
        Me.cmd左端送り.TabIndex = 166
        Me.cmd左端送り.UseVisualStyleBackColor = False
        '
        'cmd右端送り
        '
        Me.cmd右端送り.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd右端送り.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.cmd右端送り.FlatAppearance.BorderSize = 0
        Me.cmd右端送り.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd右端送り.Image = CType(resources.GetObject("cmd右端送り.Image"), System.Drawing.Image)
        Me.cmd右端送り.Location = New System.Drawing.Point(218, 387)
        Me.cmd右端送り.Name = "cmd右端送り"
        Me.cmd右端送り.Size = New System.Drawing.Size(35, 33)
        Me.cmd右端送り.TabIndex = 167
        Me.cmd右端送り.UseVisualStyleBackColor = True
        '
        'chkSound
        '
        Me.chkSound.BackColor = System.Drawing.Color.Transparent
        Me.chkSound.Checked = True
        Me.chkSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSound.Location = New System.Drawing.Point(532, 476)
        Me.chkSound.Name = "chkSound"
        Me.chkSound.Size = New System.Drawing.Size(13, 13)
        Me.chkSound.TabIndex = 170
        Me.chkSound.UseVisualStyleBackColor = False
        '
        'pic計算桁位置マーク
        '
        Me.pic計算桁位置マーク.BackColor = System.Drawing.Color.White
        Me.pic計算桁位置マーク.Image = CType(resources.GetObject("pic計算桁位置マーク.Image"), System.Drawing.Image)
        Me.pic計算桁位置マーク.Location = New System.Drawing.Point(240, 278)
        Me.pic計算桁位置マーク.Name = "pic計算桁位置マーク"
        Me.pic計算桁位置マーク.Size = New System.Drawing.Size(14, 29)
        Me.pic計算桁位置マーク.TabIndex = 171
        Me.pic計算桁位置マーク.TabStop = False
        '
        'cmd困ったとき
        '
        Me.cmd困ったとき.BackColor = System.Drawing.SystemColors.Control
        Me.cmd困ったとき.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd困ったとき.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd困ったとき.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd困ったとき.Image = CType(resources.GetObject("cmd困ったとき.Image"), System.Drawing.Image)
        Me.cmd困ったとき.Location = New System.Drawing.Point(251, 471)
        Me.cmd困ったとき.Name = "cmd困ったとき"
        Me.cmd困ったとき.Size = New System.Drawing.Size(78, 20)
        Me.cmd困ったとき.TabIndex = 172
        Me.cmd困ったとき.UseVisualStyleBackColor = False
        '
        'frmGearTypeCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(808, 513)
        Me.Controls.Add(Me.cmd困ったとき)
        Me.Controls.Add(Me.pic計算桁位置マーク)
        Me.Controls.Add(Me.cmd終了)
        Me.Controls.Add(Me.chkSound)
        Me.Controls.Add(Me.cmd右端送り)
        Me.Controls.Add(Me.cmd左端送り)
        Me.Controls.Add(Me.pic黄指針_原本)
        Me.Controls.Add(Me.pic青指針_原本)
        Me.Controls.Add(Me.pic赤指針R右)
        Me.Controls.Add(Me.pic赤指針R左)
        Me.Controls.Add(Me.pic赤指針L右)
        Me.Controls.Add(Me.pic赤指針L左)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdヘルプ)
        Me.Controls.Add(Me.cmd右シフト)
        Me.Controls.Add(Me.cmd左シフト)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton14)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.RadioButton17)
        Me.Controls.Add(Me.RadioButton18)
        Me.Controls.Add(Me.RadioButton19)
        Me.Controls.Add(Me.RadioButton20)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.pic指針L)
        Me.Controls.Add(Me.lbl上エリア説明)
        Me.Controls.Add(Me.lbl左エリア説明)
        Me.Controls.Add(Me.pic指針R)
        Me.Controls.Add(Me.lbl右エリア説明)
        Me.Controls.Add(Me.cmdテスト)
        Me.Controls.Add(Me.pic処理速度ＳＷ)
        Me.Controls.Add(Me.test_lblレバーや指針の座標)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pic乗除ＳＷ)
        Me.Controls.Add(Me.test_cmd右数値セット)
        Me.Controls.Add(Me.picL00)
        Me.Controls.Add(Me.picR00)
        Me.Controls.Add(Me.picL10)
        Me.Controls.Add(Me.picL09)
        Me.Controls.Add(Me.picL08)
        Me.Controls.Add(Me.picL07)
        Me.Controls.Add(Me.picL06)
        Me.Controls.Add(Me.picL05)
        Me.Controls.Add(Me.picL04)
        Me.Controls.Add(Me.picL03)
        Me.Controls.Add(Me.picL02)
        Me.Controls.Add(Me.picL01)
        Me.Controls.Add(Me.picR20)
        Me.Controls.Add(Me.picR19)
        Me.Controls.Add(Me.picR18)
        Me.Controls.Add(Me.picR17)
        Me.Controls.Add(Me.picR16)
        Me.Controls.Add(Me.picR15)
        Me.Controls.Add(Me.picR14)
        Me.Controls.Add(Me.picR13)
        Me.Controls.Add(Me.picR12)
        Me.Controls.Add(Me.picR11)
        Me.Controls.Add(Me.picR10)
        Me.Controls.Add(Me.picR09)
        Me.Controls.Add(Me.picR08)
        Me.Controls.Add(Me.picR07)
        Me.Controls.Add(Me.picR06)
        Me.Controls.Add(Me.picR05)
        Me.Controls.Add(Me.picR04)
        Me.Controls.Add(Me.picR03)
        Me.Controls.Add(Me.picR02)
        Me.Controls.Add(Me.picR01)
        Me.Controls.Add(Me.cmd左桁送り)
        Me.Controls.Add(Me.test_lblＹ座標)
        Me.Controls.Add(Me.cmd右桁送り)
        Me.Controls.Add(Me.test_lblＸ座標)
        Me.Controls.Add(Me.picレバー10)
        Me.Controls.Add(Me.picレバー09)
        Me.Controls.Add(Me.picRClear)
        Me.Controls.Add(Me.picレバー08)
        Me.Controls.Add(Me.picLClear)
        Me.Controls.Add(Me.picレバー07)
        Me.Controls.Add(Me.picレバー06)
        Me.Controls.Add(Me.picレバー05)
        Me.Controls.Add(Me.picレバー04)
        Me.Controls.Add(Me.picレバー03)
        Me.Controls.Add(Me.picレバー02)
        Me.Controls.Add(Me.picレバー00)
        Me.Controls.Add(Me.picレバー01)
        Me.Controls.Add(Me.test_cmd右数値クリア)
        Me.Controls.Add(Me.picU00)
        Me.Controls.Add(Me.picUClear)
        Me.Controls.Add(Me.pic指針U)
        Me.Controls.Add(Me.picU08)
        Me.Controls.Add(Me.picU09)
        Me.Controls.Add(Me.picU07)
        Me.Controls.Add(Me.picU06)
        Me.Controls.Add(Me.picU05)
        Me.Controls.Add(Me.picU04)
        Me.Controls.Add(Me.picU03)
        Me.Controls.Add(Me.picU02)
        Me.Controls.Add(Me.picU01)
        Me.Controls.Add(Me.picU10)
        Me.Controls.Add(Me.pic計算機下部)
        Me.Controls.Add(Me.pic計算機上部)
        Me.Controls.Add(Me.picハンドル)
        Me.Controls.Add(Me.pic計算機中部)
        Me.Controls.Add(Me.picRMove)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGearTypeCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GearTypeCalc"
        CType(Me.pic計算機上部, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic計算機下部, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picハンドル, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic指針U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picレバー10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic計算機中部, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic指針R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic指針L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic乗除ＳＷ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic処理速度ＳＷ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic赤指針L左, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic赤指針L右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic赤指針R左, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic赤指針R右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic青指針_原本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic黄指針_原本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic計算桁位置マーク, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
