<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSoroban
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSoroban))
        Me.pic外枠 = New System.Windows.Forms.PictureBox
        Me.pic桁00 = New System.Windows.Forms.PictureBox
        Me.pic桁01 = New System.Windows.Forms.PictureBox
        Me.pic桁02 = New System.Windows.Forms.PictureBox
        Me.pic桁03 = New System.Windows.Forms.PictureBox
        Me.pic桁04 = New System.Windows.Forms.PictureBox
        Me.pic桁05 = New System.Windows.Forms.PictureBox
        Me.pic桁06 = New System.Windows.Forms.PictureBox
        Me.pic桁07 = New System.Windows.Forms.PictureBox
        Me.pic桁08 = New System.Windows.Forms.PictureBox
        Me.pic桁09 = New System.Windows.Forms.PictureBox
        Me.pic桁10 = New System.Windows.Forms.PictureBox
        Me.pic桁11 = New System.Windows.Forms.PictureBox
        Me.pic白線 = New System.Windows.Forms.PictureBox
        Me.pic珠00 = New System.Windows.Forms.PictureBox
        Me.pic珠01 = New System.Windows.Forms.PictureBox
        Me.pic珠02 = New System.Windows.Forms.PictureBox
        Me.pic珠03 = New System.Windows.Forms.PictureBox
        Me.pic珠04 = New System.Windows.Forms.PictureBox
        Me.pic珠05 = New System.Windows.Forms.PictureBox
        Me.pic珠06 = New System.Windows.Forms.PictureBox
        Me.pic珠07 = New System.Windows.Forms.PictureBox
        Me.pic珠08 = New System.Windows.Forms.PictureBox
        Me.pic珠09 = New System.Windows.Forms.PictureBox
        Me.cmd終了 = New System.Windows.Forms.Button
        Me.txt被数 = New System.Windows.Forms.TextBox
        Me.cmd加算 = New System.Windows.Forms.Button
        Me.cmd減算 = New System.Windows.Forms.Button
        Me.cmd乗算 = New System.Windows.Forms.Button
        Me.cmd除算 = New System.Windows.Forms.Button
        Me.txt数 = New System.Windows.Forms.TextBox
        Me.cmd計算 = New System.Windows.Forms.Button
        Me.cmd外観 = New System.Windows.Forms.Button
        Me.cmdご破算 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pic桁12 = New System.Windows.Forms.PictureBox
        Me.pic桁13 = New System.Windows.Forms.PictureBox
        Me.pic桁14 = New System.Windows.Forms.PictureBox
        Me.chk算盤音 = New System.Windows.Forms.CheckBox
        Me.lblSound = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pic外枠, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic白線, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic珠09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic桁14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic外枠
        '
        Me.pic外枠.BackColor = System.Drawing.Color.White
        Me.pic外枠.Image = CType(resources.GetObject("pic外枠.Image"), System.Drawing.Image)
        Me.pic外枠.Location = New System.Drawing.Point(0, 0)
        Me.pic外枠.Name = "pic外枠"
        Me.pic外枠.Size = New System.Drawing.Size(523, 145)
        Me.pic外枠.TabIndex = 0
        Me.pic外枠.TabStop = False
        '
        'pic桁00
        '
        Me.pic桁00.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁00.Image = CType(resources.GetObject("pic桁00.Image"), System.Drawing.Image)
        Me.pic桁00.Location = New System.Drawing.Point(20, 12)
        Me.pic桁00.Name = "pic桁00"
        Me.pic桁00.Size = New System.Drawing.Size(32, 116)
        Me.pic桁00.TabIndex = 2
        Me.pic桁00.TabStop = False
        '
        'pic桁01
        '
        Me.pic桁01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁01.Image = CType(resources.GetObject("pic桁01.Image"), System.Drawing.Image)
        Me.pic桁01.Location = New System.Drawing.Point(52, 12)
        Me.pic桁01.Name = "pic桁01"
        Me.pic桁01.Size = New System.Drawing.Size(32, 116)
        Me.pic桁01.TabIndex = 3
        Me.pic桁01.TabStop = False
        '
        'pic桁02
        '
        Me.pic桁02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁02.Image = CType(resources.GetObject("pic桁02.Image"), System.Drawing.Image)
        Me.pic桁02.Location = New System.Drawing.Point(84, 12)
        Me.pic桁02.Name = "pic桁02"
        Me.pic桁02.Size = New System.Drawing.Size(32, 116)
        Me.pic桁02.TabIndex = 4
        Me.pic桁02.TabStop = False
        '
        'pic桁03
        '
        Me.pic桁03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁03.Image = CType(resources.GetObject("pic桁03.Image"), System.Drawing.Image)
        Me.pic桁03.Location = New System.Drawing.Point(116, 12)
        Me.pic桁03.Name = "pic桁03"
        Me.pic桁03.Size = New System.Drawing.Size(32, 116)
        Me.pic桁03.TabIndex = 5
        Me.pic桁03.TabStop = False
        '
        'pic桁04
        '
        Me.pic桁04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁04.Image = CType(resources.GetObject("pic桁04.Image"), System.Drawing.Image)
        Me.pic桁04.Location = New System.Drawing.Point(148, 12)
        Me.pic桁04.Name = "pic桁04"
        Me.pic桁04.Size = New System.Drawing.Size(32, 116)
        Me.pic桁04.TabIndex = 6
        Me.pic桁04.TabStop = False
        '
        'pic桁05
        '
        Me.pic桁05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁05.Image = CType(resources.GetObject("pic桁05.Image"), System.Drawing.Image)
        Me.pic桁05.Location = New System.Drawing.Point(180, 12)
        Me.pic桁05.Name = "pic桁05"
        Me.pic桁05.Size = New System.Drawing.Size(32, 116)
        Me.pic桁05.TabIndex = 7
        Me.pic桁05.TabStop = False
        '
        'pic桁06
        '
        Me.pic桁06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁06.Image = CType(resources.GetObject("pic桁06.Image"), System.Drawing.Image)
        Me.pic桁06.Location = New System.Drawing.Point(212, 12)
        Me.pic桁06.Name = "pic桁06"
        Me.pic桁06.Size = New System.Drawing.Size(32, 116)
        Me.pic桁06.TabIndex = 8
        Me.pic桁06.TabStop = False
        '
        'pic桁07
        '
        Me.pic桁07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁07.Image = CType(resources.GetObject("pic桁07.Image"), System.Drawing.Image)
        Me.pic桁07.Location = New System.Drawing.Point(244, 12)
        Me.pic桁07.Name = "pic桁07"
        Me.pic桁07.Size = New System.Drawing.Size(32, 116)
        Me.pic桁07.TabIndex = 9
        Me.pic桁07.TabStop = False
        '
        'pic桁08
        '
        Me.pic桁08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁08.Image = CType(resources.GetObject("pic桁08.Image"), System.Drawing.Image)
        Me.pic桁08.Location = New System.Drawing.Point(276, 12)
        Me.pic桁08.Name = "pic桁08"
        Me.pic桁08.Size = New System.Drawing.Size(32, 116)
        Me.pic桁08.TabIndex = 10
        Me.pic桁08.TabStop = False
        '
        'pic桁09
        '
        Me.pic桁09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁09.Image = CType(resources.GetObject("pic桁09.Image"), System.Drawing.Image)
        Me.pic桁09.Location = New System.Drawing.Point(308, 12)
        Me.pic桁09.Name = "pic桁09"
        Me.pic桁09.Size = New System.Drawing.Size(32, 116)
        Me.pic桁09.TabIndex = 11
        Me.pic桁09.TabStop = False
        '
        'pic桁10
        '
        Me.pic桁10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁10.Image = CType(resources.GetObject("pic桁10.Image"), System.Drawing.Image)
        Me.pic桁10.Location = New System.Drawing.Point(340, 12)
        Me.pic桁10.Name = "pic桁10"
        Me.pic桁10.Size = New System.Drawing.Size(32, 116)
        Me.pic桁10.TabIndex = 12
        Me.pic桁10.TabStop = False
        '
        'pic桁11
        '
        Me.pic桁11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁11.Image = CType(resources.GetObject("pic桁11.Image"), System.Drawing.Image)
        Me.pic桁11.Location = New System.Drawing.Point(372, 12)
        Me.pic桁11.Name = "pic桁11"
        Me.pic桁11.Size = New System.Drawing.Size(32, 116)
        Me.pic桁11.TabIndex = 13
        Me.pic桁11.TabStop = False
        '
        'pic白線
        '
        Me.pic白線.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pic白線.Location = New System.Drawing.Point(19, 38)
        Me.pic白線.Name = "pic白線"
        Me.pic白線.Size = New System.Drawing.Size(482, 8)
        Me.pic白線.TabIndex = 14
        Me.pic白線.TabStop = False
        '
        'pic珠00
        '
        Me.pic珠00.Image = CType(resources.GetObject("pic珠00.Image"), System.Drawing.Image)
        Me.pic珠00.Location = New System.Drawing.Point(13, 149)
        Me.pic珠00.Name = "pic珠00"
        Me.pic珠00.Size = New System.Drawing.Size(32, 116)
        Me.pic珠00.TabIndex = 15
        Me.pic珠00.TabStop = False
        '
        'pic珠01
        '
        Me.pic珠01.Image = CType(resources.GetObject("pic珠01.Image"), System.Drawing.Image)
        Me.pic珠01.Location = New System.Drawing.Point(45, 149)
        Me.pic珠01.Name = "pic珠01"
        Me.pic珠01.Size = New System.Drawing.Size(32, 116)
        Me.pic珠01.TabIndex = 16
        Me.pic珠01.TabStop = False
        '
        'pic珠02
        '
        Me.pic珠02.Image = CType(resources.GetObject("pic珠02.Image"), System.Drawing.Image)
        Me.pic珠02.Location = New System.Drawing.Point(77, 149)
        Me.pic珠02.Name = "pic珠02"
        Me.pic珠02.Size = New System.Drawing.Size(32, 116)
        Me.pic珠02.TabIndex = 17
        Me.pic珠02.TabStop = False
        '
        'pic珠03
        '
        Me.pic珠03.Image = CType(resources.GetObject("pic珠03.Image"), System.Drawing.Image)
        Me.pic珠03.Location = New System.Drawing.Point(109, 149)
        Me.pic珠03.Name = "pic珠03"
        Me.pic珠03.Size = New System.Drawing.Size(32, 116)
        Me.pic珠03.TabIndex = 18
        Me.pic珠03.TabStop = False
        '
        'pic珠04
        '
        Me.pic珠04.Image = CType(resources.GetObject("pic珠04.Image"), System.Drawing.Image)
        Me.pic珠04.Location = New System.Drawing.Point(141, 149)
        Me.pic珠04.Name = "pic珠04"
        Me.pic珠04.Size = New System.Drawing.Size(32, 116)
        Me.pic珠04.TabIndex = 19
        Me.pic珠04.TabStop = False
        '
        'pic珠05
        '
        Me.pic珠05.Image = CType(resources.GetObject("pic珠05.Image"), System.Drawing.Image)
        Me.pic珠05.Location = New System.Drawing.Point(173, 149)
        Me.pic珠05.Name = "pic珠05"
        Me.pic珠05.Size = New System.Drawing.Size(32, 116)
        Me.pic珠05.TabIndex = 20
        Me.pic珠05.TabStop = False
        '
        'pic珠06
        '
        Me.pic珠06.Image = CType(resources.GetObject("pic珠06.Image"), System.Drawing.Image)
        Me.pic珠06.Location = New System.Drawing.Point(205, 149)
        Me.pic珠06.Name = "pic珠06"
        Me.pic珠06.Size = New System.Drawing.Size(32, 116)
        Me.pic珠06.TabIndex = 21
        Me.pic珠06.TabStop = False
        '
        'pic珠07
        '
        Me.pic珠07.Image = CType(resources.GetObject("pic珠07.Image"), System.Drawing.Image)
        Me.pic珠07.Location = New System.Drawing.Point(237, 149)
        Me.pic珠07.Name = "pic珠07"
        Me.pic珠07.Size = New System.Drawing.Size(32, 116)
        Me.pic珠07.TabIndex = 22
        Me.pic珠07.TabStop = False
        '
        'pic珠08
        '
        Me.pic珠08.Image = CType(resources.GetObject("pic珠08.Image"), System.Drawing.Image)
        Me.pic珠08.Location = New System.Drawing.Point(269, 149)
        Me.pic珠08.Name = "pic珠08"
        Me.pic珠08.Size = New System.Drawing.Size(32, 116)
        Me.pic珠08.TabIndex = 23
        Me.pic珠08.TabStop = False
        '
        'pic珠09
        '
        Me.pic珠09.Image = CType(resources.GetObject("pic珠09.Image"), System.Drawing.Image)
        Me.pic珠09.Location = New System.Drawing.Point(301, 149)
        Me.pic珠09.Name = "pic珠09"
        Me.pic珠09.Size = New System.Drawing.Size(32, 116)
        Me.pic珠09.TabIndex = 24
        Me.pic珠09.TabStop = False
        '
        'cmd終了
        '
        Me.cmd終了.BackColor = System.Drawing.Color.Red
        Me.cmd終了.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd終了.ForeColor = System.Drawing.Color.Yellow
        Me.cmd終了.Location = New System.Drawing.Point(501, 0)
        Me.cmd終了.Name = "cmd終了"
        Me.cmd終了.Size = New System.Drawing.Size(20, 20)
        Me.cmd終了.TabIndex = 25
        Me.cmd終了.Text = "Ｘ"
        Me.cmd終了.UseVisualStyleBackColor = False
        '
        'txt被数
        '
        Me.txt被数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt被数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt被数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt被数.ForeColor = System.Drawing.Color.Blue
        Me.txt被数.Location = New System.Drawing.Point(428, 172)
        Me.txt被数.Name = "txt被数"
        Me.txt被数.Size = New System.Drawing.Size(72, 12)
        Me.txt被数.TabIndex = 26
        Me.txt被数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd加算
        '
        Me.cmd加算.BackColor = System.Drawing.Color.Goldenrod
        Me.cmd加算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd加算.ForeColor = System.Drawing.Color.Blue
        Me.cmd加算.Location = New System.Drawing.Point(428, 186)
        Me.cmd加算.Name = "cmd加算"
        Me.cmd加算.Size = New System.Drawing.Size(35, 20)
        Me.cmd加算.TabIndex = 27
        Me.cmd加算.Text = "＋"
        Me.cmd加算.UseVisualStyleBackColor = False
        '
        'cmd減算
        '
        Me.cmd減算.BackColor = System.Drawing.Color.Yellow
        Me.cmd減算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd減算.ForeColor = System.Drawing.Color.Blue
        Me.cmd減算.Location = New System.Drawing.Point(465, 186)
        Me.cmd減算.Name = "cmd減算"
        Me.cmd減算.Size = New System.Drawing.Size(35, 20)
        Me.cmd減算.TabIndex = 28
        Me.cmd減算.Text = "－"
        Me.cmd減算.UseVisualStyleBackColor = False
        '
        'cmd乗算
        '
        Me.cmd乗算.BackColor = System.Drawing.Color.Yellow
        Me.cmd乗算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd乗算.ForeColor = System.Drawing.Color.Blue
        Me.cmd乗算.Location = New System.Drawing.Point(428, 208)
        Me.cmd乗算.Name = "cmd乗算"
        Me.cmd乗算.Size = New System.Drawing.Size(35, 20)
        Me.cmd乗算.TabIndex = 29
        Me.cmd乗算.Text = "Ｘ"
        Me.cmd乗算.UseVisualStyleBackColor = False
        '
        'cmd除算
        '
        Me.cmd除算.BackColor = System.Drawing.Color.Yellow
        Me.cmd除算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd除算.ForeColor = System.Drawing.Color.Blue
        Me.cmd除算.Location = New System.Drawing.Point(465, 208)
        Me.cmd除算.Name = "cmd除算"
        Me.cmd除算.Size = New System.Drawing.Size(35, 20)
        Me.cmd除算.TabIndex = 30
        Me.cmd除算.Text = "÷"
        Me.cmd除算.UseVisualStyleBackColor = False
        '
        'txt数
        '
        Me.txt数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt数.ForeColor = System.Drawing.Color.Blue
        Me.txt数.Location = New System.Drawing.Point(428, 230)
        Me.txt数.Name = "txt数"
        Me.txt数.Size = New System.Drawing.Size(72, 12)
        Me.txt数.TabIndex = 31
        Me.txt数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd計算
        '
        Me.cmd計算.BackColor = System.Drawing.Color.Yellow
        Me.cmd計算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd計算.ForeColor = System.Drawing.Color.Blue
        Me.cmd計算.Location = New System.Drawing.Point(465, 245)
        Me.cmd計算.Name = "cmd計算"
        Me.cmd計算.Size = New System.Drawing.Size(35, 20)
        Me.cmd計算.TabIndex = 32
        Me.cmd計算.Text = "＝"
        Me.cmd計算.UseVisualStyleBackColor = False
        '
        'cmd外観
        '
        Me.cmd外観.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.cmd外観.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd外観.ForeColor = System.Drawing.Color.Lime
        Me.cmd外観.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmd外観.Location = New System.Drawing.Point(428, 149)
        Me.cmd外観.Name = "cmd外観"
        Me.cmd外観.Size = New System.Drawing.Size(35, 20)
        Me.cmd外観.TabIndex = 33
        Me.cmd外観.Text = "□"
        Me.cmd外観.UseVisualStyleBackColor = False
        '
        'cmdご破算
        '
        Me.cmdご破算.BackColor = System.Drawing.Color.Cyan
        Me.cmdご破算.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdご破算.ForeColor = System.Drawing.Color.Blue
        Me.cmdご破算.Location = New System.Drawing.Point(501, 21)
        Me.cmdご破算.Name = "cmdご破算"
        Me.cmdご破算.Size = New System.Drawing.Size(20, 20)
        Me.cmdご破算.TabIndex = 34
        Me.cmdご破算.Text = "Ｃ"
        Me.cmdご破算.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'pic桁12
        '
        Me.pic桁12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁12.Image = CType(resources.GetObject("pic桁12.Image"), System.Drawing.Image)
        Me.pic桁12.Location = New System.Drawing.Point(404, 12)
        Me.pic桁12.Name = "pic桁12"
        Me.pic桁12.Size = New System.Drawing.Size(32, 116)
        Me.pic桁12.TabIndex = 37
        Me.pic桁12.TabStop = False
        '
        'pic桁13
        '
        Me.pic桁13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁13.Image = CType(resources.GetObject("pic桁13.Image"), System.Drawing.Image)
        Me.pic桁13.Location = New System.Drawing.Point(436, 12)
        Me.pic桁13.Name = "pic桁13"
        Me.pic桁13.Size = New System.Drawing.Size(32, 116)
        Me.pic桁13.TabIndex = 38
        Me.pic桁13.TabStop = False
        '
        'pic桁14
        '
        Me.pic桁14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic桁14.Image = CType(resources.GetObject("pic桁14.Image"), System.Drawing.Image)
        Me.pic桁14.Location = New System.Drawing.Point(468, 12)
        Me.pic桁14.Name = "pic桁14"
        Me.pic桁14.Size = New System.Drawing.Size(32, 116)
        Me.pic桁14.TabIndex = 39
        Me.pic桁14.TabStop = False
        '
        'chk算盤音
        '
        Me.chk算盤音.AutoSize = True
        Me.chk算盤音.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chk算盤音.Checked = True
        Me.chk算盤音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk算盤音.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk算盤音.Location = New System.Drawing.Point(506, 127)
        Me.chk算盤音.Name = "chk算盤音"
        Me.chk算盤音.Size = New System.Drawing.Size(12, 11)
        Me.chk算盤音.TabIndex = 0
        Me.chk算盤音.UseVisualStyleBackColor = False
        '
        'lblSound
        '
        Me.lblSound.BackColor = System.Drawing.Color.Transparent
        Me.lblSound.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSound.ForeColor = System.Drawing.Color.Black
        Me.lblSound.Location = New System.Drawing.Point(502, 111)
        Me.lblSound.Name = "lblSound"
        Me.lblSound.Size = New System.Drawing.Size(18, 16)
        Me.lblSound.TabIndex = 41
        Me.lblSound.Text = "♪"
        '
        'frmSoroban
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 143)
        Me.Controls.Add(Me.lblSound)
        Me.Controls.Add(Me.chk算盤音)
        Me.Controls.Add(Me.cmd終了)
        Me.Controls.Add(Me.pic白線)
        Me.Controls.Add(Me.pic桁14)
        Me.Controls.Add(Me.pic桁13)
        Me.Controls.Add(Me.pic桁12)
        Me.Controls.Add(Me.cmdご破算)
        Me.Controls.Add(Me.cmd外観)
        Me.Controls.Add(Me.cmd計算)
        Me.Controls.Add(Me.txt数)
        Me.Controls.Add(Me.cmd除算)
        Me.Controls.Add(Me.cmd乗算)
        Me.Controls.Add(Me.cmd減算)
        Me.Controls.Add(Me.cmd加算)
        Me.Controls.Add(Me.txt被数)
        Me.Controls.Add(Me.pic珠09)
        Me.Controls.Add(Me.pic珠08)
        Me.Controls.Add(Me.pic珠07)
        Me.Controls.Add(Me.pic珠06)
        Me.Controls.Add(Me.pic珠05)
        Me.Controls.Add(Me.pic珠04)
        Me.Controls.Add(Me.pic珠03)
        Me.Controls.Add(Me.pic珠02)
        Me.Controls.Add(Me.pic珠01)
        Me.Controls.Add(Me.pic珠00)
        Me.Controls.Add(Me.pic桁11)
        Me.Controls.Add(Me.pic桁10)
        Me.Controls.Add(Me.pic桁09)
        Me.Controls.Add(Me.pic桁08)
        Me.Controls.Add(Me.pic桁07)
        Me.Controls.Add(Me.pic桁06)
        Me.Controls.Add(Me.pic桁05)
        Me.Controls.Add(Me.pic桁04)
        Me.Controls.Add(Me.pic桁03)
        Me.Controls.Add(Me.pic桁02)
        Me.Controls.Add(Me.pic桁01)
        Me.Controls.Add(Me.pic桁00)
        Me.Controls.Add(Me.pic外枠)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSoroban"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "算盤計算機"
        CType(Me.pic外枠, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic白線, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic珠09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic桁14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pic外枠 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic白線 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic珠09 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd終了 As System.Windows.Forms.Button
    Friend WithEvents txt被数 As System.Windows.Forms.TextBox
    Friend WithEvents cmd加算 As System.Windows.Forms.Button
    Friend WithEvents cmd減算 As System.Windows.Forms.Button
    Friend WithEvents cmd乗算 As System.Windows.Forms.Button
    Friend WithEvents cmd除算 As System.Windows.Forms.Button
    Friend WithEvents txt数 As System.Windows.Forms.TextBox
    Friend WithEvents cmd計算 As System.Windows.Forms.Button
    Friend WithEvents cmd外観 As System.Windows.Forms.Button
    Friend WithEvents cmdご破算 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pic桁12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic桁14 As System.Windows.Forms.PictureBox
    Friend WithEvents chk算盤音 As System.Windows.Forms.CheckBox
    Friend WithEvents lblSound As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
