<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParts))
        Me.picN01 = New System.Windows.Forms.PictureBox()
        Me.picN02 = New System.Windows.Forms.PictureBox()
        Me.picN03 = New System.Windows.Forms.PictureBox()
        Me.picN04 = New System.Windows.Forms.PictureBox()
        Me.picN05 = New System.Windows.Forms.PictureBox()
        Me.picN06 = New System.Windows.Forms.PictureBox()
        Me.picN07 = New System.Windows.Forms.PictureBox()
        Me.picN08 = New System.Windows.Forms.PictureBox()
        Me.picN09 = New System.Windows.Forms.PictureBox()
        Me.picN10 = New System.Windows.Forms.PictureBox()
        Me.picN11 = New System.Windows.Forms.PictureBox()
        Me.picN12 = New System.Windows.Forms.PictureBox()
        Me.picN13 = New System.Windows.Forms.PictureBox()
        Me.picN14 = New System.Windows.Forms.PictureBox()
        Me.picN15 = New System.Windows.Forms.PictureBox()
        Me.picN16 = New System.Windows.Forms.PictureBox()
        Me.picN17 = New System.Windows.Forms.PictureBox()
        Me.picN18 = New System.Windows.Forms.PictureBox()
        Me.picN19 = New System.Windows.Forms.PictureBox()
        Me.picN20 = New System.Windows.Forms.PictureBox()
        Me.picN21 = New System.Windows.Forms.PictureBox()
        Me.picN22 = New System.Windows.Forms.PictureBox()
        Me.picN23 = New System.Windows.Forms.PictureBox()
        Me.picN24 = New System.Windows.Forms.PictureBox()
        Me.picN25 = New System.Windows.Forms.PictureBox()
        Me.picN26 = New System.Windows.Forms.PictureBox()
        Me.picN27 = New System.Windows.Forms.PictureBox()
        Me.picN28 = New System.Windows.Forms.PictureBox()
        Me.picN29 = New System.Windows.Forms.PictureBox()
        Me.picN30 = New System.Windows.Forms.PictureBox()
        Me.picN31 = New System.Windows.Forms.PictureBox()
        Me.picN32 = New System.Windows.Forms.PictureBox()
        Me.picN33 = New System.Windows.Forms.PictureBox()
        Me.picN34 = New System.Windows.Forms.PictureBox()
        Me.picN35 = New System.Windows.Forms.PictureBox()
        Me.picN36 = New System.Windows.Forms.PictureBox()
        Me.picN37 = New System.Windows.Forms.PictureBox()
        Me.picN38 = New System.Windows.Forms.PictureBox()
        Me.picN39 = New System.Windows.Forms.PictureBox()
        Me.picN40 = New System.Windows.Forms.PictureBox()
        Me.picN41 = New System.Windows.Forms.PictureBox()
        Me.picN42 = New System.Windows.Forms.PictureBox()
        Me.picN43 = New System.Windows.Forms.PictureBox()
        Me.picN44 = New System.Windows.Forms.PictureBox()
        Me.picN45 = New System.Windows.Forms.PictureBox()
        Me.picN46 = New System.Windows.Forms.PictureBox()
        Me.picN47 = New System.Windows.Forms.PictureBox()
        Me.picN48 = New System.Windows.Forms.PictureBox()
        Me.picN49 = New System.Windows.Forms.PictureBox()
        Me.picN50 = New System.Windows.Forms.PictureBox()
        Me.picN51 = New System.Windows.Forms.PictureBox()
        Me.picN52 = New System.Windows.Forms.PictureBox()
        Me.picN53 = New System.Windows.Forms.PictureBox()
        Me.picN54 = New System.Windows.Forms.PictureBox()
        Me.picN55 = New System.Windows.Forms.PictureBox()
        Me.picN56 = New System.Windows.Forms.PictureBox()
        Me.picN57 = New System.Windows.Forms.PictureBox()
        Me.picN58 = New System.Windows.Forms.PictureBox()
        Me.picN59 = New System.Windows.Forms.PictureBox()
        Me.picN60 = New System.Windows.Forms.PictureBox()
        Me.picN61 = New System.Windows.Forms.PictureBox()
        Me.picN62 = New System.Windows.Forms.PictureBox()
        Me.picN63 = New System.Windows.Forms.PictureBox()
        Me.picN64 = New System.Windows.Forms.PictureBox()
        Me.picN65 = New System.Windows.Forms.PictureBox()
        Me.picN66 = New System.Windows.Forms.PictureBox()
        Me.picN67 = New System.Windows.Forms.PictureBox()
        Me.picN68 = New System.Windows.Forms.PictureBox()
        Me.picN69 = New System.Windows.Forms.PictureBox()
        Me.picN70 = New System.Windows.Forms.PictureBox()
        Me.picN71 = New System.Windows.Forms.PictureBox()
        Me.picN72 = New System.Windows.Forms.PictureBox()
        Me.picN73 = New System.Windows.Forms.PictureBox()
        Me.picN74 = New System.Windows.Forms.PictureBox()
        Me.picN75 = New System.Windows.Forms.PictureBox()
        Me.picN76 = New System.Windows.Forms.PictureBox()
        Me.picN77 = New System.Windows.Forms.PictureBox()
        Me.picN78 = New System.Windows.Forms.PictureBox()
        Me.picN79 = New System.Windows.Forms.PictureBox()
        Me.picN80 = New System.Windows.Forms.PictureBox()
        Me.picN00 = New System.Windows.Forms.PictureBox()
        Me.picN0_9 = New System.Windows.Forms.PictureBox()
        Me.picHandle01 = New System.Windows.Forms.PictureBox()
        Me.picHandle02 = New System.Windows.Forms.PictureBox()
        Me.picHandle03 = New System.Windows.Forms.PictureBox()
        Me.picHandle04 = New System.Windows.Forms.PictureBox()
        Me.picHandle05 = New System.Windows.Forms.PictureBox()
        Me.picHandle06 = New System.Windows.Forms.PictureBox()
        Me.picHandle07 = New System.Windows.Forms.PictureBox()
        Me.picHandle08 = New System.Windows.Forms.PictureBox()
        Me.picHandle09 = New System.Windows.Forms.PictureBox()
        Me.picHandle10 = New System.Windows.Forms.PictureBox()
        Me.picHandle11 = New System.Windows.Forms.PictureBox()
        Me.picHandle12 = New System.Windows.Forms.PictureBox()
        Me.picHandle00 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picN81 = New System.Windows.Forms.PictureBox()
        CType(Me.picN01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN0_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHandle00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picN01
        '
        Me.picN01.BackColor = System.Drawing.Color.Red
        Me.picN01.Location = New System.Drawing.Point(83, 84)
        Me.picN01.Name = "picN01"
        Me.picN01.Size = New System.Drawing.Size(11, 16)
        Me.picN01.TabIndex = 0
        Me.picN01.TabStop = False
        '
        'picN02
        '
        Me.picN02.BackColor = System.Drawing.Color.Red
        Me.picN02.Location = New System.Drawing.Point(83, 106)
        Me.picN02.Name = "picN02"
        Me.picN02.Size = New System.Drawing.Size(11, 16)
        Me.picN02.TabIndex = 1
        Me.picN02.TabStop = False
        '
        'picN03
        '
        Me.picN03.BackColor = System.Drawing.Color.Red
        Me.picN03.Location = New System.Drawing.Point(83, 128)
        Me.picN03.Name = "picN03"
        Me.picN03.Size = New System.Drawing.Size(11, 16)
        Me.picN03.TabIndex = 2
        Me.picN03.TabStop = False
        '
        'picN04
        '
        Me.picN04.BackColor = System.Drawing.Color.Red
        Me.picN04.Location = New System.Drawing.Point(83, 150)
        Me.picN04.Name = "picN04"
        Me.picN04.Size = New System.Drawing.Size(11, 16)
        Me.picN04.TabIndex = 3
        Me.picN04.TabStop = False
        '
        'picN05
        '
        Me.picN05.BackColor = System.Drawing.Color.Red
        Me.picN05.Location = New System.Drawing.Point(83, 172)
        Me.picN05.Name = "picN05"
        Me.picN05.Size = New System.Drawing.Size(11, 16)
        Me.picN05.TabIndex = 4
        Me.picN05.TabStop = False
        '
        'picN06
        '
        Me.picN06.BackColor = System.Drawing.Color.Red
        Me.picN06.Location = New System.Drawing.Point(83, 194)
        Me.picN06.Name = "picN06"
        Me.picN06.Size = New System.Drawing.Size(11, 16)
        Me.picN06.TabIndex = 5
        Me.picN06.TabStop = False
        '
        'picN07
        '
        Me.picN07.BackColor = System.Drawing.Color.Red
        Me.picN07.Location = New System.Drawing.Point(83, 216)
        Me.picN07.Name = "picN07"
        Me.picN07.Size = New System.Drawing.Size(11, 16)
        Me.picN07.TabIndex = 6
        Me.picN07.TabStop = False
        '
        'picN08
        '
        Me.picN08.BackColor = System.Drawing.Color.Red
        Me.picN08.Location = New System.Drawing.Point(83, 238)
        Me.picN08.Name = "picN08"
        Me.picN08.Size = New System.Drawing.Size(11, 16)
        Me.picN08.TabIndex = 7
        Me.picN08.TabStop = False
        '
        'picN09
        '
        Me.picN09.BackColor = System.Drawing.Color.Red
        Me.picN09.Location = New System.Drawing.Point(100, 84)
        Me.picN09.Name = "picN09"
        Me.picN09.Size = New System.Drawing.Size(11, 16)
        Me.picN09.TabIndex = 8
        Me.picN09.TabStop = False
        '
        'picN10
        '
        Me.picN10.BackColor = System.Drawing.Color.Red
        Me.picN10.Location = New System.Drawing.Point(100, 106)
        Me.picN10.Name = "picN10"
        Me.picN10.Size = New System.Drawing.Size(11, 16)
        Me.picN10.TabIndex = 9
        Me.picN10.TabStop = False
        '
        'picN11
        '
        Me.picN11.BackColor = System.Drawing.Color.Red
        Me.picN11.Location = New System.Drawing.Point(100, 128)
        Me.picN11.Name = "picN11"
        Me.picN11.Size = New System.Drawing.Size(11, 16)
        Me.picN11.TabIndex = 10
        Me.picN11.TabStop = False
        '
        'picN12
        '
        Me.picN12.BackColor = System.Drawing.Color.Red
        Me.picN12.Location = New System.Drawing.Point(100, 150)
        Me.picN12.Name = "picN12"
        Me.picN12.Size = New System.Drawing.Size(11, 16)
        Me.picN12.TabIndex = 11
        Me.picN12.TabStop = False
        '
        'picN13
        '
        Me.picN13.BackColor = System.Drawing.Color.Red
        Me.picN13.Location = New System.Drawing.Point(100, 172)
        Me.picN13.Name = "picN13"
        Me.picN13.Size = New System.Drawing.Size(11, 16)
        Me.picN13.TabIndex = 12
        Me.picN13.TabStop = False
        '
        'picN14
        '
        Me.picN14.BackColor = System.Drawing.Color.Red
        Me.picN14.Location = New System.Drawing.Point(100, 194)
        Me.picN14.Name = "picN14"
        Me.picN14.Size = New System.Drawing.Size(11, 16)
        Me.picN14.TabIndex = 13
        Me.picN14.TabStop = False
        '
        'picN15
        '
        Me.picN15.BackColor = System.Drawing.Color.Red
        Me.picN15.Location = New System.Drawing.Point(100, 216)
        Me.picN15.Name = "picN15"
        Me.picN15.Size = New System.Drawing.Size(11, 16)
        Me.picN15.TabIndex = 14
        Me.picN15.TabStop = False
        '
        'picN16
        '
        Me.picN16.BackColor = System.Drawing.Color.Red
        Me.picN16.Location = New System.Drawing.Point(100, 238)
        Me.picN16.Name = "picN16"
        Me.picN16.Size = New System.Drawing.Size(11, 16)
        Me.picN16.TabIndex = 15
        Me.picN16.TabStop = False
        '
        'picN17
        '
        Me.picN17.BackColor = System.Drawing.Color.Red
        Me.picN17.Location = New System.Drawing.Point(117, 84)
        Me.picN17.Name = "picN17"
        Me.picN17.Size = New System.Drawing.Size(11, 16)
        Me.picN17.TabIndex = 16
        Me.picN17.TabStop = False
        '
        'picN18
        '
        Me.picN18.BackColor = System.Drawing.Color.Red
        Me.picN18.Location = New System.Drawing.Point(117, 106)
        Me.picN18.Name = "picN18"
        Me.picN18.Size = New System.Drawing.Size(11, 16)
        Me.picN18.TabIndex = 17
        Me.picN18.TabStop = False
        '
        'picN19
        '
        Me.picN19.BackColor = System.Drawing.Color.Red
        Me.picN19.Location = New System.Drawing.Point(117, 128)
        Me.picN19.Name = "picN19"
        Me.picN19.Size = New System.Drawing.Size(11, 16)
        Me.picN19.TabIndex = 18
        Me.picN19.TabStop = False
        '
        'picN20
        '
        Me.picN20.BackColor = System.Drawing.Color.Red
        Me.picN20.Location = New System.Drawing.Point(117, 150)
        Me.picN20.Name = "picN20"
        Me.picN20.Size = New System.Drawing.Size(11, 16)
        Me.picN20.TabIndex = 19
        Me.picN20.TabStop = False
        '
        'picN21
        '
        Me.picN21.BackColor = System.Drawing.Color.Red
        Me.picN21.Location = New System.Drawing.Point(117, 172)
        Me.picN21.Name = "picN21"
        Me.picN21.Size = New System.Drawing.Size(11, 16)
        Me.picN21.TabIndex = 20
        Me.picN21.TabStop = False
        '
        'picN22
        '
        Me.picN22.BackColor = System.Drawing.Color.Red
        Me.picN22.Location = New System.Drawing.Point(117, 194)
        Me.picN22.Name = "picN22"
        Me.picN22.Size = New System.Drawing.Size(11, 16)
        Me.picN22.TabIndex = 21
        Me.picN22.TabStop = False
        '
        'picN23
        '
        Me.picN23.BackColor = System.Drawing.Color.Red
        Me.picN23.Location = New System.Drawing.Point(117, 216)
        Me.picN23.Name = "picN23"
        Me.picN23.Size = New System.Drawing.Size(11, 16)
        Me.picN23.TabIndex = 22
        Me.picN23.TabStop = False
        '
        'picN24
        '
        Me.picN24.BackColor = System.Drawing.Color.Red
        Me.picN24.Location = New System.Drawing.Point(117, 238)
        Me.picN24.Name = "picN24"
        Me.picN24.Size = New System.Drawing.Size(11, 16)
        Me.picN24.TabIndex = 23
        Me.picN24.TabStop = False
        '
        'picN25
        '
        Me.picN25.BackColor = System.Drawing.Color.Red
        Me.picN25.Location = New System.Drawing.Point(134, 84)
        Me.picN25.Name = "picN25"
        Me.picN25.Size = New System.Drawing.Size(11, 16)
        Me.picN25.TabIndex = 24
        Me.picN25.TabStop = False
        '
        'picN26
        '
        Me.picN26.BackColor = System.Drawing.Color.Red
        Me.picN26.Location = New System.Drawing.Point(134, 106)
        Me.picN26.Name = "picN26"
        Me.picN26.Size = New System.Drawing.Size(11, 16)
        Me.picN26.TabIndex = 25
        Me.picN26.TabStop = False
        '
        'picN27
        '
        Me.picN27.BackColor = System.Drawing.Color.Red
        Me.picN27.Location = New System.Drawing.Point(134, 128)
        Me.picN27.Name = "picN27"
        Me.picN27.Size = New System.Drawing.Size(11, 16)
        Me.picN27.TabIndex = 26
        Me.picN27.TabStop = False
        '
        'picN28
        '
        Me.picN28.BackColor = System.Drawing.Color.Red
        Me.picN28.Location = New System.Drawing.Point(134, 150)
        Me.picN28.Name = "picN28"
        Me.picN28.Size = New System.Drawing.Size(11, 16)
        Me.picN28.TabIndex = 27
        Me.picN28.TabStop = False
        '
        'picN29
        '
        Me.picN29.BackColor = System.Drawing.Color.Red
        Me.picN29.Location = New System.Drawing.Point(134, 172)
        Me.picN29.Name = "picN29"
        Me.picN29.Size = New System.Drawing.Size(11, 16)
        Me.picN29.TabIndex = 28
        Me.picN29.TabStop = False
        '
        'picN30
        '
        Me.picN30.BackColor = System.Drawing.Color.Red
        Me.picN30.Location = New System.Drawing.Point(134, 194)
        Me.picN30.Name = "picN30"
        Me.picN30.Size = New System.Drawing.Size(11, 16)
        Me.picN30.TabIndex = 29
        Me.picN30.TabStop = False
        '
        'picN31
        '
        Me.picN31.BackColor = System.Drawing.Color.Red
        Me.picN31.Location = New System.Drawing.Point(134, 216)
        Me.picN31.Name = "picN31"
        Me.picN31.Size = New System.Drawing.Size(11, 16)
        Me.picN31.TabIndex = 30
        Me.picN31.TabStop = False
        '
        'picN32
        '
        Me.picN32.BackColor = System.Drawing.Color.Red
        Me.picN32.Location = New System.Drawing.Point(134, 238)
        Me.picN32.Name = "picN32"
        Me.picN32.Size = New System.Drawing.Size(11, 16)
        Me.picN32.TabIndex = 31
        Me.picN32.TabStop = False
        '
        'picN33
        '
        Me.picN33.BackColor = System.Drawing.Color.Red
        Me.picN33.Location = New System.Drawing.Point(151, 84)
        Me.picN33.Name = "picN33"
        Me.picN33.Size = New System.Drawing.Size(11, 16)
        Me.picN33.TabIndex = 32
        Me.picN33.TabStop = False
        '
        'picN34
        '
        Me.picN34.BackColor = System.Drawing.Color.Red
        Me.picN34.Location = New System.Drawing.Point(151, 106)
        Me.picN34.Name = "picN34"
        Me.picN34.Size = New System.Drawing.Size(11, 16)
        Me.picN34.TabIndex = 33
        Me.picN34.TabStop = False
        '
        'picN35
        '
        Me.picN35.BackColor = System.Drawing.Color.Red
        Me.picN35.Location = New System.Drawing.Point(151, 128)
        Me.picN35.Name = "picN35"
        Me.picN35.Size = New System.Drawing.Size(11, 16)
        Me.picN35.TabIndex = 34
        Me.picN35.TabStop = False
        '
        'picN36
        '
        Me.picN36.BackColor = System.Drawing.Color.Red
        Me.picN36.Location = New System.Drawing.Point(151, 150)
        Me.picN36.Name = "picN36"
        Me.picN36.Size = New System.Drawing.Size(11, 16)
        Me.picN36.TabIndex = 35
        Me.picN36.TabStop = False
        '
        'picN37
        '
        Me.picN37.BackColor = System.Drawing.Color.Red
        Me.picN37.Location = New System.Drawing.Point(151, 172)
        Me.picN37.Name = "picN37"
        Me.picN37.Size = New System.Drawing.Size(11, 16)
        Me.picN37.TabIndex = 36
        Me.picN37.TabStop = False
        '
        'picN38
        '
        Me.picN38.BackColor = System.Drawing.Color.Red
        Me.picN38.Location = New System.Drawing.Point(151, 194)
        Me.picN38.Name = "picN38"
        Me.picN38.Size = New System.Drawing.Size(11, 16)
        Me.picN38.TabIndex = 37
        Me.picN38.TabStop = False
        '
        'picN39
        '
        Me.picN39.BackColor = System.Drawing.Color.Red
        Me.picN39.Location = New System.Drawing.Point(151, 216)
        Me.picN39.Name = "picN39"
        Me.picN39.Size = New System.Drawing.Size(11, 16)
        Me.picN39.TabIndex = 38
        Me.picN39.TabStop = False
        '
        'picN40
        '
        Me.picN40.BackColor = System.Drawing.Color.Red
        Me.picN40.Location = New System.Drawing.Point(151, 238)
        Me.picN40.Name = "picN40"
        Me.picN40.Size = New System.Drawing.Size(11, 16)
        Me.picN40.TabIndex = 39
        Me.picN40.TabStop = False
        '
        'picN41
        '
        Me.picN41.BackColor = System.Drawing.Color.Red
        Me.picN41.Location = New System.Drawing.Point(168, 84)
        Me.picN41.Name = "picN41"
        Me.picN41.Size = New System.Drawing.Size(11, 16)
        Me.picN41.TabIndex = 40
        Me.picN41.TabStop = False
        '
        'picN42
        '
        Me.picN42.BackColor = System.Drawing.Color.Red
        Me.picN42.Location = New System.Drawing.Point(168, 106)
        Me.picN42.Name = "picN42"
        Me.picN42.Size = New System.Drawing.Size(11, 16)
        Me.picN42.TabIndex = 41
        Me.picN42.TabStop = False
        '
        'picN43
        '
        Me.picN43.BackColor = System.Drawing.Color.Red
        Me.picN43.Location = New System.Drawing.Point(168, 128)
        Me.picN43.Name = "picN43"
        Me.picN43.Size = New System.Drawing.Size(11, 16)
        Me.picN43.TabIndex = 42
        Me.picN43.TabStop = False
        '
        'picN44
        '
        Me.picN44.BackColor = System.Drawing.Color.Red
        Me.picN44.Location = New System.Drawing.Point(168, 150)
        Me.picN44.Name = "picN44"
        Me.picN44.Size = New System.Drawing.Size(11, 16)
        Me.picN44.TabIndex = 43
        Me.picN44.TabStop = False
        '
        'picN45
        '
        Me.picN45.BackColor = System.Drawing.Color.Red
        Me.picN45.Location = New System.Drawing.Point(168, 172)
        Me.picN45.Name = "picN45"
        Me.picN45.Size = New System.Drawing.Size(11, 16)
        Me.picN45.TabIndex = 44
        Me.picN45.TabStop = False
        '
        'picN46
        '
        Me.picN46.BackColor = System.Drawing.Color.Red
        Me.picN46.Location = New System.Drawing.Point(168, 194)
        Me.picN46.Name = "picN46"
        Me.picN46.Size = New System.Drawing.Size(11, 16)
        Me.picN46.TabIndex = 45
        Me.picN46.TabStop = False
        '
        'picN47
        '
        Me.picN47.BackColor = System.Drawing.Color.Red
        Me.picN47.Location = New System.Drawing.Point(168, 216)
        Me.picN47.Name = "picN47"
        Me.picN47.Size = New System.Drawing.Size(11, 16)
        Me.picN47.TabIndex = 46
        Me.picN47.TabStop = False
        '
        'picN48
        '
        Me.picN48.BackColor = System.Drawing.Color.Red
        Me.picN48.Location = New System.Drawing.Point(168, 238)
        Me.picN48.Name = "picN48"
        Me.picN48.Size = New System.Drawing.Size(11, 16)
        Me.picN48.TabIndex = 47
        Me.picN48.TabStop = False
        '
        'picN49
        '
        Me.picN49.BackColor = System.Drawing.Color.Red
        Me.picN49.Location = New System.Drawing.Point(185, 84)
        Me.picN49.Name = "picN49"
        Me.picN49.Size = New System.Drawing.Size(11, 16)
        Me.picN49.TabIndex = 48
        Me.picN49.TabStop = False
        '
        'picN50
        '
        Me.picN50.BackColor = System.Drawing.Color.Red
        Me.picN50.Location = New System.Drawing.Point(185, 106)
        Me.picN50.Name = "picN50"
        Me.picN50.Size = New System.Drawing.Size(11, 16)
        Me.picN50.TabIndex = 49
        Me.picN50.TabStop = False
        '
        'picN51
        '
        Me.picN51.BackColor = System.Drawing.Color.Red
        Me.picN51.Location = New System.Drawing.Point(185, 128)
        Me.picN51.Name = "picN51"
        Me.picN51.Size = New System.Drawing.Size(11, 16)
        Me.picN51.TabIndex = 50
        Me.picN51.TabStop = False
        '
        'picN52
        '
        Me.picN52.BackColor = System.Drawing.Color.Red
        Me.picN52.Location = New System.Drawing.Point(185, 150)
        Me.picN52.Name = "picN52"
        Me.picN52.Size = New System.Drawing.Size(11, 16)
        Me.picN52.TabIndex = 51
        Me.picN52.TabStop = False
        '
        'picN53
        '
        Me.picN53.BackColor = System.Drawing.Color.Red
        Me.picN53.Location = New System.Drawing.Point(185, 172)
        Me.picN53.Name = "picN53"
        Me.picN53.Size = New System.Drawing.Size(11, 16)
        Me.picN53.TabIndex = 52
        Me.picN53.TabStop = False
        '
        'picN54
        '
        Me.picN54.BackColor = System.Drawing.Color.Red
        Me.picN54.Location = New System.Drawing.Point(185, 194)
        Me.picN54.Name = "picN54"
        Me.picN54.Size = New System.Drawing.Size(11, 16)
        Me.picN54.TabIndex = 53
        Me.picN54.TabStop = False
        '
        'picN55
        '
        Me.picN55.BackColor = System.Drawing.Color.Red
        Me.picN55.Location = New System.Drawing.Point(185, 216)
        Me.picN55.Name = "picN55"
        Me.picN55.Size = New System.Drawing.Size(11, 16)
        Me.picN55.TabIndex = 54
        Me.picN55.TabStop = False
        '
        'picN56
        '
        Me.picN56.BackColor = System.Drawing.Color.Red
        Me.picN56.Location = New System.Drawing.Point(185, 238)
        Me.picN56.Name = "picN56"
        Me.picN56.Size = New System.Drawing.Size(11, 16)
        Me.picN56.TabIndex = 55
        Me.picN56.TabStop = False
        '
        'picN57
        '
        Me.picN57.BackColor = System.Drawing.Color.Red
        Me.picN57.Location = New System.Drawing.Point(202, 84)
        Me.picN57.Name = "picN57"
        Me.picN57.Size = New System.Drawing.Size(11, 16)
        Me.picN57.TabIndex = 56
        Me.picN57.TabStop = False
        '
        'picN58
        '
        Me.picN58.BackColor = System.Drawing.Color.Red
        Me.picN58.Location = New System.Drawing.Point(202, 106)
        Me.picN58.Name = "picN58"
        Me.picN58.Size = New System.Drawing.Size(11, 16)
        Me.picN58.TabIndex = 57
        Me.picN58.TabStop = False
        '
        'picN59
        '
        Me.picN59.BackColor = System.Drawing.Color.Red
        Me.picN59.Location = New System.Drawing.Point(202, 128)
        Me.picN59.Name = "picN59"
        Me.picN59.Size = New System.Drawing.Size(11, 16)
        Me.picN59.TabIndex = 58
        Me.picN59.TabStop = False
        '
        'picN60
        '
        Me.picN60.BackColor = System.Drawing.Color.Red
        Me.picN60.Location = New System.Drawing.Point(202, 150)
        Me.picN60.Name = "picN60"
        Me.picN60.Size = New System.Drawing.Size(11, 16)
        Me.picN60.TabIndex = 59
        Me.picN60.TabStop = False
        '
        'picN61
        '
        Me.picN61.BackColor = System.Drawing.Color.Red
        Me.picN61.Location = New System.Drawing.Point(202, 172)
        Me.picN61.Name = "picN61"
        Me.picN61.Size = New System.Drawing.Size(11, 16)
        Me.picN61.TabIndex = 60
        Me.picN61.TabStop = False
        '
        'picN62
        '
        Me.picN62.BackColor = System.Drawing.Color.Red
        Me.picN62.Location = New System.Drawing.Point(202, 194)
        Me.picN62.Name = "picN62"
        Me.picN62.Size = New System.Drawing.Size(11, 16)
        Me.picN62.TabIndex = 61
        Me.picN62.TabStop = False
        '
        'picN63
        '
        Me.picN63.BackColor = System.Drawing.Color.Red
        Me.picN63.Location = New System.Drawing.Point(202, 216)
        Me.picN63.Name = "picN63"
        Me.picN63.Size = New System.Drawing.Size(11, 16)
        Me.picN63.TabIndex = 62
        Me.picN63.TabStop = False
        '
        'picN64
        '
        Me.picN64.BackColor = System.Drawing.Color.Red
        Me.picN64.Location = New System.Drawing.Point(202, 238)
        Me.picN64.Name = "picN64"
        Me.picN64.Size = New System.Drawing.Size(11, 16)
        Me.picN64.TabIndex = 63
        Me.picN64.TabStop = False
        '
        'picN65
        '
        Me.picN65.BackColor = System.Drawing.Color.Red
        Me.picN65.Location = New System.Drawing.Point(219, 84)
        Me.picN65.Name = "picN65"
        Me.picN65.Size = New System.Drawing.Size(11, 16)
        Me.picN65.TabIndex = 64
        Me.picN65.TabStop = False
        '
        'picN66
        '
        Me.picN66.BackColor = System.Drawing.Color.Red
        Me.picN66.Location = New System.Drawing.Point(219, 106)
        Me.picN66.Name = "picN66"
        Me.picN66.Size = New System.Drawing.Size(11, 16)
        Me.picN66.TabIndex = 65
        Me.picN66.TabStop = False
        '
        'picN67
        '
        Me.picN67.BackColor = System.Drawing.Color.Red
        Me.picN67.Location = New System.Drawing.Point(219, 128)
        Me.picN67.Name = "picN67"
        Me.picN67.Size = New System.Drawing.Size(11, 16)
        Me.picN67.TabIndex = 66
        Me.picN67.TabStop = False
        '
        'picN68
        '
        Me.picN68.BackColor = System.Drawing.Color.Red
        Me.picN68.Location = New System.Drawing.Point(219, 150)
        Me.picN68.Name = "picN68"
        Me.picN68.Size = New System.Drawing.Size(11, 16)
        Me.picN68.TabIndex = 67
        Me.picN68.TabStop = False
        '
        'picN69
        '
        Me.picN69.BackColor = System.Drawing.Color.Red
        Me.picN69.Location = New System.Drawing.Point(219, 172)
        Me.picN69.Name = "picN69"
        Me.picN69.Size = New System.Drawing.Size(11, 16)
        Me.picN69.TabIndex = 68
        Me.picN69.TabStop = False
        '
        'picN70
        '
        Me.picN70.BackColor = System.Drawing.Color.Red
        Me.picN70.Location = New System.Drawing.Point(219, 194)
        Me.picN70.Name = "picN70"
        Me.picN70.Size = New System.Drawing.Size(11, 16)
        Me.picN70.TabIndex = 69
        Me.picN70.TabStop = False
        '
        'picN71
        '
        Me.picN71.BackColor = System.Drawing.Color.Red
        Me.picN71.Location = New System.Drawing.Point(219, 216)
        Me.picN71.Name = "picN71"
        Me.picN71.Size = New System.Drawing.Size(11, 16)
        Me.picN71.TabIndex = 70
        Me.picN71.TabStop = False
        '
        'picN72
        '
        Me.picN72.BackColor = System.Drawing.Color.Red
        Me.picN72.Location = New System.Drawing.Point(219, 238)
        Me.picN72.Name = "picN72"
        Me.picN72.Size = New System.Drawing.Size(11, 16)
        Me.picN72.TabIndex = 71
        Me.picN72.TabStop = False
        '
        'picN73
        '
        Me.picN73.BackColor = System.Drawing.Color.Red
        Me.picN73.Location = New System.Drawing.Point(236, 84)
        Me.picN73.Name = "picN73"
        Me.picN73.Size = New System.Drawing.Size(11, 16)
        Me.picN73.TabIndex = 72
        Me.picN73.TabStop = False
        '
        'picN74
        '
        Me.picN74.BackColor = System.Drawing.Color.Red
        Me.picN74.Location = New System.Drawing.Point(236, 106)
        Me.picN74.Name = "picN74"
        Me.picN74.Size = New System.Drawing.Size(11, 16)
        Me.picN74.TabIndex = 73
        Me.picN74.TabStop = False
        '
        'picN75
        '
        Me.picN75.BackColor = System.Drawing.Color.Red
        Me.picN75.Location = New System.Drawing.Point(236, 128)
        Me.picN75.Name = "picN75"
        Me.picN75.Size = New System.Drawing.Size(11, 16)
        Me.picN75.TabIndex = 74
        Me.picN75.TabStop = False
        '
        'picN76
        '
        Me.picN76.BackColor = System.Drawing.Color.Red
        Me.picN76.Location = New System.Drawing.Point(236, 150)
        Me.picN76.Name = "picN76"
        Me.picN76.Size = New System.Drawing.Size(11, 16)
        Me.picN76.TabIndex = 75
        Me.picN76.TabStop = False
        '
        'picN77
        '
        Me.picN77.BackColor = System.Drawing.Color.Red
        Me.picN77.Location = New System.Drawing.Point(236, 172)
        Me.picN77.Name = "picN77"
        Me.picN77.Size = New System.Drawing.Size(11, 16)
        Me.picN77.TabIndex = 76
        Me.picN77.TabStop = False
        '
        'picN78
        '
        Me.picN78.BackColor = System.Drawing.Color.Red
        Me.picN78.Location = New System.Drawing.Point(236, 194)
        Me.picN78.Name = "picN78"
        Me.picN78.Size = New System.Drawing.Size(11, 16)
        Me.picN78.TabIndex = 77
        Me.picN78.TabStop = False
        '
        'picN79
        '
        Me.picN79.BackColor = System.Drawing.Color.Red
        Me.picN79.Location = New System.Drawing.Point(236, 216)
        Me.picN79.Name = "picN79"
        Me.picN79.Size = New System.Drawing.Size(11, 16)
        Me.picN79.TabIndex = 78
        Me.picN79.TabStop = False
        '
        'picN80
        '
        Me.picN80.BackColor = System.Drawing.Color.Red
        Me.picN80.Location = New System.Drawing.Point(236, 238)
        Me.picN80.Name = "picN80"
        Me.picN80.Size = New System.Drawing.Size(11, 16)
        Me.picN80.TabIndex = 79
        Me.picN80.TabStop = False
        '
        'picN00
        '
        Me.picN00.BackColor = System.Drawing.Color.Lime
        Me.picN00.Location = New System.Drawing.Point(66, 84)
        Me.picN00.Name = "picN00"
        Me.picN00.Size = New System.Drawing.Size(11, 16)
        Me.picN00.TabIndex = 80
        Me.picN00.TabStop = False
        '
        'picN0_9
        '
        Me.picN0_9.BackColor = System.Drawing.Color.Red
        Me.picN0_9.Image = CType(resources.GetObject("picN0_9.Image"), System.Drawing.Image)
        Me.picN0_9.Location = New System.Drawing.Point(270, 84)
        Me.picN0_9.Name = "picN0_9"
        Me.picN0_9.Size = New System.Drawing.Size(11, 176)
        Me.picN0_9.TabIndex = 81
        Me.picN0_9.TabStop = False
        '
        'picHandle01
        '
        Me.picHandle01.Image = CType(resources.GetObject("picHandle01.Image"), System.Drawing.Image)
        Me.picHandle01.Location = New System.Drawing.Point(407, 84)
        Me.picHandle01.Name = "picHandle01"
        Me.picHandle01.Size = New System.Drawing.Size(106, 148)
        Me.picHandle01.TabIndex = 82
        Me.picHandle01.TabStop = False
        '
        'picHandle02
        '
        Me.picHandle02.Image = CType(resources.GetObject("picHandle02.Image"), System.Drawing.Image)
        Me.picHandle02.Location = New System.Drawing.Point(519, 84)
        Me.picHandle02.Name = "picHandle02"
        Me.picHandle02.Size = New System.Drawing.Size(106, 148)
        Me.picHandle02.TabIndex = 83
        Me.picHandle02.TabStop = False
        '
        'picHandle03
        '
        Me.picHandle03.Image = CType(resources.GetObject("picHandle03.Image"), System.Drawing.Image)
        Me.picHandle03.Location = New System.Drawing.Point(631, 84)
        Me.picHandle03.Name = "picHandle03"
        Me.picHandle03.Size = New System.Drawing.Size(106, 148)
        Me.picHandle03.TabIndex = 84
        Me.picHandle03.TabStop = False
        '
        'picHandle04
        '
        Me.picHandle04.Image = CType(resources.GetObject("picHandle04.Image"), System.Drawing.Image)
        Me.picHandle04.Location = New System.Drawing.Point(743, 84)
        Me.picHandle04.Name = "picHandle04"
        Me.picHandle04.Size = New System.Drawing.Size(106, 148)
        Me.picHandle04.TabIndex = 85
        Me.picHandle04.TabStop = False
        '
        'picHandle05
        '
        Me.picHandle05.Image = CType(resources.GetObject("picHandle05.Image"), System.Drawing.Image)
        Me.picHandle05.Location = New System.Drawing.Point(855, 84)
        Me.picHandle05.Name = "picHandle05"
        Me.picHandle05.Size = New System.Drawing.Size(106, 148)
        Me.picHandle05.TabIndex = 86
        Me.picHandle05.TabStop = False
        '
        'picHandle06
        '
        Me.picHandle06.Image = CType(resources.GetObject("picHandle06.Image"), System.Drawing.Image)
        Me.picHandle06.Location = New System.Drawing.Point(967, 84)
        Me.picHandle06.Name = "picHandle06"
        Me.picHandle06.Size = New System.Drawing.Size(106, 148)
        Me.picHandle06.TabIndex = 87
        Me.picHandle06.TabStop = False
        '
        'picHandle07
        '
        Me.picHandle07.Image = CType(resources.GetObject("picHandle07.Image"), System.Drawing.Image)
        Me.picHandle07.Location = New System.Drawing.Point(407, 238)
        Me.picHandle07.Name = "picHandle07"
        Me.picHandle07.Size = New System.Drawing.Size(106, 148)
        Me.picHandle07.TabIndex = 88
        Me.picHandle07.TabStop = False
        '
        'picHandle08
        '
        Me.picHandle08.Image = CType(resources.GetObject("picHandle08.Image"), System.Drawing.Image)
        Me.picHandle08.Location = New System.Drawing.Point(519, 238)
        Me.picHandle08.Name = "picHandle08"
        Me.picHandle08.Size = New System.Drawing.Size(106, 148)
        Me.picHandle08.TabIndex = 89
        Me.picHandle08.TabStop = False
        '
        'picHandle09
        '
        Me.picHandle09.Image = CType(resources.GetObject("picHandle09.Image"), System.Drawing.Image)
        Me.picHandle09.Location = New System.Drawing.Point(631, 238)
        Me.picHandle09.Name = "picHandle09"
        Me.picHandle09.Size = New System.Drawing.Size(106, 148)
        Me.picHandle09.TabIndex = 90
        Me.picHandle09.TabStop = False
        '
        'picHandle10
        '
        Me.picHandle10.Image = CType(resources.GetObject("picHandle10.Image"), System.Drawing.Image)
        Me.picHandle10.Location = New System.Drawing.Point(743, 238)
        Me.picHandle10.Name = "picHandle10"
        Me.picHandle10.Size = New System.Drawing.Size(106, 148)
        Me.picHandle10.TabIndex = 91
        Me.picHandle10.TabStop = False
        '
        'picHandle11
        '
        Me.picHandle11.Image = CType(resources.GetObject("picHandle11.Image"), System.Drawing.Image)
        Me.picHandle11.Location = New System.Drawing.Point(855, 238)
        Me.picHandle11.Name = "picHandle11"
        Me.picHandle11.Size = New System.Drawing.Size(106, 148)
        Me.picHandle11.TabIndex = 92
        Me.picHandle11.TabStop = False
        '
        'picHandle12
        '
        Me.picHandle12.Image = CType(resources.GetObject("picHandle12.Image"), System.Drawing.Image)
        Me.picHandle12.Location = New System.Drawing.Point(967, 238)
        Me.picHandle12.Name = "picHandle12"
        Me.picHandle12.Size = New System.Drawing.Size(106, 148)
        Me.picHandle12.TabIndex = 93
        Me.picHandle12.TabStop = False
        '
        'picHandle00
        '
        Me.picHandle00.BackColor = System.Drawing.Color.Red
        Me.picHandle00.Location = New System.Drawing.Point(295, 84)
        Me.picHandle00.Name = "picHandle00"
        Me.picHandle00.Size = New System.Drawing.Size(106, 148)
        Me.picHandle00.TabIndex = 94
        Me.picHandle00.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Red
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 35)
        Me.PictureBox1.TabIndex = 95
        Me.PictureBox1.TabStop = False
        '
        'picN81
        '
        Me.picN81.BackColor = System.Drawing.Color.Red
        Me.picN81.Location = New System.Drawing.Point(253, 84)
        Me.picN81.Name = "picN81"
        Me.picN81.Size = New System.Drawing.Size(11, 16)
        Me.picN81.TabIndex = 96
        Me.picN81.TabStop = False
        '
        'frmParts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1199, 426)
        Me.Controls.Add(Me.picN81)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.picHandle00)
        Me.Controls.Add(Me.picHandle12)
        Me.Controls.Add(Me.picHandle11)
        Me.Controls.Add(Me.picHandle10)
        Me.Controls.Add(Me.picHandle09)
        Me.Controls.Add(Me.picHandle08)
        Me.Controls.Add(Me.picHandle07)
        Me.Controls.Add(Me.picHandle06)
        Me.Controls.Add(Me.picHandle05)
        Me.Controls.Add(Me.picHandle04)
        Me.Controls.Add(Me.picHandle03)
        Me.Controls.Add(Me.picHandle02)
        Me.Controls.Add(Me.picHandle01)
        Me.Controls.Add(Me.picN0_9)
        Me.Controls.Add(Me.picN00)
        Me.Controls.Add(Me.picN80)
        Me.Controls.Add(Me.picN79)
        Me.Controls.Add(Me.picN78)
        Me.Controls.Add(Me.picN77)
        Me.Controls.Add(Me.picN76)
        Me.Controls.Add(Me.picN75)
        Me.Controls.Add(Me.picN74)
        Me.Controls.Add(Me.picN73)
        Me.Controls.Add(Me.picN72)
        Me.Controls.Add(Me.picN71)
        Me.Controls.Add(Me.picN70)
        Me.Controls.Add(Me.picN69)
        Me.Controls.Add(Me.picN68)
        Me.Controls.Add(Me.picN67)
        Me.Controls.Add(Me.picN66)
        Me.Controls.Add(Me.picN65)
        Me.Controls.Add(Me.picN64)
        Me.Controls.Add(Me.picN63)
        Me.Controls.Add(Me.picN62)
        Me.Controls.Add(Me.picN61)
        Me.Controls.Add(Me.picN60)
        Me.Controls.Add(Me.picN59)
        Me.Controls.Add(Me.picN58)
        Me.Controls.Add(Me.picN57)
        Me.Controls.Add(Me.picN56)
        Me.Controls.Add(Me.picN55)
        Me.Controls.Add(Me.picN54)
        Me.Controls.Add(Me.picN53)
        Me.Controls.Add(Me.picN52)
        Me.Controls.Add(Me.picN51)
        Me.Controls.Add(Me.picN50)
        Me.Controls.Add(Me.picN49)
        Me.Controls.Add(Me.picN48)
        Me.Controls.Add(Me.picN47)
        Me.Controls.Add(Me.picN46)
        Me.Controls.Add(Me.picN45)
        Me.Controls.Add(Me.picN44)
        Me.Controls.Add(Me.picN43)
        Me.Controls.Add(Me.picN42)
        Me.Controls.Add(Me.picN41)
        Me.Controls.Add(Me.picN40)
        Me.Controls.Add(Me.picN39)
        Me.Controls.Add(Me.picN38)
        Me.Controls.Add(Me.picN37)
        Me.Controls.Add(Me.picN36)
        Me.Controls.Add(Me.picN35)
        Me.Controls.Add(Me.picN34)
        Me.Controls.Add(Me.picN33)
        Me.Controls.Add(Me.picN32)
        Me.Controls.Add(Me.picN31)
        Me.Controls.Add(Me.picN30)
        Me.Controls.Add(Me.picN29)
        Me.Controls.Add(Me.picN28)
        Me.Controls.Add(Me.picN27)
        Me.Controls.Add(Me.picN26)
        Me.Controls.Add(Me.picN25)
        Me.Controls.Add(Me.picN24)
        Me.Controls.Add(Me.picN23)
        Me.Controls.Add(Me.picN22)
        Me.Controls.Add(Me.picN21)
        Me.Controls.Add(Me.picN20)
        Me.Controls.Add(Me.picN19)
        Me.Controls.Add(Me.picN18)
        Me.Controls.Add(Me.picN17)
        Me.Controls.Add(Me.picN16)
        Me.Controls.Add(Me.picN15)
        Me.Controls.Add(Me.picN14)
        Me.Controls.Add(Me.picN13)
        Me.Controls.Add(Me.picN12)
        Me.Controls.Add(Me.picN11)
        Me.Controls.Add(Me.picN10)
        Me.Controls.Add(Me.picN09)
        Me.Controls.Add(Me.picN08)
        Me.Controls.Add(Me.picN07)
        Me.Controls.Add(Me.picN06)
        Me.Controls.Add(Me.picN05)
        Me.Controls.Add(Me.picN04)
        Me.Controls.Add(Me.picN03)
        Me.Controls.Add(Me.picN02)
        Me.Controls.Add(Me.picN01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmParts"
        Me.Text = "frmParts"
        CType(Me.picN01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN0_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHandle00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picN01 As System.Windows.Forms.PictureBox
    Friend WithEvents picN02 As System.Windows.Forms.PictureBox
    Friend WithEvents picN03 As System.Windows.Forms.PictureBox
    Friend WithEvents picN04 As System.Windows.Forms.PictureBox
    Friend WithEvents picN05 As System.Windows.Forms.PictureBox
    Friend WithEvents picN06 As System.Windows.Forms.PictureBox
    Friend WithEvents picN07 As System.Windows.Forms.PictureBox
    Friend WithEvents picN08 As System.Windows.Forms.PictureBox
    Friend WithEvents picN09 As System.Windows.Forms.PictureBox
    Friend WithEvents picN10 As System.Windows.Forms.PictureBox
    Friend WithEvents picN11 As System.Windows.Forms.PictureBox
    Friend WithEvents picN12 As System.Windows.Forms.PictureBox
    Friend WithEvents picN13 As System.Windows.Forms.PictureBox
    Friend WithEvents picN14 As System.Windows.Forms.PictureBox
    Friend WithEvents picN15 As System.Windows.Forms.PictureBox
    Friend WithEvents picN16 As System.Windows.Forms.PictureBox
    Friend WithEvents picN17 As System.Windows.Forms.PictureBox
    Friend WithEvents picN18 As System.Windows.Forms.PictureBox
    Friend WithEvents picN19 As System.Windows.Forms.PictureBox
    Friend WithEvents picN20 As System.Windows.Forms.PictureBox
    Friend WithEvents picN21 As System.Windows.Forms.PictureBox
    Friend WithEvents picN22 As System.Windows.Forms.PictureBox
    Friend WithEvents picN23 As System.Windows.Forms.PictureBox
    Friend WithEvents picN24 As System.Windows.Forms.PictureBox
    Friend WithEvents picN25 As System.Windows.Forms.PictureBox
    Friend WithEvents picN26 As System.Windows.Forms.PictureBox
    Friend WithEvents picN27 As System.Windows.Forms.PictureBox
    Friend WithEvents picN28 As System.Windows.Forms.PictureBox
    Friend WithEvents picN29 As System.Windows.Forms.PictureBox
    Friend WithEvents picN30 As System.Windows.Forms.PictureBox
    Friend WithEvents picN31 As System.Windows.Forms.PictureBox
    Friend WithEvents picN32 As System.Windows.Forms.PictureBox
    Friend WithEvents picN33 As System.Windows.Forms.PictureBox
    Friend WithEvents picN34 As System.Windows.Forms.PictureBox
    Friend WithEvents picN35 As System.Windows.Forms.PictureBox
    Friend WithEvents picN36 As System.Windows.Forms.PictureBox
    Friend WithEvents picN37 As System.Windows.Forms.PictureBox
    Friend WithEvents picN38 As System.Windows.Forms.PictureBox
    Friend WithEvents picN39 As System.Windows.Forms.PictureBox
    Friend WithEvents picN40 As System.Windows.Forms.PictureBox
    Friend WithEvents picN41 As System.Windows.Forms.PictureBox
    Friend WithEvents picN42 As System.Windows.Forms.PictureBox
    Friend WithEvents picN43 As System.Windows.Forms.PictureBox
    Friend WithEvents picN44 As System.Windows.Forms.PictureBox
    Friend WithEvents picN45 As System.Windows.Forms.PictureBox
    Friend WithEvents picN46 As System.Windows.Forms.PictureBox
    Friend WithEvents picN47 As System.Windows.Forms.PictureBox
    Friend WithEvents picN48 As System.Windows.Forms.PictureBox
    Friend WithEvents picN49 As System.Windows.Forms.PictureBox
    Friend WithEvents picN50 As System.Windows.Forms.PictureBox
    Friend WithEvents picN51 As System.Windows.Forms.PictureBox
    Friend WithEvents picN52 As System.Windows.Forms.PictureBox
    Friend WithEvents picN53 As System.Windows.Forms.PictureBox
    Friend WithEvents picN54 As System.Windows.Forms.PictureBox
    Friend WithEvents picN55 As System.Windows.Forms.PictureBox
    Friend WithEvents picN56 As System.Windows.Forms.PictureBox
    Friend WithEvents picN57 As System.Windows.Forms.PictureBox
    Friend WithEvents picN58 As System.Windows.Forms.PictureBox
    Friend WithEvents picN59 As System.Windows.Forms.PictureBox
    Friend WithEvents picN60 As System.Windows.Forms.PictureBox
    Friend WithEvents picN61 As System.Windows.Forms.PictureBox
    Friend WithEvents picN62 As System.Windows.Forms.PictureBox
    Friend WithEvents picN63 As System.Windows.Forms.PictureBox
    Friend WithEvents picN64 As System.Windows.Forms.PictureBox
    Friend WithEvents picN65 As System.Windows.Forms.PictureBox
    Friend WithEvents picN66 As System.Windows.Forms.PictureBox
    Friend WithEvents picN67 As System.Windows.Forms.PictureBox
    Friend WithEvents picN68 As System.Windows.Forms.PictureBox
    Friend WithEvents picN69 As System.Windows.Forms.PictureBox
    Friend WithEvents picN70 As System.Windows.Forms.PictureBox
    Friend WithEvents picN71 As System.Windows.Forms.PictureBox
    Friend WithEvents picN72 As System.Windows.Forms.PictureBox
    Friend WithEvents picN73 As System.Windows.Forms.PictureBox
    Friend WithEvents picN74 As System.Windows.Forms.PictureBox
    Friend WithEvents picN75 As System.Windows.Forms.PictureBox
    Friend WithEvents picN76 As System.Windows.Forms.PictureBox
    Friend WithEvents picN77 As System.Windows.Forms.PictureBox
    Friend WithEvents picN78 As System.Windows.Forms.PictureBox
    Friend WithEvents picN79 As System.Windows.Forms.PictureBox
    Friend WithEvents picN80 As System.Windows.Forms.PictureBox
    Friend WithEvents picN00 As System.Windows.Forms.PictureBox
    Friend WithEvents picN0_9 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle01 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle02 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle03 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle04 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle05 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle06 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle07 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle08 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle09 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle10 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle11 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle12 As System.Windows.Forms.PictureBox
    Friend WithEvents picHandle00 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picN81 As System.Windows.Forms.PictureBox
End Class
