Partial Class frmTecnologieRipristino
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTecnologieRipristino))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnBrochure = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdb1_1 = New System.Windows.Forms.RadioButton()
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdb2_2 = New System.Windows.Forms.RadioButton()
        Me.rdb2_1 = New System.Windows.Forms.RadioButton()
        Me.pnl3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdb3_7 = New System.Windows.Forms.RadioButton()
        Me.rdb3_6 = New System.Windows.Forms.RadioButton()
        Me.rdb3_5 = New System.Windows.Forms.RadioButton()
        Me.rdb3_4 = New System.Windows.Forms.RadioButton()
        Me.rdb3_3 = New System.Windows.Forms.RadioButton()
        Me.rdb3_2 = New System.Windows.Forms.RadioButton()
        Me.rdb3_1 = New System.Windows.Forms.RadioButton()
        Me.pnl4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rdb4_3 = New System.Windows.Forms.RadioButton()
        Me.rdb4_2 = New System.Windows.Forms.RadioButton()
        Me.pnl5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rdb5_3 = New System.Windows.Forms.RadioButton()
        Me.rdb5_2 = New System.Windows.Forms.RadioButton()
        Me.rdb5_1 = New System.Windows.Forms.RadioButton()
        Me.pnl6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdb6_1 = New System.Windows.Forms.RadioButton()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlCaratteristicheProdotto = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.pnlTrazioneResidua = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnSchedaTecnica = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblAssorbimento = New System.Windows.Forms.Label()
        Me.lblFuoco = New System.Windows.Forms.Label()
        Me.lblAcqua = New System.Windows.Forms.Label()
        Me.lblE = New System.Windows.Forms.Label()
        Me.lblAdesione = New System.Windows.Forms.Label()
        Me.lblRF28 = New System.Windows.Forms.Label()
        Me.lblRC28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblRF7 = New System.Windows.Forms.Label()
        Me.lblRC7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblRF1 = New System.Windows.Forms.Label()
        Me.lblRC1 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblNomeProdotto = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.pnlParametriProgetto = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GrpClasseResistenzaComposite = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.chkEscludiTrazione = New System.Windows.Forms.CheckBox()
        Me.Rdb3 = New System.Windows.Forms.RadioButton()
        Me.Rdb2 = New System.Windows.Forms.RadioButton()
        Me.Rdb1 = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtftd = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtfcd = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtec2 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtfck = New System.Windows.Forms.TextBox()
        Me.txtecU = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtftk = New System.Windows.Forms.TextBox()
        Me.txtetU = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.Chk2 = New System.Windows.Forms.CheckBox()
        Me.Chk1 = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtGammaT = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtGammaC = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtAlfaCC = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lblNomeProdotto2 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnl1.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.pnl3.SuspendLayout()
        Me.pnl4.SuspendLayout()
        Me.pnl5.SuspendLayout()
        Me.pnl6.SuspendLayout()
        Me.pnlCaratteristicheProdotto.SuspendLayout()
        Me.pnlTrazioneResidua.SuspendLayout()
        Me.pnlParametriProgetto.SuspendLayout()
        Me.GrpClasseResistenzaComposite.SuspendLayout()
        Me.SuspendLayout()
        'PictureBox2
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 46)
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(86, 14)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(231, 30)
        Me.Label61.TabIndex = 38
        Me.Label61.Text = "Tecnologie e Sistemi"
        'Panel2
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.btnBrochure)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.btn6)
        Me.Panel2.Controls.Add(Me.btn5)
        Me.Panel2.Controls.Add(Me.btn4)
        Me.Panel2.Controls.Add(Me.btn3)
        Me.Panel2.Controls.Add(Me.btn2)
        Me.Panel2.Controls.Add(Me.btn1)
        Me.Panel2.Location = New System.Drawing.Point(8, 60)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(258, 539)
        Me.Panel2.TabIndex = 40
        'btnBrochure
        Me.btnBrochure.BackgroundImage = CType(resources.GetObject("btnBrochure.BackgroundImage"), System.Drawing.Image)
        Me.btnBrochure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBrochure.Location = New System.Drawing.Point(15, 474)
        Me.btnBrochure.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBrochure.Name = "btnBrochure"
        Me.btnBrochure.Size = New System.Drawing.Size(225, 55)
        Me.btnBrochure.TabIndex = 47
        Me.btnBrochure.UseVisualStyleBackColor = True
        'Button1
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(15, 414)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(225, 55)
        Me.Button1.TabIndex = 42
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        'btn6
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(15, 308)
        Me.btn6.Margin = New System.Windows.Forms.Padding(4)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(225, 75)
        Me.btn6.TabIndex = 42
        Me.btn6.Text = "MICROCALCESTRUZZI DUTTILI AD ELEVATE PRESTAZIONI (HPFRC)"
        Me.btn6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn6.UseVisualStyleBackColor = True
        'btn5
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(15, 248)
        Me.btn5.Margin = New System.Windows.Forms.Padding(4)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(225, 55)
        Me.btn5.TabIndex = 42
        Me.btn5.Text = "MALTE STRUTTURALI PER PAVIMENTI E SOLETTE"
        Me.btn5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn5.UseVisualStyleBackColor = True
        'btn4
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(15, 188)
        Me.btn4.Margin = New System.Windows.Forms.Padding(4)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(225, 55)
        Me.btn4.TabIndex = 42
        Me.btn4.Text = "MALTE NON STRUTTURALI TIXOTROPICHE"
        Me.btn4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn4.UseVisualStyleBackColor = True
        'btn3
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(15, 128)
        Me.btn3.Margin = New System.Windows.Forms.Padding(4)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(225, 55)
        Me.btn3.TabIndex = 42
        Me.btn3.Text = "MALTE STRUTTURALI TIXOTROPICHE"
        Me.btn3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn3.UseVisualStyleBackColor = True
        'btn2
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(15, 68)
        Me.btn2.Margin = New System.Windows.Forms.Padding(4)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(225, 55)
        Me.btn2.TabIndex = 42
        Me.btn2.Text = "MALTE STRUTTURALI FLUIDE"
        Me.btn2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2.UseVisualStyleBackColor = True
        'btn1
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(15, 8)
        Me.btn1.Margin = New System.Windows.Forms.Padding(4)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(225, 55)
        Me.btn1.TabIndex = 42
        Me.btn1.Text = "BETONCINI FLUIDI"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        'pnl1
        Me.pnl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl1.Controls.Add(Me.Label1)
        Me.pnl1.Controls.Add(Me.rdb1_1)
        Me.pnl1.Location = New System.Drawing.Point(272, 255)
        Me.pnl1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(682, 95)
        Me.pnl1.TabIndex = 41
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 26)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Betoncini Fluidi"
        'rdb1_1
        Me.rdb1_1.AutoSize = True
        Me.rdb1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb1_1.Location = New System.Drawing.Point(50, 50)
        Me.rdb1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb1_1.Name = "rdb1_1"
        Me.rdb1_1.Size = New System.Drawing.Size(186, 24)
        Me.rdb1_1.TabIndex = 0
        Me.rdb1_1.TabStop = True
        Me.rdb1_1.Text = "STRUCTURE BF4-B"
        Me.rdb1_1.UseVisualStyleBackColor = True
        'pnl2
        Me.pnl2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl2.Controls.Add(Me.Label2)
        Me.pnl2.Controls.Add(Me.rdb2_2)
        Me.pnl2.Controls.Add(Me.rdb2_1)
        Me.pnl2.Location = New System.Drawing.Point(272, 255)
        Me.pnl2.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(682, 126)
        Me.pnl2.TabIndex = 41
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 26)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Malte Strutturali Fluide"
        'rdb2_2
        Me.rdb2_2.AutoSize = True
        Me.rdb2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb2_2.Location = New System.Drawing.Point(50, 81)
        Me.rdb2_2.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb2_2.Name = "rdb2_2"
        Me.rdb2_2.Size = New System.Drawing.Size(188, 24)
        Me.rdb2_2.TabIndex = 0
        Me.rdb2_2.TabStop = True
        Me.rdb2_2.Text = "STRUCTURE MF4-N"
        Me.rdb2_2.UseVisualStyleBackColor = True
        'rdb2_1
        Me.rdb2_1.AutoSize = True
        Me.rdb2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb2_1.Location = New System.Drawing.Point(50, 50)
        Me.rdb2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb2_1.Name = "rdb2_1"
        Me.rdb2_1.Size = New System.Drawing.Size(170, 24)
        Me.rdb2_1.TabIndex = 0
        Me.rdb2_1.TabStop = True
        Me.rdb2_1.Text = "STRUCTURE MF4"
        Me.rdb2_1.UseVisualStyleBackColor = True
        'pnl3
        Me.pnl3.AutoScroll = True
        Me.pnl3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl3.Controls.Add(Me.Label3)
        Me.pnl3.Controls.Add(Me.rdb3_7)
        Me.pnl3.Controls.Add(Me.rdb3_6)
        Me.pnl3.Controls.Add(Me.rdb3_5)
        Me.pnl3.Controls.Add(Me.rdb3_4)
        Me.pnl3.Controls.Add(Me.rdb3_3)
        Me.pnl3.Controls.Add(Me.rdb3_2)
        Me.pnl3.Controls.Add(Me.rdb3_1)
        Me.pnl3.Location = New System.Drawing.Point(272, 255)
        Me.pnl3.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(682, 283)
        Me.pnl3.TabIndex = 41
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(301, 26)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Malte Strutturali Tixotropiche"
        'rdb3_7
        Me.rdb3_7.AutoSize = True
        Me.rdb3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_7.Location = New System.Drawing.Point(50, 238)
        Me.rdb3_7.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_7.Name = "rdb3_7"
        Me.rdb3_7.Size = New System.Drawing.Size(236, 24)
        Me.rdb3_7.TabIndex = 0
        Me.rdb3_7.TabStop = True
        Me.rdb3_7.Text = "STRUCTURE PLAN MT3-P"
        Me.rdb3_7.UseVisualStyleBackColor = True
        'rdb3_6
        Me.rdb3_6.AutoSize = True
        Me.rdb3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_6.Location = New System.Drawing.Point(50, 206)
        Me.rdb3_6.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_6.Name = "rdb3_6"
        Me.rdb3_6.Size = New System.Drawing.Size(219, 24)
        Me.rdb3_6.TabIndex = 0
        Me.rdb3_6.TabStop = True
        Me.rdb3_6.Text = "STRUCTURE PLAN MT4"
        Me.rdb3_6.UseVisualStyleBackColor = True
        'rdb3_5
        Me.rdb3_5.AutoSize = True
        Me.rdb3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_5.Location = New System.Drawing.Point(50, 175)
        Me.rdb3_5.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_5.Name = "rdb3_5"
        Me.rdb3_5.Size = New System.Drawing.Size(188, 24)
        Me.rdb3_5.TabIndex = 0
        Me.rdb3_5.TabStop = True
        Me.rdb3_5.Text = "STRUCTURE MT3-N"
        Me.rdb3_5.UseVisualStyleBackColor = True
        'rdb3_4
        Me.rdb3_4.AutoSize = True
        Me.rdb3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_4.Location = New System.Drawing.Point(50, 144)
        Me.rdb3_4.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_4.Name = "rdb3_4"
        Me.rdb3_4.Size = New System.Drawing.Size(170, 24)
        Me.rdb3_4.TabIndex = 0
        Me.rdb3_4.TabStop = True
        Me.rdb3_4.Text = "STRUCTURE MT3"
        Me.rdb3_4.UseVisualStyleBackColor = True
        'rdb3_3
        Me.rdb3_3.AutoSize = True
        Me.rdb3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_3.Location = New System.Drawing.Point(50, 112)
        Me.rdb3_3.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_3.Name = "rdb3_3"
        Me.rdb3_3.Size = New System.Drawing.Size(188, 24)
        Me.rdb3_3.TabIndex = 0
        Me.rdb3_3.TabStop = True
        Me.rdb3_3.Text = "STRUCTURE MT4-N"
        Me.rdb3_3.UseVisualStyleBackColor = True
        'rdb3_2
        Me.rdb3_2.AutoSize = True
        Me.rdb3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_2.Location = New System.Drawing.Point(50, 81)
        Me.rdb3_2.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_2.Name = "rdb3_2"
        Me.rdb3_2.Size = New System.Drawing.Size(210, 24)
        Me.rdb3_2.TabIndex = 0
        Me.rdb3_2.TabStop = True
        Me.rdb3_2.Text = "STRUCTURE MT4-ARS"
        Me.rdb3_2.UseVisualStyleBackColor = True
        'rdb3_1
        Me.rdb3_1.AutoSize = True
        Me.rdb3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3_1.Location = New System.Drawing.Point(50, 50)
        Me.rdb3_1.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb3_1.Name = "rdb3_1"
        Me.rdb3_1.Size = New System.Drawing.Size(170, 24)
        Me.rdb3_1.TabIndex = 0
        Me.rdb3_1.TabStop = True
        Me.rdb3_1.Text = "STRUCTURE MT4"
        Me.rdb3_1.UseVisualStyleBackColor = True
        'pnl4
        Me.pnl4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl4.Controls.Add(Me.Label4)
        Me.pnl4.Controls.Add(Me.rdb4_3)
        Me.pnl4.Controls.Add(Me.rdb4_2)
        Me.pnl4.Location = New System.Drawing.Point(272, 255)
        Me.pnl4.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl4.Name = "pnl4"
        Me.pnl4.Size = New System.Drawing.Size(682, 126)
        Me.pnl4.TabIndex = 41
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(349, 26)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Malte Non Strutturali Tixotropiche"
        'rdb4_3
        Me.rdb4_3.AutoSize = True
        Me.rdb4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb4_3.Location = New System.Drawing.Point(50, 81)
        Me.rdb4_3.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb4_3.Name = "rdb4_3"
        Me.rdb4_3.Size = New System.Drawing.Size(248, 24)
        Me.rdb4_3.TabIndex = 0
        Me.rdb4_3.TabStop = True
        Me.rdb4_3.Text = "STRUCTURE PLAN MT2-PB"
        Me.rdb4_3.UseVisualStyleBackColor = True
        'rdb4_2
        Me.rdb4_2.AutoSize = True
        Me.rdb4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb4_2.Location = New System.Drawing.Point(50, 50)
        Me.rdb4_2.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb4_2.Name = "rdb4_2"
        Me.rdb4_2.Size = New System.Drawing.Size(187, 24)
        Me.rdb4_2.TabIndex = 0
        Me.rdb4_2.TabStop = True
        Me.rdb4_2.Text = "STRUCTURE MT2-P"
        Me.rdb4_2.UseVisualStyleBackColor = True
        'pnl5
        Me.pnl5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl5.Controls.Add(Me.Label5)
        Me.pnl5.Controls.Add(Me.rdb5_3)
        Me.pnl5.Controls.Add(Me.rdb5_2)
        Me.pnl5.Controls.Add(Me.rdb5_1)
        Me.pnl5.Location = New System.Drawing.Point(272, 255)
        Me.pnl5.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl5.Name = "pnl5"
        Me.pnl5.Size = New System.Drawing.Size(682, 160)
        Me.pnl5.TabIndex = 41
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(417, 26)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Malte Strutturali per Pavimenti e Solette"
        'rdb5_3
        Me.rdb5_3.AutoSize = True
        Me.rdb5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb5_3.Location = New System.Drawing.Point(50, 112)
        Me.rdb5_3.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb5_3.Name = "rdb5_3"
        Me.rdb5_3.Size = New System.Drawing.Size(224, 24)
        Me.rdb5_3.TabIndex = 0
        Me.rdb5_3.TabStop = True
        Me.rdb5_3.Text = "STRUCTURE PAV BF413"
        Me.rdb5_3.UseVisualStyleBackColor = True
        'rdb5_2
        Me.rdb5_2.AutoSize = True
        Me.rdb5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb5_2.Location = New System.Drawing.Point(50, 81)
        Me.rdb5_2.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb5_2.Name = "rdb5_2"
        Me.rdb5_2.Size = New System.Drawing.Size(225, 24)
        Me.rdb5_2.TabIndex = 0
        Me.rdb5_2.TabStop = True
        Me.rdb5_2.Text = "STRUCTURE PAV MF4-S"
        Me.rdb5_2.UseVisualStyleBackColor = True
        'rdb5_1
        Me.rdb5_1.AutoSize = True
        Me.rdb5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb5_1.Location = New System.Drawing.Point(50, 50)
        Me.rdb5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb5_1.Name = "rdb5_1"
        Me.rdb5_1.Size = New System.Drawing.Size(208, 24)
        Me.rdb5_1.TabIndex = 0
        Me.rdb5_1.TabStop = True
        Me.rdb5_1.Text = "STRUCTURE PAV MF4"
        Me.rdb5_1.UseVisualStyleBackColor = True
        'pnl6
        Me.pnl6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnl6.Controls.Add(Me.Label6)
        Me.pnl6.Controls.Add(Me.rdb6_1)
        Me.pnl6.Location = New System.Drawing.Point(272, 255)
        Me.pnl6.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(682, 91)
        Me.pnl6.TabIndex = 41
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(568, 26)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Microcalcestruzzi Duttili ad Elevate Prestazioni (HPFRC)"
        'rdb6_1
        Me.rdb6_1.AutoSize = True
        Me.rdb6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb6_1.Location = New System.Drawing.Point(50, 50)
        Me.rdb6_1.Margin = New System.Windows.Forms.Padding(4)
        Me.rdb6_1.Name = "rdb6_1"
        Me.rdb6_1.Size = New System.Drawing.Size(175, 24)
        Me.rdb6_1.TabIndex = 0
        Me.rdb6_1.TabStop = True
        Me.rdb6_1.Text = "COMPOSITE M130"
        Me.rdb6_1.UseVisualStyleBackColor = True
        'btnAvanti
        Me.btnAvanti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvanti.Location = New System.Drawing.Point(801, 608)
        Me.btnAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(154, 49)
        Me.btnAvanti.TabIndex = 42
        Me.btnAvanti.Text = "AVANTI"
        Me.btnAvanti.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(272, 60)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(682, 185)
        Me.Panel1.TabIndex = 43
        'pnlCaratteristicheProdotto
        Me.pnlCaratteristicheProdotto.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label84)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label83)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.pnlTrazioneResidua)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label18)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.btnSchedaTecnica)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label10)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label9)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label32)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label8)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label31)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label30)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label45)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label41)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label49)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label47)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label15)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label48)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblAssorbimento)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblFuoco)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblAcqua)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblE)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblAdesione)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRF28)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRC28)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label14)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label46)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRF7)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRC7)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label13)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label44)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRF1)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblRC1)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label37)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label36)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label35)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label34)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label17)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label12)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label16)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label11)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.Label33)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.lblNomeProdotto)
        Me.pnlCaratteristicheProdotto.Controls.Add(Me.ShapeContainer1)
        Me.pnlCaratteristicheProdotto.Location = New System.Drawing.Point(272, 255)
        Me.pnlCaratteristicheProdotto.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlCaratteristicheProdotto.Name = "pnlCaratteristicheProdotto"
        Me.pnlCaratteristicheProdotto.Size = New System.Drawing.Size(682, 344)
        Me.pnlCaratteristicheProdotto.TabIndex = 44
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(18, 135)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(182, 17)
        Me.Label84.TabIndex = 42
        Me.Label84.Text = "Scheda Tecnica aggiornata"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(28, 114)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(160, 17)
        Me.Label83.TabIndex = 42
        Me.Label83.Text = "Verificare sempre ultima"
        'pnlTrazioneResidua
        Me.pnlTrazioneResidua.BackColor = System.Drawing.Color.SeaShell
        Me.pnlTrazioneResidua.Controls.Add(Me.Label28)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label24)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label27)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label23)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label26)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label22)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label40)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label39)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label38)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label29)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label25)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label21)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label20)
        Me.pnlTrazioneResidua.Controls.Add(Me.Label19)
        Me.pnlTrazioneResidua.Location = New System.Drawing.Point(9, 179)
        Me.pnlTrazioneResidua.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlTrazioneResidua.Name = "pnlTrazioneResidua"
        Me.pnlTrazioneResidua.Size = New System.Drawing.Size(201, 155)
        Me.pnlTrazioneResidua.TabIndex = 77
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(81, 126)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 18)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "= 6,76"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(25, 126)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 18)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "fR4,k"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(82, 102)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 18)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "= 7,98"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(26, 102)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 18)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "fR3,k"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(82, 79)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 18)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "= 8,99"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(26, 79)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 18)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "fR2,k"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(139, 126)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 18)
        Me.Label40.TabIndex = 44
        Me.Label40.Text = "MPa"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(139, 102)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(39, 18)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "MPa"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(139, 79)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 18)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "MPa"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(139, 55)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 18)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "MPa"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(82, 55)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 18)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "= 9,80"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(26, 55)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 18)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "fR1,k"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(54, 28)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 18)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "( EN 14651 )"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(21, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 18)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Trazione RESIDUA"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(332, 8)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(254, 26)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Caratteristiche principali"
        'btnSchedaTecnica
        Me.btnSchedaTecnica.BackgroundImage = CType(resources.GetObject("btnSchedaTecnica.BackgroundImage"), System.Drawing.Image)
        Me.btnSchedaTecnica.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchedaTecnica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchedaTecnica.Location = New System.Drawing.Point(20, 49)
        Me.btnSchedaTecnica.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSchedaTecnica.Name = "btnSchedaTecnica"
        Me.btnSchedaTecnica.Size = New System.Drawing.Size(181, 58)
        Me.btnSchedaTecnica.TabIndex = 75
        Me.btnSchedaTecnica.UseVisualStyleBackColor = True
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(444, 85)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 20)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "28 giorni:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(451, 65)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 20)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "7 giorni:"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(445, 156)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 20)
        Me.Label32.TabIndex = 41
        Me.Label32.Text = "28 giorni:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(446, 45)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 20)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "1 giorno:"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(452, 136)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 20)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "7 giorni:"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(448, 116)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 20)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "1 giorno:"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(599, 188)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(42, 20)
        Me.Label45.TabIndex = 63
        Me.Label45.Text = "GPa"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(577, 312)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.TabIndex = 64
        Me.Label41.Text = "kg/(m² · h½)"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(599, 250)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 20)
        Me.Label49.TabIndex = 66
        Me.Label49.Text = "mm"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(599, 219)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(43, 20)
        Me.Label47.TabIndex = 73
        Me.Label47.Text = "MPa"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(599, 85)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 20)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "MPa"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(599, 156)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(43, 20)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "MPa"
        'lblAssorbimento
        Me.lblAssorbimento.AutoSize = True
        Me.lblAssorbimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssorbimento.Location = New System.Drawing.Point(538, 312)
        Me.lblAssorbimento.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAssorbimento.Name = "lblAssorbimento"
        Me.lblAssorbimento.Size = New System.Drawing.Size(27, 20)
        Me.lblAssorbimento.TabIndex = 68
        Me.lblAssorbimento.Text = "90"
        'lblFuoco
        Me.lblFuoco.AutoSize = True
        Me.lblFuoco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuoco.Location = New System.Drawing.Point(525, 281)
        Me.lblFuoco.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFuoco.Name = "lblFuoco"
        Me.lblFuoco.Size = New System.Drawing.Size(27, 20)
        Me.lblFuoco.TabIndex = 69
        Me.lblFuoco.Text = "90"
        'lblAcqua
        Me.lblAcqua.AutoSize = True
        Me.lblAcqua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcqua.Location = New System.Drawing.Point(538, 250)
        Me.lblAcqua.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAcqua.Name = "lblAcqua"
        Me.lblAcqua.Size = New System.Drawing.Size(27, 20)
        Me.lblAcqua.TabIndex = 70
        Me.lblAcqua.Text = "90"
        'lblE
        Me.lblE.AutoSize = True
        Me.lblE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE.Location = New System.Drawing.Point(538, 188)
        Me.lblE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(27, 20)
        Me.lblE.TabIndex = 71
        Me.lblE.Text = "90"
        'lblAdesione
        Me.lblAdesione.AutoSize = True
        Me.lblAdesione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdesione.Location = New System.Drawing.Point(538, 219)
        Me.lblAdesione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAdesione.Name = "lblAdesione"
        Me.lblAdesione.Size = New System.Drawing.Size(27, 20)
        Me.lblAdesione.TabIndex = 72
        Me.lblAdesione.Text = "90"
        'lblRF28
        Me.lblRF28.AutoSize = True
        Me.lblRF28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRF28.Location = New System.Drawing.Point(538, 156)
        Me.lblRF28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRF28.Name = "lblRF28"
        Me.lblRF28.Size = New System.Drawing.Size(27, 20)
        Me.lblRF28.TabIndex = 57
        Me.lblRF28.Text = "90"
        'lblRC28
        Me.lblRC28.AutoSize = True
        Me.lblRC28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRC28.Location = New System.Drawing.Point(538, 85)
        Me.lblRC28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRC28.Name = "lblRC28"
        Me.lblRC28.Size = New System.Drawing.Size(27, 20)
        Me.lblRC28.TabIndex = 56
        Me.lblRC28.Text = "90"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(599, 66)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 20)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "MPa"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(599, 138)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 20)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "MPa"
        'lblRF7
        Me.lblRF7.AutoSize = True
        Me.lblRF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRF7.Location = New System.Drawing.Point(538, 138)
        Me.lblRF7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRF7.Name = "lblRF7"
        Me.lblRF7.Size = New System.Drawing.Size(27, 20)
        Me.lblRF7.TabIndex = 53
        Me.lblRF7.Text = "90"
        'lblRC7
        Me.lblRC7.AutoSize = True
        Me.lblRC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRC7.Location = New System.Drawing.Point(538, 66)
        Me.lblRC7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRC7.Name = "lblRC7"
        Me.lblRC7.Size = New System.Drawing.Size(27, 20)
        Me.lblRC7.TabIndex = 52
        Me.lblRC7.Text = "90"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(599, 48)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 20)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "MPa"
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(599, 119)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 20)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "MPa"
        'lblRF1
        Me.lblRF1.AutoSize = True
        Me.lblRF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRF1.Location = New System.Drawing.Point(538, 119)
        Me.lblRF1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRF1.Name = "lblRF1"
        Me.lblRF1.Size = New System.Drawing.Size(27, 20)
        Me.lblRF1.TabIndex = 49
        Me.lblRF1.Text = "90"
        'lblRC1
        Me.lblRC1.AutoSize = True
        Me.lblRC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRC1.Location = New System.Drawing.Point(538, 48)
        Me.lblRC1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRC1.Name = "lblRC1"
        Me.lblRC1.Size = New System.Drawing.Size(27, 20)
        Me.lblRC1.TabIndex = 48
        Me.lblRC1.Text = "90"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(250, 312)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(275, 20)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "Assorbimento capillare (EN 13057):"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(271, 281)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(258, 20)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "Resistenza al fuoco (EN 1504-3):"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(262, 250)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(262, 20)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "Permeabilità acqua (EN 12390-8):"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(268, 219)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(259, 20)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "Adesione al cls, 28 gg (EN 1542):"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(280, 148)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 20)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "( EN 196-1 )"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(280, 75)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 20)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "( EN 12190 )"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(250, 128)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(165, 20)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Resistenza flessione"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(226, 55)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(203, 20)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Resistenza compressione"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(255, 188)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(271, 20)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "Modulo elastico, 28 gg (EN 13412):"
        'lblNomeProdotto
        Me.lblNomeProdotto.AutoSize = True
        Me.lblNomeProdotto.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeProdotto.Location = New System.Drawing.Point(19, 8)
        Me.lblNomeProdotto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNomeProdotto.Name = "lblNomeProdotto"
        Me.lblNomeProdotto.Size = New System.Drawing.Size(161, 26)
        Me.lblNomeProdotto.TabIndex = 40
        Me.lblNomeProdotto.Text = "NomeProdotto"
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(682, 344)
        Me.ShapeContainer1.TabIndex = 76
        Me.ShapeContainer1.TabStop = False
        'LineShape7
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 229
        Me.LineShape7.X2 = 501
        Me.LineShape7.Y1 = 35
        Me.LineShape7.Y2 = 35
        'LineShape6
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 229
        Me.LineShape6.X2 = 501
        Me.LineShape6.Y1 = 245
        Me.LineShape6.Y2 = 245
        'LineShape5
        Me.LineShape5.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 229
        Me.LineShape5.X2 = 501
        Me.LineShape5.Y1 = 220
        Me.LineShape5.Y2 = 220
        'LineShape4
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 229
        Me.LineShape4.X2 = 501
        Me.LineShape4.Y1 = 195
        Me.LineShape4.Y2 = 195
        'LineShape3
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 229
        Me.LineShape3.X2 = 501
        Me.LineShape3.Y1 = 170
        Me.LineShape3.Y2 = 170
        'LineShape2
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 229
        Me.LineShape2.X2 = 501
        Me.LineShape2.Y1 = 145
        Me.LineShape2.Y2 = 145
        'LineShape1
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 229
        Me.LineShape1.X2 = 501
        Me.LineShape1.Y1 = 88
        Me.LineShape1.Y2 = 88
        'pnlParametriProgetto
        Me.pnlParametriProgetto.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlParametriProgetto.Controls.Add(Me.Label80)
        Me.pnlParametriProgetto.Controls.Add(Me.GrpClasseResistenzaComposite)
        Me.pnlParametriProgetto.Controls.Add(Me.Label42)
        Me.pnlParametriProgetto.Controls.Add(Me.Label43)
        Me.pnlParametriProgetto.Controls.Add(Me.txtftd)
        Me.pnlParametriProgetto.Controls.Add(Me.Label50)
        Me.pnlParametriProgetto.Controls.Add(Me.Label51)
        Me.pnlParametriProgetto.Controls.Add(Me.txtfcd)
        Me.pnlParametriProgetto.Controls.Add(Me.Label52)
        Me.pnlParametriProgetto.Controls.Add(Me.Label53)
        Me.pnlParametriProgetto.Controls.Add(Me.Label54)
        Me.pnlParametriProgetto.Controls.Add(Me.Label56)
        Me.pnlParametriProgetto.Controls.Add(Me.Label57)
        Me.pnlParametriProgetto.Controls.Add(Me.txtec2)
        Me.pnlParametriProgetto.Controls.Add(Me.Label58)
        Me.pnlParametriProgetto.Controls.Add(Me.txtfck)
        Me.pnlParametriProgetto.Controls.Add(Me.txtecU)
        Me.pnlParametriProgetto.Controls.Add(Me.Label59)
        Me.pnlParametriProgetto.Controls.Add(Me.Label60)
        Me.pnlParametriProgetto.Controls.Add(Me.txtftk)
        Me.pnlParametriProgetto.Controls.Add(Me.txtetU)
        Me.pnlParametriProgetto.Controls.Add(Me.Label62)
        Me.pnlParametriProgetto.Controls.Add(Me.Label63)
        Me.pnlParametriProgetto.Controls.Add(Me.Label64)
        Me.pnlParametriProgetto.Controls.Add(Me.Label65)
        Me.pnlParametriProgetto.Controls.Add(Me.Label66)
        Me.pnlParametriProgetto.Controls.Add(Me.Label67)
        Me.pnlParametriProgetto.Controls.Add(Me.Label68)
        Me.pnlParametriProgetto.Controls.Add(Me.Label69)
        Me.pnlParametriProgetto.Controls.Add(Me.Label70)
        Me.pnlParametriProgetto.Controls.Add(Me.Label71)
        Me.pnlParametriProgetto.Controls.Add(Me.Label72)
        Me.pnlParametriProgetto.Controls.Add(Me.Chk3)
        Me.pnlParametriProgetto.Controls.Add(Me.Chk2)
        Me.pnlParametriProgetto.Controls.Add(Me.Chk1)
        Me.pnlParametriProgetto.Controls.Add(Me.Label73)
        Me.pnlParametriProgetto.Controls.Add(Me.Label74)
        Me.pnlParametriProgetto.Controls.Add(Me.Label75)
        Me.pnlParametriProgetto.Controls.Add(Me.txtGammaT)
        Me.pnlParametriProgetto.Controls.Add(Me.Label76)
        Me.pnlParametriProgetto.Controls.Add(Me.txtGammaC)
        Me.pnlParametriProgetto.Controls.Add(Me.Label77)
        Me.pnlParametriProgetto.Controls.Add(Me.txtAlfaCC)
        Me.pnlParametriProgetto.Controls.Add(Me.Label78)
        Me.pnlParametriProgetto.Controls.Add(Me.lblNomeProdotto2)
        Me.pnlParametriProgetto.Controls.Add(Me.Label81)
        Me.pnlParametriProgetto.Controls.Add(Me.Label82)
        Me.pnlParametriProgetto.Controls.Add(Me.Label55)
        Me.pnlParametriProgetto.Location = New System.Drawing.Point(272, 255)
        Me.pnlParametriProgetto.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlParametriProgetto.Name = "pnlParametriProgetto"
        Me.pnlParametriProgetto.Size = New System.Drawing.Size(682, 344)
        Me.pnlParametriProgetto.TabIndex = 45
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(332, 8)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(215, 26)
        Me.Label80.TabIndex = 86
        Me.Label80.Text = "Parametri di Calcolo"
        'GrpClasseResistenzaComposite
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.Label7)
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.Label79)
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.chkEscludiTrazione)
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.Rdb3)
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.Rdb2)
        Me.GrpClasseResistenzaComposite.Controls.Add(Me.Rdb1)
        Me.GrpClasseResistenzaComposite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpClasseResistenzaComposite.Location = New System.Drawing.Point(44, 164)
        Me.GrpClasseResistenzaComposite.Margin = New System.Windows.Forms.Padding(4)
        Me.GrpClasseResistenzaComposite.Name = "GrpClasseResistenzaComposite"
        Me.GrpClasseResistenzaComposite.Padding = New System.Windows.Forms.Padding(4)
        Me.GrpClasseResistenzaComposite.Size = New System.Drawing.Size(271, 135)
        Me.GrpClasseResistenzaComposite.TabIndex = 85
        Me.GrpClasseResistenzaComposite.TabStop = False
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 54)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "(UNI EN 12390-3)"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(12, 31)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(77, 20)
        Me.Label79.TabIndex = 7
        Me.Label79.Text = "Cfck/Rck"
        'chkEscludiTrazione
        Me.chkEscludiTrazione.AutoSize = True
        Me.chkEscludiTrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEscludiTrazione.Location = New System.Drawing.Point(15, 102)
        Me.chkEscludiTrazione.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEscludiTrazione.Name = "chkEscludiTrazione"
        Me.chkEscludiTrazione.Size = New System.Drawing.Size(248, 24)
        Me.chkEscludiTrazione.TabIndex = 6
        Me.chkEscludiTrazione.Text = "Escludi resistenza a trazione"
        Me.chkEscludiTrazione.UseVisualStyleBackColor = True
        'Rdb3
        Me.Rdb3.AutoSize = True
        Me.Rdb3.Location = New System.Drawing.Point(172, 68)
        Me.Rdb3.Margin = New System.Windows.Forms.Padding(4)
        Me.Rdb3.Name = "Rdb3"
        Me.Rdb3.Size = New System.Drawing.Size(92, 24)
        Me.Rdb3.TabIndex = 0
        Me.Rdb3.TabStop = True
        Me.Rdb3.Text = "C90/105"
        Me.Rdb3.UseVisualStyleBackColor = True
        'Rdb2
        Me.Rdb2.AutoSize = True
        Me.Rdb2.Location = New System.Drawing.Point(172, 42)
        Me.Rdb2.Margin = New System.Windows.Forms.Padding(4)
        Me.Rdb2.Name = "Rdb2"
        Me.Rdb2.Size = New System.Drawing.Size(83, 24)
        Me.Rdb2.TabIndex = 0
        Me.Rdb2.TabStop = True
        Me.Rdb2.Text = "C80/95"
        Me.Rdb2.UseVisualStyleBackColor = True
        'Rdb1
        Me.Rdb1.AutoSize = True
        Me.Rdb1.Location = New System.Drawing.Point(172, 16)
        Me.Rdb1.Margin = New System.Windows.Forms.Padding(4)
        Me.Rdb1.Name = "Rdb1"
        Me.Rdb1.Size = New System.Drawing.Size(83, 24)
        Me.Rdb1.TabIndex = 0
        Me.Rdb1.TabStop = True
        Me.Rdb1.Text = "C70/85"
        Me.Rdb1.UseVisualStyleBackColor = True
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(601, 280)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 25)
        Me.Label42.TabIndex = 84
        Me.Label42.Text = "[ MPa ]"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(601, 242)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 25)
        Me.Label43.TabIndex = 83
        Me.Label43.Text = "[ MPa ]"
        'txtftd
        Me.txtftd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftd.Location = New System.Drawing.Point(475, 276)
        Me.txtftd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtftd.Name = "txtftd"
        Me.txtftd.ReadOnly = True
        Me.txtftd.Size = New System.Drawing.Size(116, 30)
        Me.txtftd.TabIndex = 82
        Me.txtftd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(402, 208)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 20)
        Me.Label50.TabIndex = 76
        Me.Label50.Text = "Ftk"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(398, 290)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 20)
        Me.Label51.TabIndex = 75
        Me.Label51.Text = "Ftd"
        'txtfcd
        Me.txtfcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcd.Location = New System.Drawing.Point(475, 238)
        Me.txtfcd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfcd.Name = "txtfcd"
        Me.txtfcd.ReadOnly = True
        Me.txtfcd.Size = New System.Drawing.Size(116, 30)
        Me.txtfcd.TabIndex = 81
        Me.txtfcd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(389, 280)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(63, 25)
        Me.Label52.TabIndex = 79
        Me.Label52.Text = "f        :"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(401, 170)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(36, 20)
        Me.Label53.TabIndex = 74
        Me.Label53.Text = "Fck"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(398, 252)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(37, 20)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "Fcd"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(389, 164)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(68, 25)
        Me.Label56.TabIndex = 77
        Me.Label56.Text = "f         :"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(389, 242)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 25)
        Me.Label57.TabIndex = 80
        Me.Label57.Text = "f        :"
        'txtec2
        Me.txtec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtec2.Location = New System.Drawing.Point(475, 45)
        Me.txtec2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtec2.Name = "txtec2"
        Me.txtec2.ReadOnly = True
        Me.txtec2.Size = New System.Drawing.Size(116, 30)
        Me.txtec2.TabIndex = 71
        Me.txtec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(415, 48)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(39, 25)
        Me.Label58.TabIndex = 56
        Me.Label58.Text = "c2:"
        'txtfck
        Me.txtfck.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfck.Location = New System.Drawing.Point(475, 160)
        Me.txtfck.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfck.Name = "txtfck"
        Me.txtfck.ReadOnly = True
        Me.txtfck.Size = New System.Drawing.Size(116, 30)
        Me.txtfck.TabIndex = 68
        Me.txtfck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtecU
        Me.txtecU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtecU.Location = New System.Drawing.Point(475, 84)
        Me.txtecU.Margin = New System.Windows.Forms.Padding(4)
        Me.txtecU.Name = "txtecU"
        Me.txtecU.ReadOnly = True
        Me.txtecU.Size = New System.Drawing.Size(116, 30)
        Me.txtecU.TabIndex = 72
        Me.txtecU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(411, 88)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 25)
        Me.Label59.TabIndex = 54
        Me.Label59.Text = "cU:"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label60.Location = New System.Drawing.Point(396, 36)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 37)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "e"
        'txtftk
        Me.txtftk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftk.Location = New System.Drawing.Point(475, 199)
        Me.txtftk.Margin = New System.Windows.Forms.Padding(4)
        Me.txtftk.Name = "txtftk"
        Me.txtftk.ReadOnly = True
        Me.txtftk.Size = New System.Drawing.Size(116, 30)
        Me.txtftk.TabIndex = 70
        Me.txtftk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtetU
        Me.txtetU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtetU.Location = New System.Drawing.Point(475, 122)
        Me.txtetU.Margin = New System.Windows.Forms.Padding(4)
        Me.txtetU.Name = "txtetU"
        Me.txtetU.ReadOnly = True
        Me.txtetU.Size = New System.Drawing.Size(116, 30)
        Me.txtetU.TabIndex = 69
        Me.txtetU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label62.Location = New System.Drawing.Point(392, 76)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 37)
        Me.Label62.TabIndex = 58
        Me.Label62.Text = "e"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(414, 128)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 25)
        Me.Label63.TabIndex = 55
        Me.Label63.Text = "tU:"
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label64.Location = New System.Drawing.Point(391, 116)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 37)
        Me.Label64.TabIndex = 59
        Me.Label64.Text = "e"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(279, 49)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 25)
        Me.Label65.TabIndex = 65
        Me.Label65.Text = "[ - ]"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(601, 49)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(41, 25)
        Me.Label66.TabIndex = 66
        Me.Label66.Text = "[ - ]"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(279, 125)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(41, 25)
        Me.Label67.TabIndex = 67
        Me.Label67.Text = "[ - ]"
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(601, 86)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(41, 25)
        Me.Label68.TabIndex = 64
        Me.Label68.Text = "[ - ]"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(279, 86)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 25)
        Me.Label69.TabIndex = 63
        Me.Label69.Text = "[ - ]"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(601, 201)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(75, 25)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = "[ MPa ]"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(601, 164)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(75, 25)
        Me.Label71.TabIndex = 62
        Me.Label71.Text = "[ MPa ]"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(601, 124)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(41, 25)
        Me.Label72.TabIndex = 61
        Me.Label72.Text = "[ - ]"
        'Chk3
        Me.Chk3.AutoSize = True
        Me.Chk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk3.Location = New System.Drawing.Point(65, 128)
        Me.Chk3.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(18, 17)
        Me.Chk3.TabIndex = 52
        Me.Chk3.UseVisualStyleBackColor = True
        'Chk2
        Me.Chk2.AutoSize = True
        Me.Chk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk2.Location = New System.Drawing.Point(65, 89)
        Me.Chk2.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk2.Name = "Chk2"
        Me.Chk2.Size = New System.Drawing.Size(18, 17)
        Me.Chk2.TabIndex = 51
        Me.Chk2.UseVisualStyleBackColor = True
        'Chk1
        Me.Chk1.AutoSize = True
        Me.Chk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk1.Location = New System.Drawing.Point(65, 50)
        Me.Chk1.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk1.Name = "Chk1"
        Me.Chk1.Size = New System.Drawing.Size(18, 17)
        Me.Chk1.TabIndex = 53
        Me.Chk1.UseVisualStyleBackColor = True
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(110, 122)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 25)
        Me.Label73.TabIndex = 49
        Me.Label73.Text = "t:"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(110, 84)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 25)
        Me.Label74.TabIndex = 48
        Me.Label74.Text = "c:"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(110, 45)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(38, 25)
        Me.Label75.TabIndex = 50
        Me.Label75.Text = "cc:"
        'txtGammaT
        Me.txtGammaT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGammaT.Location = New System.Drawing.Point(154, 122)
        Me.txtGammaT.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGammaT.Name = "txtGammaT"
        Me.txtGammaT.ReadOnly = True
        Me.txtGammaT.Size = New System.Drawing.Size(116, 30)
        Me.txtGammaT.TabIndex = 46
        Me.txtGammaT.Text = "1,5"
        Me.txtGammaT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label76.Location = New System.Drawing.Point(92, 112)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 37)
        Me.Label76.TabIndex = 43
        Me.Label76.Text = "g"
        'txtGammaC
        Me.txtGammaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGammaC.Location = New System.Drawing.Point(154, 84)
        Me.txtGammaC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGammaC.Name = "txtGammaC"
        Me.txtGammaC.ReadOnly = True
        Me.txtGammaC.Size = New System.Drawing.Size(116, 30)
        Me.txtGammaC.TabIndex = 45
        Me.txtGammaC.Text = "1,5"
        Me.txtGammaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label77.Location = New System.Drawing.Point(92, 74)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 37)
        Me.Label77.TabIndex = 42
        Me.Label77.Text = "g"
        'txtAlfaCC
        Me.txtAlfaCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlfaCC.Location = New System.Drawing.Point(154, 45)
        Me.txtAlfaCC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAlfaCC.Name = "txtAlfaCC"
        Me.txtAlfaCC.ReadOnly = True
        Me.txtAlfaCC.Size = New System.Drawing.Size(116, 30)
        Me.txtAlfaCC.TabIndex = 47
        Me.txtAlfaCC.Text = "0,85"
        Me.txtAlfaCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Symbol", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label78.Location = New System.Drawing.Point(85, 35)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 37)
        Me.Label78.TabIndex = 44
        Me.Label78.Text = "a"
        'lblNomeProdotto2
        Me.lblNomeProdotto2.AutoSize = True
        Me.lblNomeProdotto2.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeProdotto2.Location = New System.Drawing.Point(19, 8)
        Me.lblNomeProdotto2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNomeProdotto2.Name = "lblNomeProdotto2"
        Me.lblNomeProdotto2.Size = New System.Drawing.Size(161, 26)
        Me.lblNomeProdotto2.TabIndex = 41
        Me.lblNomeProdotto2.Text = "NomeProdotto"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(364, 206)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(20, 25)
        Me.Label81.TabIndex = 78
        Me.Label81.Text = "*"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(60, 309)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(215, 20)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = "* : Assunta pari a fR3,k / 3  "
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(387, 201)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 25)
        Me.Label55.TabIndex = 78
        Me.Label55.Text = "f         :"
        'frmTecnologieRipristino
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(959, 652)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.pnlParametriProgetto)
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.pnl6)
        Me.Controls.Add(Me.pnlCaratteristicheProdotto)
        Me.Controls.Add(Me.pnl3)
        Me.Controls.Add(Me.pnl5)
        Me.Controls.Add(Me.pnl4)
        Me.Controls.Add(Me.pnl2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(977, 699)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(977, 699)
        Me.Name = "frmTecnologieRipristino"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.pnl1.ResumeLayout(False)
        Me.pnl1.PerformLayout()
        Me.pnl2.ResumeLayout(False)
        Me.pnl2.PerformLayout()
        Me.pnl3.ResumeLayout(False)
        Me.pnl3.PerformLayout()
        Me.pnl4.ResumeLayout(False)
        Me.pnl4.PerformLayout()
        Me.pnl5.ResumeLayout(False)
        Me.pnl5.PerformLayout()
        Me.pnl6.ResumeLayout(False)
        Me.pnl6.PerformLayout()
        Me.pnlCaratteristicheProdotto.ResumeLayout(False)
        Me.pnlCaratteristicheProdotto.PerformLayout()
        Me.pnlTrazioneResidua.ResumeLayout(False)
        Me.pnlTrazioneResidua.PerformLayout()
        Me.pnlParametriProgetto.ResumeLayout(False)
        Me.pnlParametriProgetto.PerformLayout()
        Me.GrpClasseResistenzaComposite.ResumeLayout(False)
        Me.GrpClasseResistenzaComposite.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
