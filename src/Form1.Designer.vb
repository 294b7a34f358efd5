<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.TokutenLbl = New System.Windows.Forms.Label()
        Me.MondaiLbl = New System.Windows.Forms.Label()
        Me.OutBox = New System.Windows.Forms.TextBox()
        Me.Startbtn = New System.Windows.Forms.Button()
        Me.SeigenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerLbl = New System.Windows.Forms.Label()
        Me.typeGrpB = New System.Windows.Forms.GroupBox()
        Me.juuRB = New System.Windows.Forms.RadioButton()
        Me.kuRB = New System.Windows.Forms.RadioButton()
        Me.hachiRB = New System.Windows.Forms.RadioButton()
        Me.nanaRB = New System.Windows.Forms.RadioButton()
        Me.yonRB = New System.Windows.Forms.RadioButton()
        Me.rokuRB = New System.Windows.Forms.RadioButton()
        Me.sanRB = New System.Windows.Forms.RadioButton()
        Me.goRB = New System.Windows.Forms.RadioButton()
        Me.niRB = New System.Windows.Forms.RadioButton()
        Me.ichiRB = New System.Windows.Forms.RadioButton()
        Me.jikanGrpB = New System.Windows.Forms.GroupBox()
        Me.tm4RB = New System.Windows.Forms.RadioButton()
        Me.tm3RB = New System.Windows.Forms.RadioButton()
        Me.tm2RB = New System.Windows.Forms.RadioButton()
        Me.tm1RB = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.kyoukaGrpB = New System.Windows.Forms.GroupBox()
        Me.eigoRB = New System.Windows.Forms.RadioButton()
        Me.rikaRB = New System.Windows.Forms.RadioButton()
        Me.sugakuRB = New System.Windows.Forms.RadioButton()
        Me.shakaiRB = New System.Windows.Forms.RadioButton()
        Me.kokugoRB = New System.Windows.Forms.RadioButton()
        Me.setumeiLbl = New System.Windows.Forms.Label()
        Me.endBtn = New System.Windows.Forms.Button()
        Me.qslbl = New System.Windows.Forms.Label()
        Me.tensulbl = New System.Windows.Forms.Label()
        Me.koGB = New System.Windows.Forms.GroupBox()
        Me.Btn3 = New System.Windows.Forms.Button()
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.mondaisaidailbl = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MondaiMaelbl = New System.Windows.Forms.Label()
        Me.typeGrpB.SuspendLayout()
        Me.jikanGrpB.SuspendLayout()
        Me.kyoukaGrpB.SuspendLayout()
        Me.koGB.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TokutenLbl
        '
        Me.TokutenLbl.AutoSize = True
        Me.TokutenLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokutenLbl.Location = New System.Drawing.Point(1121, 388)
        Me.TokutenLbl.Name = "TokutenLbl"
        Me.TokutenLbl.Size = New System.Drawing.Size(157, 20)
        Me.TokutenLbl.TabIndex = 0
        Me.TokutenLbl.Text = "得点(とくてん)"
        '
        'MondaiLbl
        '
        Me.MondaiLbl.BackColor = System.Drawing.Color.White
        Me.MondaiLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MondaiLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MondaiLbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MondaiLbl.Location = New System.Drawing.Point(97, 68)
        Me.MondaiLbl.Name = "MondaiLbl"
        Me.MondaiLbl.Size = New System.Drawing.Size(1111, 164)
        Me.MondaiLbl.TabIndex = 3
        Me.MondaiLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutBox
        '
        Me.OutBox.BackColor = System.Drawing.Color.White
        Me.OutBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OutBox.ForeColor = System.Drawing.Color.Black
        Me.OutBox.Location = New System.Drawing.Point(12, 247)
        Me.OutBox.Multiline = True
        Me.OutBox.Name = "OutBox"
        Me.OutBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OutBox.Size = New System.Drawing.Size(736, 246)
        Me.OutBox.TabIndex = 4
        '
        'Startbtn
        '
        Me.Startbtn.BackColor = System.Drawing.Color.Pink
        Me.Startbtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Startbtn.Location = New System.Drawing.Point(754, 257)
        Me.Startbtn.Name = "Startbtn"
        Me.Startbtn.Size = New System.Drawing.Size(111, 88)
        Me.Startbtn.TabIndex = 1
        Me.Startbtn.Text = "スタート"
        Me.Startbtn.UseVisualStyleBackColor = False
        '
        'TimerLbl
        '
        Me.TimerLbl.BackColor = System.Drawing.Color.Linen
        Me.TimerLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimerLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimerLbl.ForeColor = System.Drawing.Color.Black
        Me.TimerLbl.Location = New System.Drawing.Point(907, 422)
        Me.TimerLbl.Name = "TimerLbl"
        Me.TimerLbl.Size = New System.Drawing.Size(146, 51)
        Me.TimerLbl.TabIndex = 5
        Me.TimerLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'typeGrpB
        '
        Me.typeGrpB.BackColor = System.Drawing.Color.PeachPuff
        Me.typeGrpB.Controls.Add(Me.juuRB)
        Me.typeGrpB.Controls.Add(Me.kuRB)
        Me.typeGrpB.Controls.Add(Me.hachiRB)
        Me.typeGrpB.Controls.Add(Me.nanaRB)
        Me.typeGrpB.Controls.Add(Me.yonRB)
        Me.typeGrpB.Controls.Add(Me.rokuRB)
        Me.typeGrpB.Controls.Add(Me.sanRB)
        Me.typeGrpB.Controls.Add(Me.goRB)
        Me.typeGrpB.Controls.Add(Me.niRB)
        Me.typeGrpB.Controls.Add(Me.ichiRB)
        Me.typeGrpB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.typeGrpB.Location = New System.Drawing.Point(9, 592)
        Me.typeGrpB.Name = "typeGrpB"
        Me.typeGrpB.Size = New System.Drawing.Size(1269, 99)
        Me.typeGrpB.TabIndex = 6
        Me.typeGrpB.TabStop = False
        Me.typeGrpB.Text = "②　問題（もんだい）のタイプを選（えら）びましょう"
        '
        'juuRB
        '
        Me.juuRB.AutoSize = True
        Me.juuRB.Enabled = False
        Me.juuRB.Location = New System.Drawing.Point(1023, 67)
        Me.juuRB.Name = "juuRB"
        Me.juuRB.Size = New System.Drawing.Size(17, 16)
        Me.juuRB.TabIndex = 3
        Me.juuRB.UseVisualStyleBackColor = True
        '
        'kuRB
        '
        Me.kuRB.AutoSize = True
        Me.kuRB.Enabled = False
        Me.kuRB.Location = New System.Drawing.Point(771, 67)
        Me.kuRB.Name = "kuRB"
        Me.kuRB.Size = New System.Drawing.Size(17, 16)
        Me.kuRB.TabIndex = 2
        Me.kuRB.UseVisualStyleBackColor = True
        '
        'hachiRB
        '
        Me.hachiRB.AutoSize = True
        Me.hachiRB.Enabled = False
        Me.hachiRB.Location = New System.Drawing.Point(522, 67)
        Me.hachiRB.Name = "hachiRB"
        Me.hachiRB.Size = New System.Drawing.Size(17, 16)
        Me.hachiRB.TabIndex = 3
        Me.hachiRB.UseVisualStyleBackColor = True
        '
        'nanaRB
        '
        Me.nanaRB.AutoSize = True
        Me.nanaRB.Enabled = False
        Me.nanaRB.Location = New System.Drawing.Point(273, 67)
        Me.nanaRB.Name = "nanaRB"
        Me.nanaRB.Size = New System.Drawing.Size(17, 16)
        Me.nanaRB.TabIndex = 2
        Me.nanaRB.UseVisualStyleBackColor = True
        '
        'yonRB
        '
        Me.yonRB.AutoSize = True
        Me.yonRB.Enabled = False
        Me.yonRB.Location = New System.Drawing.Point(771, 26)
        Me.yonRB.Name = "yonRB"
        Me.yonRB.Size = New System.Drawing.Size(17, 16)
        Me.yonRB.TabIndex = 3
        Me.yonRB.UseVisualStyleBackColor = True
        '
        'rokuRB
        '
        Me.rokuRB.AutoSize = True
        Me.rokuRB.Enabled = False
        Me.rokuRB.Location = New System.Drawing.Point(24, 67)
        Me.rokuRB.Name = "rokuRB"
        Me.rokuRB.Size = New System.Drawing.Size(17, 16)
        Me.rokuRB.TabIndex = 1
        Me.rokuRB.UseVisualStyleBackColor = True
        '
        'sanRB
        '
        Me.sanRB.AutoSize = True
        Me.sanRB.Enabled = False
        Me.sanRB.Location = New System.Drawing.Point(522, 26)
        Me.sanRB.Name = "sanRB"
        Me.sanRB.Size = New System.Drawing.Size(17, 16)
        Me.sanRB.TabIndex = 2
        Me.sanRB.UseVisualStyleBackColor = True
        '
        'goRB
        '
        Me.goRB.AutoSize = True
        Me.goRB.Enabled = False
        Me.goRB.Location = New System.Drawing.Point(1020, 26)
        Me.goRB.Name = "goRB"
        Me.goRB.Size = New System.Drawing.Size(17, 16)
        Me.goRB.TabIndex = 0
        Me.goRB.UseVisualStyleBackColor = True
        '
        'niRB
        '
        Me.niRB.AutoSize = True
        Me.niRB.Enabled = False
        Me.niRB.Location = New System.Drawing.Point(273, 26)
        Me.niRB.Name = "niRB"
        Me.niRB.Size = New System.Drawing.Size(17, 16)
        Me.niRB.TabIndex = 1
        Me.niRB.UseVisualStyleBackColor = True
        '
        'ichiRB
        '
        Me.ichiRB.AutoSize = True
        Me.ichiRB.Checked = True
        Me.ichiRB.Enabled = False
        Me.ichiRB.Location = New System.Drawing.Point(24, 26)
        Me.ichiRB.Name = "ichiRB"
        Me.ichiRB.Size = New System.Drawing.Size(17, 16)
        Me.ichiRB.TabIndex = 0
        Me.ichiRB.TabStop = True
        Me.ichiRB.UseVisualStyleBackColor = True
        '
        'jikanGrpB
        '
        Me.jikanGrpB.BackColor = System.Drawing.Color.PeachPuff
        Me.jikanGrpB.Controls.Add(Me.tm4RB)
        Me.jikanGrpB.Controls.Add(Me.tm3RB)
        Me.jikanGrpB.Controls.Add(Me.tm2RB)
        Me.jikanGrpB.Controls.Add(Me.tm1RB)
        Me.jikanGrpB.Location = New System.Drawing.Point(833, 514)
        Me.jikanGrpB.Name = "jikanGrpB"
        Me.jikanGrpB.Size = New System.Drawing.Size(435, 72)
        Me.jikanGrpB.TabIndex = 7
        Me.jikanGrpB.TabStop = False
        Me.jikanGrpB.Text = "③　時間（じかん）を決（き）めましょう"
        '
        'tm4RB
        '
        Me.tm4RB.AutoSize = True
        Me.tm4RB.Location = New System.Drawing.Point(302, 31)
        Me.tm4RB.Name = "tm4RB"
        Me.tm4RB.Size = New System.Drawing.Size(93, 24)
        Me.tm4RB.TabIndex = 2
        Me.tm4RB.Text = "１０分"
        Me.tm4RB.UseVisualStyleBackColor = True
        '
        'tm3RB
        '
        Me.tm3RB.AutoSize = True
        Me.tm3RB.Location = New System.Drawing.Point(204, 31)
        Me.tm3RB.Name = "tm3RB"
        Me.tm3RB.Size = New System.Drawing.Size(72, 24)
        Me.tm3RB.TabIndex = 2
        Me.tm3RB.Text = "５分"
        Me.tm3RB.UseVisualStyleBackColor = True
        '
        'tm2RB
        '
        Me.tm2RB.AutoSize = True
        Me.tm2RB.Location = New System.Drawing.Point(106, 31)
        Me.tm2RB.Name = "tm2RB"
        Me.tm2RB.Size = New System.Drawing.Size(72, 24)
        Me.tm2RB.TabIndex = 1
        Me.tm2RB.Text = "３分"
        Me.tm2RB.UseVisualStyleBackColor = True
        '
        'tm1RB
        '
        Me.tm1RB.AutoSize = True
        Me.tm1RB.Checked = True
        Me.tm1RB.Location = New System.Drawing.Point(8, 31)
        Me.tm1RB.Name = "tm1RB"
        Me.tm1RB.Size = New System.Drawing.Size(72, 24)
        Me.tm1RB.TabIndex = 0
        Me.tm1RB.TabStop = True
        Me.tm1RB.Text = "１分"
        Me.tm1RB.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1059, 443)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 30)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "秒"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(901, 389)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "残(のこ)り"
        '
        'kyoukaGrpB
        '
        Me.kyoukaGrpB.BackColor = System.Drawing.Color.PeachPuff
        Me.kyoukaGrpB.Controls.Add(Me.eigoRB)
        Me.kyoukaGrpB.Controls.Add(Me.rikaRB)
        Me.kyoukaGrpB.Controls.Add(Me.sugakuRB)
        Me.kyoukaGrpB.Controls.Add(Me.shakaiRB)
        Me.kyoukaGrpB.Controls.Add(Me.kokugoRB)
        Me.kyoukaGrpB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.kyoukaGrpB.Location = New System.Drawing.Point(12, 514)
        Me.kyoukaGrpB.Name = "kyoukaGrpB"
        Me.kyoukaGrpB.Size = New System.Drawing.Size(560, 72)
        Me.kyoukaGrpB.TabIndex = 9
        Me.kyoukaGrpB.TabStop = False
        Me.kyoukaGrpB.Text = "①　教科（きょうか）を選（えら）びましょう"
        '
        'eigoRB
        '
        Me.eigoRB.AutoSize = True
        Me.eigoRB.Location = New System.Drawing.Point(482, 31)
        Me.eigoRB.Name = "eigoRB"
        Me.eigoRB.Size = New System.Drawing.Size(72, 24)
        Me.eigoRB.TabIndex = 4
        Me.eigoRB.Text = "英語"
        Me.eigoRB.UseVisualStyleBackColor = True
        '
        'rikaRB
        '
        Me.rikaRB.AutoSize = True
        Me.rikaRB.Location = New System.Drawing.Point(380, 31)
        Me.rikaRB.Name = "rikaRB"
        Me.rikaRB.Size = New System.Drawing.Size(72, 24)
        Me.rikaRB.TabIndex = 3
        Me.rikaRB.Text = "理科"
        Me.rikaRB.UseVisualStyleBackColor = True
        '
        'sugakuRB
        '
        Me.sugakuRB.AutoSize = True
        Me.sugakuRB.Location = New System.Drawing.Point(215, 31)
        Me.sugakuRB.Name = "sugakuRB"
        Me.sugakuRB.Size = New System.Drawing.Size(135, 24)
        Me.sugakuRB.TabIndex = 2
        Me.sugakuRB.Text = "算数・数学"
        Me.sugakuRB.UseVisualStyleBackColor = True
        '
        'shakaiRB
        '
        Me.shakaiRB.AutoSize = True
        Me.shakaiRB.Location = New System.Drawing.Point(113, 31)
        Me.shakaiRB.Name = "shakaiRB"
        Me.shakaiRB.Size = New System.Drawing.Size(72, 24)
        Me.shakaiRB.TabIndex = 1
        Me.shakaiRB.Text = "社会"
        Me.shakaiRB.UseVisualStyleBackColor = True
        '
        'kokugoRB
        '
        Me.kokugoRB.AutoSize = True
        Me.kokugoRB.Location = New System.Drawing.Point(11, 31)
        Me.kokugoRB.Name = "kokugoRB"
        Me.kokugoRB.Size = New System.Drawing.Size(72, 24)
        Me.kokugoRB.TabIndex = 0
        Me.kokugoRB.Text = "国語"
        Me.kokugoRB.UseVisualStyleBackColor = True
        '
        'setumeiLbl
        '
        Me.setumeiLbl.BackColor = System.Drawing.Color.Linen
        Me.setumeiLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.setumeiLbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setumeiLbl.ForeColor = System.Drawing.Color.Black
        Me.setumeiLbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.setumeiLbl.Location = New System.Drawing.Point(121, 12)
        Me.setumeiLbl.Name = "setumeiLbl"
        Me.setumeiLbl.Size = New System.Drawing.Size(966, 42)
        Me.setumeiLbl.TabIndex = 10
        Me.setumeiLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'endBtn
        '
        Me.endBtn.BackColor = System.Drawing.Color.Yellow
        Me.endBtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.endBtn.Location = New System.Drawing.Point(754, 389)
        Me.endBtn.Name = "endBtn"
        Me.endBtn.Size = New System.Drawing.Size(111, 86)
        Me.endBtn.TabIndex = 1
        Me.endBtn.Text = "おわり！"
        Me.endBtn.UseVisualStyleBackColor = False
        '
        'qslbl
        '
        Me.qslbl.AutoSize = True
        Me.qslbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.qslbl.Location = New System.Drawing.Point(16, 15)
        Me.qslbl.Name = "qslbl"
        Me.qslbl.Size = New System.Drawing.Size(99, 40)
        Me.qslbl.TabIndex = 0
        Me.qslbl.Text = "問題"
        '
        'tensulbl
        '
        Me.tensulbl.BackColor = System.Drawing.Color.Linen
        Me.tensulbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tensulbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tensulbl.ForeColor = System.Drawing.Color.Black
        Me.tensulbl.Location = New System.Drawing.Point(1125, 417)
        Me.tensulbl.Name = "tensulbl"
        Me.tensulbl.Size = New System.Drawing.Size(143, 64)
        Me.tensulbl.TabIndex = 5
        Me.tensulbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'koGB
        '
        Me.koGB.Controls.Add(Me.Btn3)
        Me.koGB.Controls.Add(Me.Btn2)
        Me.koGB.Controls.Add(Me.Btn1)
        Me.koGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.koGB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.koGB.Location = New System.Drawing.Point(890, 257)
        Me.koGB.Name = "koGB"
        Me.koGB.Size = New System.Drawing.Size(378, 128)
        Me.koGB.TabIndex = 11
        Me.koGB.TabStop = False
        Me.koGB.Text = "答(こた)えのボタンを押(お)しましょう"
        '
        'Btn3
        '
        Me.Btn3.BackColor = System.Drawing.Color.Orange
        Me.Btn3.Enabled = False
        Me.Btn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn3.ForeColor = System.Drawing.Color.Black
        Me.Btn3.Location = New System.Drawing.Point(273, 26)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(83, 94)
        Me.Btn3.TabIndex = 0
        Me.Btn3.Text = "3"
        Me.Btn3.UseVisualStyleBackColor = False
        '
        'Btn2
        '
        Me.Btn2.BackColor = System.Drawing.Color.Orange
        Me.Btn2.Enabled = False
        Me.Btn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn2.ForeColor = System.Drawing.Color.Black
        Me.Btn2.Location = New System.Drawing.Point(145, 26)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(86, 94)
        Me.Btn2.TabIndex = 0
        Me.Btn2.Text = "2"
        Me.Btn2.UseVisualStyleBackColor = False
        '
        'Btn1
        '
        Me.Btn1.BackColor = System.Drawing.Color.Orange
        Me.Btn1.Enabled = False
        Me.Btn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn1.ForeColor = System.Drawing.Color.Black
        Me.Btn1.Location = New System.Drawing.Point(17, 26)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(86, 94)
        Me.Btn1.TabIndex = 0
        Me.Btn1.Text = "1"
        Me.Btn1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(578, 496)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "ぜんぶで"
        '
        'mondaisaidailbl
        '
        Me.mondaisaidailbl.BackColor = System.Drawing.Color.Linen
        Me.mondaisaidailbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mondaisaidailbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mondaisaidailbl.ForeColor = System.Drawing.Color.Black
        Me.mondaisaidailbl.Location = New System.Drawing.Point(596, 527)
        Me.mondaisaidailbl.Name = "mondaisaidailbl"
        Me.mondaisaidailbl.Size = New System.Drawing.Size(124, 64)
        Me.mondaisaidailbl.TabIndex = 5
        Me.mondaisaidailbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(726, 552)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 30)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "問"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.RALRETRA.My.Resources.Resources.TIHUM_014
        Me.PictureBox3.Location = New System.Drawing.Point(12, 111)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(79, 121)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.PictureBox2.Image = Global.RALRETRA.My.Resources.Resources.TIHUM_013
        Me.PictureBox2.Location = New System.Drawing.Point(1214, 110)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 122)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.RALRETRA.My.Resources.Resources.SC03_31
        Me.PictureBox1.Location = New System.Drawing.Point(1166, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 53)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'MondaiMaelbl
        '
        Me.MondaiMaelbl.BackColor = System.Drawing.Color.Transparent
        Me.MondaiMaelbl.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MondaiMaelbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MondaiMaelbl.Location = New System.Drawing.Point(97, 68)
        Me.MondaiMaelbl.Name = "MondaiMaelbl"
        Me.MondaiMaelbl.Size = New System.Drawing.Size(1111, 164)
        Me.MondaiMaelbl.TabIndex = 15
        Me.MondaiMaelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(1300, 703)
        Me.Controls.Add(Me.MondaiMaelbl)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.koGB)
        Me.Controls.Add(Me.setumeiLbl)
        Me.Controls.Add(Me.kyoukaGrpB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.jikanGrpB)
        Me.Controls.Add(Me.typeGrpB)
        Me.Controls.Add(Me.tensulbl)
        Me.Controls.Add(Me.mondaisaidailbl)
        Me.Controls.Add(Me.TimerLbl)
        Me.Controls.Add(Me.endBtn)
        Me.Controls.Add(Me.Startbtn)
        Me.Controls.Add(Me.OutBox)
        Me.Controls.Add(Me.MondaiLbl)
        Me.Controls.Add(Me.qslbl)
        Me.Controls.Add(Me.TokutenLbl)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "めざせ！パーフェクト"
        Me.typeGrpB.ResumeLayout(False)
        Me.typeGrpB.PerformLayout()
        Me.jikanGrpB.ResumeLayout(False)
        Me.jikanGrpB.PerformLayout()
        Me.kyoukaGrpB.ResumeLayout(False)
        Me.kyoukaGrpB.PerformLayout()
        Me.koGB.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TokutenLbl As Label
    Friend WithEvents MondaiLbl As Label
    Friend WithEvents OutBox As TextBox
    Friend WithEvents Startbtn As Button
    Friend WithEvents SeigenTimer As Timer
    Friend WithEvents TimerLbl As Label
    Friend WithEvents typeGrpB As GroupBox
    Friend WithEvents sanRB As RadioButton
    Friend WithEvents niRB As RadioButton
    Friend WithEvents ichiRB As RadioButton
    Friend WithEvents jikanGrpB As GroupBox
    Friend WithEvents tm3RB As RadioButton
    Friend WithEvents tm2RB As RadioButton
    Friend WithEvents tm1RB As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents kyoukaGrpB As GroupBox
    Friend WithEvents eigoRB As RadioButton
    Friend WithEvents rikaRB As RadioButton
    Friend WithEvents sugakuRB As RadioButton
    Friend WithEvents shakaiRB As RadioButton
    Friend WithEvents kokugoRB As RadioButton
    Friend WithEvents setumeiLbl As Label
    Friend WithEvents juuRB As RadioButton
    Friend WithEvents kuRB As RadioButton
    Friend WithEvents hachiRB As RadioButton
    Friend WithEvents nanaRB As RadioButton
    Friend WithEvents yonRB As RadioButton
    Friend WithEvents rokuRB As RadioButton
    Friend WithEvents goRB As RadioButton
    Friend WithEvents endBtn As Button
    Friend WithEvents tm4RB As RadioButton
    Friend WithEvents qslbl As Label
    Friend WithEvents tensulbl As Label
    Friend WithEvents koGB As GroupBox
    Friend WithEvents Btn3 As Button
    Friend WithEvents Btn2 As Button
    Friend WithEvents Btn1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents mondaisaidailbl As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents MondaiMaelbl As Label
End Class
