Partial Class frmVociCapitolato
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVociCapitolato))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnPreparazioneSupporto = New System.Windows.Forms.Button()
        Me.btnArmatureEsistenti = New System.Windows.Forms.Button()
        Me.btnArmatureIntegrative = New System.Windows.Forms.Button()
        Me.btnCasserature = New System.Windows.Forms.Button()
        Me.btnApplicazioniTixotropiche = New System.Windows.Forms.Button()
        Me.btnRivestimenti = New System.Windows.Forms.Button()
        Me.btnStagionatura = New System.Windows.Forms.Button()
        Me.pnlPreparazioneSupporto = New System.Windows.Forms.Panel()
        Me.chkSUP_05 = New System.Windows.Forms.CheckBox()
        Me.chkSUP_04 = New System.Windows.Forms.CheckBox()
        Me.chkSUP_03 = New System.Windows.Forms.CheckBox()
        Me.chkSUP_02 = New System.Windows.Forms.CheckBox()
        Me.chkSUP_01 = New System.Windows.Forms.CheckBox()
        Me.btnApplicazioniFluide = New System.Windows.Forms.Button()
        Me.btnPavimentazioni = New System.Windows.Forms.Button()
        Me.pnlArmatureEsistenti = New System.Windows.Forms.Panel()
        Me.chkARM_ES_03 = New System.Windows.Forms.CheckBox()
        Me.chkARM_ES_02 = New System.Windows.Forms.CheckBox()
        Me.chkARM_ES_01 = New System.Windows.Forms.CheckBox()
        Me.pnlArmatureIntegrative = New System.Windows.Forms.Panel()
        Me.chkARM_IN_05 = New System.Windows.Forms.CheckBox()
        Me.chkARM_IN_04 = New System.Windows.Forms.CheckBox()
        Me.chkARM_IN_03 = New System.Windows.Forms.CheckBox()
        Me.chkARM_IN_02 = New System.Windows.Forms.CheckBox()
        Me.chkARM_IN_01 = New System.Windows.Forms.CheckBox()
        Me.pnlCasseratura = New System.Windows.Forms.Panel()
        Me.chkCASS_05 = New System.Windows.Forms.CheckBox()
        Me.chkCASS_04 = New System.Windows.Forms.CheckBox()
        Me.chkCASS_03 = New System.Windows.Forms.CheckBox()
        Me.chkCASS_02 = New System.Windows.Forms.CheckBox()
        Me.chkCASS_01 = New System.Windows.Forms.CheckBox()
        Me.pnlApplicazioniTixotropiche = New System.Windows.Forms.Panel()
        Me.chkTIXO_07 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_06 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_04 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_05 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_02 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_03 = New System.Windows.Forms.CheckBox()
        Me.chkTIXO_01 = New System.Windows.Forms.CheckBox()
        Me.pnlApplicazioniFluide = New System.Windows.Forms.Panel()
        Me.chkFLUI_02 = New System.Windows.Forms.CheckBox()
        Me.chkFLUI_01 = New System.Windows.Forms.CheckBox()
        Me.pnlPavimentazioni = New System.Windows.Forms.Panel()
        Me.chkPAV_05 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_11 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_10 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_09 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_08 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_07 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_06 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_03 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_02 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_04 = New System.Windows.Forms.CheckBox()
        Me.chkPAV_01 = New System.Windows.Forms.CheckBox()
        Me.pnlRivestimenti = New System.Windows.Forms.Panel()
        Me.chkRIV_06 = New System.Windows.Forms.CheckBox()
        Me.chkRIV_05 = New System.Windows.Forms.CheckBox()
        Me.chkRIV_04 = New System.Windows.Forms.CheckBox()
        Me.chkRIV_03 = New System.Windows.Forms.CheckBox()
        Me.chkRIV_02 = New System.Windows.Forms.CheckBox()
        Me.chkRIV_01 = New System.Windows.Forms.CheckBox()
        Me.pnlStagionatura = New System.Windows.Forms.Panel()
        Me.chkSTA_02 = New System.Windows.Forms.CheckBox()
        Me.chkSTA_01 = New System.Windows.Forms.CheckBox()
        Me.btnHPFRC = New System.Windows.Forms.Button()
        Me.pnlHPFRC = New System.Windows.Forms.Panel()
        Me.chkHPFRC_01 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.btnBetoncini = New System.Windows.Forms.Button()
        Me.pnlBetoncini = New System.Windows.Forms.Panel()
        Me.chkBET_01 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlPreparazioneSupporto.SuspendLayout()
        Me.pnlArmatureEsistenti.SuspendLayout()
        Me.pnlArmatureIntegrative.SuspendLayout()
        Me.pnlCasseratura.SuspendLayout()
        Me.pnlApplicazioniTixotropiche.SuspendLayout()
        Me.pnlApplicazioniFluide.SuspendLayout()
        Me.pnlPavimentazioni.SuspendLayout()
        Me.pnlRivestimenti.SuspendLayout()
        Me.pnlStagionatura.SuspendLayout()
        Me.pnlHPFRC.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBetoncini.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1062, 572)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 38)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "ESPORTA"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnPreparazioneSupporto
        '
        Me.btnPreparazioneSupporto.Location = New System.Drawing.Point(16, 15)
        Me.btnPreparazioneSupporto.Margin = New System.Windows.Forms.Padding(5)
        Me.btnPreparazioneSupporto.Name = "btnPreparazioneSupporto"
        Me.btnPreparazioneSupporto.Size = New System.Drawing.Size(269, 45)
        Me.btnPreparazioneSupporto.TabIndex = 1
        Me.btnPreparazioneSupporto.Text = "PREPARAZIONE SUPPORTO"
        Me.btnPreparazioneSupporto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPreparazioneSupporto.UseVisualStyleBackColor = True
        '
        'btnArmatureEsistenti
        '
        Me.btnArmatureEsistenti.Location = New System.Drawing.Point(16, 70)
        Me.btnArmatureEsistenti.Margin = New System.Windows.Forms.Padding(5)
        Me.btnArmatureEsistenti.Name = "btnArmatureEsistenti"
        Me.btnArmatureEsistenti.Size = New System.Drawing.Size(269, 45)
        Me.btnArmatureEsistenti.TabIndex = 1
        Me.btnArmatureEsistenti.Text = "ARMATURE ESISTENTI"
        Me.btnArmatureEsistenti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnArmatureEsistenti.UseVisualStyleBackColor = True
        '
        'btnArmatureIntegrative
        '
        Me.btnArmatureIntegrative.Location = New System.Drawing.Point(16, 125)
        Me.btnArmatureIntegrative.Margin = New System.Windows.Forms.Padding(5)
        Me.btnArmatureIntegrative.Name = "btnArmatureIntegrative"
        Me.btnArmatureIntegrative.Size = New System.Drawing.Size(269, 45)
        Me.btnArmatureIntegrative.TabIndex = 1
        Me.btnArmatureIntegrative.Text = "ARMATURE INTEGRATIVE"
        Me.btnArmatureIntegrative.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnArmatureIntegrative.UseVisualStyleBackColor = True
        '
        'btnCasserature
        '
        Me.btnCasserature.Location = New System.Drawing.Point(16, 180)
        Me.btnCasserature.Margin = New System.Windows.Forms.Padding(5)
        Me.btnCasserature.Name = "btnCasserature"
        Me.btnCasserature.Size = New System.Drawing.Size(269, 45)
        Me.btnCasserature.TabIndex = 1
        Me.btnCasserature.Text = "CASSERI"
        Me.btnCasserature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCasserature.UseVisualStyleBackColor = True
        '
        'btnApplicazioniTixotropiche
        '
        Me.btnApplicazioniTixotropiche.Location = New System.Drawing.Point(16, 290)
        Me.btnApplicazioniTixotropiche.Margin = New System.Windows.Forms.Padding(5)
        Me.btnApplicazioniTixotropiche.Name = "btnApplicazioniTixotropiche"
        Me.btnApplicazioniTixotropiche.Size = New System.Drawing.Size(269, 45)
        Me.btnApplicazioniTixotropiche.TabIndex = 1
        Me.btnApplicazioniTixotropiche.Text = "MALTE TIXOTROPICHE"
        Me.btnApplicazioniTixotropiche.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnApplicazioniTixotropiche.UseVisualStyleBackColor = True
        '
        'btnRivestimenti
        '
        Me.btnRivestimenti.Location = New System.Drawing.Point(16, 510)
        Me.btnRivestimenti.Margin = New System.Windows.Forms.Padding(5)
        Me.btnRivestimenti.Name = "btnRivestimenti"
        Me.btnRivestimenti.Size = New System.Drawing.Size(269, 45)
        Me.btnRivestimenti.TabIndex = 1
        Me.btnRivestimenti.Text = "RIVESTIMENTI"
        Me.btnRivestimenti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRivestimenti.UseVisualStyleBackColor = True
        '
        'btnStagionatura
        '
        Me.btnStagionatura.Location = New System.Drawing.Point(16, 565)
        Me.btnStagionatura.Margin = New System.Windows.Forms.Padding(5)
        Me.btnStagionatura.Name = "btnStagionatura"
        Me.btnStagionatura.Size = New System.Drawing.Size(269, 45)
        Me.btnStagionatura.TabIndex = 1
        Me.btnStagionatura.Text = "STAGIONATURA"
        Me.btnStagionatura.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStagionatura.UseVisualStyleBackColor = True
        '
        'pnlPreparazioneSupporto
        '
        Me.pnlPreparazioneSupporto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPreparazioneSupporto.Controls.Add(Me.chkSUP_05)
        Me.pnlPreparazioneSupporto.Controls.Add(Me.chkSUP_04)
        Me.pnlPreparazioneSupporto.Controls.Add(Me.chkSUP_03)
        Me.pnlPreparazioneSupporto.Controls.Add(Me.chkSUP_02)
        Me.pnlPreparazioneSupporto.Controls.Add(Me.chkSUP_01)
        Me.pnlPreparazioneSupporto.Location = New System.Drawing.Point(295, 81)
        Me.pnlPreparazioneSupporto.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlPreparazioneSupporto.Name = "pnlPreparazioneSupporto"
        Me.pnlPreparazioneSupporto.Size = New System.Drawing.Size(932, 195)
        Me.pnlPreparazioneSupporto.TabIndex = 2
        '
        'chkSUP_05
        '
        Me.chkSUP_05.AutoSize = True
        Me.chkSUP_05.Location = New System.Drawing.Point(21, 145)
        Me.chkSUP_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSUP_05.Name = "chkSUP_05"
        Me.chkSUP_05.Size = New System.Drawing.Size(924, 24)
        Me.chkSUP_05.TabIndex = 0
        Me.chkSUP_05.Text = "Applicazione di Primer a base acrilica in emulsione acquosa GRAB W per supporti c" &
        "ementizi e sistemi filmogeni acrilici"
        Me.chkSUP_05.UseVisualStyleBackColor = True
        '
        'chkSUP_04
        '
        Me.chkSUP_04.AutoSize = True
        Me.chkSUP_04.Location = New System.Drawing.Point(21, 112)
        Me.chkSUP_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSUP_04.Name = "chkSUP_04"
        Me.chkSUP_04.Size = New System.Drawing.Size(773, 24)
        Me.chkSUP_04.TabIndex = 0
        Me.chkSUP_04.Text = "Applicazione di Primer a base acrilica in solvente GRAB S per la stabilizzazione " &
        "dei supporti porosi"
        Me.chkSUP_04.UseVisualStyleBackColor = True
        '
        'chkSUP_03
        '
        Me.chkSUP_03.AutoSize = True
        Me.chkSUP_03.Location = New System.Drawing.Point(21, 80)
        Me.chkSUP_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSUP_03.Name = "chkSUP_03"
        Me.chkSUP_03.Size = New System.Drawing.Size(417, 24)
        Me.chkSUP_03.TabIndex = 0
        Me.chkSUP_03.Text = "Rimozione meccanica del calcestruzzo ammalorato"
        Me.chkSUP_03.UseVisualStyleBackColor = True
        '
        'chkSUP_02
        '
        Me.chkSUP_02.AutoSize = True
        Me.chkSUP_02.Location = New System.Drawing.Point(21, 48)
        Me.chkSUP_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSUP_02.Name = "chkSUP_02"
        Me.chkSUP_02.Size = New System.Drawing.Size(369, 24)
        Me.chkSUP_02.TabIndex = 0
        Me.chkSUP_02.Text = "Idrodemolizione del calcestruzzo ammalorato"
        Me.chkSUP_02.UseVisualStyleBackColor = True
        '
        'chkSUP_01
        '
        Me.chkSUP_01.AutoSize = True
        Me.chkSUP_01.Location = New System.Drawing.Point(21, 15)
        Me.chkSUP_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSUP_01.Name = "chkSUP_01"
        Me.chkSUP_01.Size = New System.Drawing.Size(590, 24)
        Me.chkSUP_01.TabIndex = 0
        Me.chkSUP_01.Text = "Delimitazione dell'area di intervento con tagli (per applicazioni tixotropiche)"
        Me.chkSUP_01.UseVisualStyleBackColor = True
        '
        'btnApplicazioniFluide
        '
        Me.btnApplicazioniFluide.Location = New System.Drawing.Point(16, 345)
        Me.btnApplicazioniFluide.Margin = New System.Windows.Forms.Padding(5)
        Me.btnApplicazioniFluide.Name = "btnApplicazioniFluide"
        Me.btnApplicazioniFluide.Size = New System.Drawing.Size(269, 45)
        Me.btnApplicazioniFluide.TabIndex = 1
        Me.btnApplicazioniFluide.Text = "MALTE FLUIDE"
        Me.btnApplicazioniFluide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnApplicazioniFluide.UseVisualStyleBackColor = True
        '
        'btnPavimentazioni
        '
        Me.btnPavimentazioni.Location = New System.Drawing.Point(16, 455)
        Me.btnPavimentazioni.Margin = New System.Windows.Forms.Padding(5)
        Me.btnPavimentazioni.Name = "btnPavimentazioni"
        Me.btnPavimentazioni.Size = New System.Drawing.Size(269, 45)
        Me.btnPavimentazioni.TabIndex = 1
        Me.btnPavimentazioni.Text = "PAVIMENTAZIONI e SOLETTE"
        Me.btnPavimentazioni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPavimentazioni.UseVisualStyleBackColor = True
        '
        'pnlArmatureEsistenti
        '
        Me.pnlArmatureEsistenti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlArmatureEsistenti.Controls.Add(Me.chkARM_ES_03)
        Me.pnlArmatureEsistenti.Controls.Add(Me.chkARM_ES_02)
        Me.pnlArmatureEsistenti.Controls.Add(Me.chkARM_ES_01)
        Me.pnlArmatureEsistenti.Location = New System.Drawing.Point(295, 81)
        Me.pnlArmatureEsistenti.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlArmatureEsistenti.Name = "pnlArmatureEsistenti"
        Me.pnlArmatureEsistenti.Size = New System.Drawing.Size(932, 119)
        Me.pnlArmatureEsistenti.TabIndex = 2
        '
        'chkARM_ES_03
        '
        Me.chkARM_ES_03.AutoSize = True
        Me.chkARM_ES_03.Location = New System.Drawing.Point(21, 80)
        Me.chkARM_ES_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_ES_03.Name = "chkARM_ES_03"
        Me.chkARM_ES_03.Size = New System.Drawing.Size(560, 24)
        Me.chkARM_ES_03.TabIndex = 0
        Me.chkARM_ES_03.Text = "Applicazione di Inibitore di Corrosione migratorio INHIBITOR SKIN C10"
        Me.chkARM_ES_03.UseVisualStyleBackColor = True
        '
        'chkARM_ES_02
        '
        Me.chkARM_ES_02.AutoSize = True
        Me.chkARM_ES_02.Location = New System.Drawing.Point(21, 48)
        Me.chkARM_ES_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_ES_02.Name = "chkARM_ES_02"
        Me.chkARM_ES_02.Size = New System.Drawing.Size(490, 24)
        Me.chkARM_ES_02.TabIndex = 0
        Me.chkARM_ES_02.Text = "Applicazione di Prodotto Passivante STRUCTURE PROTECT"
        Me.chkARM_ES_02.UseVisualStyleBackColor = True
        '
        'chkARM_ES_01
        '
        Me.chkARM_ES_01.AutoSize = True
        Me.chkARM_ES_01.Location = New System.Drawing.Point(21, 15)
        Me.chkARM_ES_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_ES_01.Name = "chkARM_ES_01"
        Me.chkARM_ES_01.Size = New System.Drawing.Size(261, 24)
        Me.chkARM_ES_01.TabIndex = 0
        Me.chkARM_ES_01.Text = "Pulizia delle armature esistenti"
        Me.chkARM_ES_01.UseVisualStyleBackColor = True
        '
        'pnlArmatureIntegrative
        '
        Me.pnlArmatureIntegrative.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlArmatureIntegrative.Controls.Add(Me.chkARM_IN_05)
        Me.pnlArmatureIntegrative.Controls.Add(Me.chkARM_IN_04)
        Me.pnlArmatureIntegrative.Controls.Add(Me.chkARM_IN_03)
        Me.pnlArmatureIntegrative.Controls.Add(Me.chkARM_IN_02)
        Me.pnlArmatureIntegrative.Controls.Add(Me.chkARM_IN_01)
        Me.pnlArmatureIntegrative.Location = New System.Drawing.Point(295, 81)
        Me.pnlArmatureIntegrative.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlArmatureIntegrative.Name = "pnlArmatureIntegrative"
        Me.pnlArmatureIntegrative.Size = New System.Drawing.Size(932, 184)
        Me.pnlArmatureIntegrative.TabIndex = 2
        '
        'chkARM_IN_05
        '
        Me.chkARM_IN_05.AutoSize = True
        Me.chkARM_IN_05.Location = New System.Drawing.Point(21, 144)
        Me.chkARM_IN_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_IN_05.Name = "chkARM_IN_05"
        Me.chkARM_IN_05.Size = New System.Drawing.Size(903, 24)
        Me.chkARM_IN_05.TabIndex = 0
        Me.chkARM_IN_05.Text = "Ancoraggio di barra di armatura o tirafondocon resina epossidica bicomponente Tix" &
        "otropica (ADESIVE EPOXY TIXO)"
        Me.chkARM_IN_05.UseVisualStyleBackColor = True
        '
        'chkARM_IN_04
        '
        Me.chkARM_IN_04.AutoSize = True
        Me.chkARM_IN_04.Location = New System.Drawing.Point(21, 112)
        Me.chkARM_IN_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_IN_04.Name = "chkARM_IN_04"
        Me.chkARM_IN_04.Size = New System.Drawing.Size(773, 24)
        Me.chkARM_IN_04.TabIndex = 0
        Me.chkARM_IN_04.Text = "Ancoraggio di barra di armatura o tirafondocon resina epossidica bicomponente (AD" &
        "ESIVE EPOXY)"
        Me.chkARM_IN_04.UseVisualStyleBackColor = True
        '
        'chkARM_IN_03
        '
        Me.chkARM_IN_03.AutoSize = True
        Me.chkARM_IN_03.Location = New System.Drawing.Point(21, 80)
        Me.chkARM_IN_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_IN_03.Name = "chkARM_IN_03"
        Me.chkARM_IN_03.Size = New System.Drawing.Size(922, 24)
        Me.chkARM_IN_03.TabIndex = 0
        Me.chkARM_IN_03.Text = "Ancoraggio di barra di armatura o tirafondo nel calcestruzzo con resina epossidica" &
        " bicomponente Fluida (ANKOR EPO)"
        Me.chkARM_IN_03.UseVisualStyleBackColor = True
        '
        'chkARM_IN_02
        '
        Me.chkARM_IN_02.AutoSize = True
        Me.chkARM_IN_02.Location = New System.Drawing.Point(21, 48)
        Me.chkARM_IN_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_IN_02.Name = "chkARM_IN_02"
        Me.chkARM_IN_02.Size = New System.Drawing.Size(887, 24)
        Me.chkARM_IN_02.TabIndex = 0
        Me.chkARM_IN_02.Text = "Ancoraggio di barra di armatura o tirafondo nel calcestruzzo con malta cementizia " &
        "a presa rapida (ANKOR MF4-R)"
        Me.chkARM_IN_02.UseVisualStyleBackColor = True
        '
        'chkARM_IN_01
        '
        Me.chkARM_IN_01.AutoSize = True
        Me.chkARM_IN_01.Location = New System.Drawing.Point(21, 15)
        Me.chkARM_IN_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkARM_IN_01.Name = "chkARM_IN_01"
        Me.chkARM_IN_01.Size = New System.Drawing.Size(883, 24)
        Me.chkARM_IN_01.TabIndex = 0
        Me.chkARM_IN_01.Text = "Ancoraggio di barra di armatura o tirafondo nel calcestruzzo con malta cementizia " &
        "a presa normale (ANKOR MF4)"
        Me.chkARM_IN_01.UseVisualStyleBackColor = True
        '
        'pnlCasseratura
        '
        Me.pnlCasseratura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCasseratura.Controls.Add(Me.chkCASS_05)
        Me.pnlCasseratura.Controls.Add(Me.chkCASS_04)
        Me.pnlCasseratura.Controls.Add(Me.chkCASS_03)
        Me.pnlCasseratura.Controls.Add(Me.chkCASS_02)
        Me.pnlCasseratura.Controls.Add(Me.chkCASS_01)
        Me.pnlCasseratura.Location = New System.Drawing.Point(295, 81)
        Me.pnlCasseratura.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlCasseratura.Name = "pnlCasseratura"
        Me.pnlCasseratura.Size = New System.Drawing.Size(932, 189)
        Me.pnlCasseratura.TabIndex = 2
        '
        'chkCASS_05
        '
        Me.chkCASS_05.AutoSize = True
        Me.chkCASS_05.Location = New System.Drawing.Point(21, 145)
        Me.chkCASS_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCASS_05.Name = "chkCASS_05"
        Me.chkCASS_05.Size = New System.Drawing.Size(741, 24)
        Me.chkCASS_05.TabIndex = 0
        Me.chkCASS_05.Text = "Applicazione di Disarmante universale DEMOULD ECO per casseri in metallo, plastic" &
        "a o legno"
        Me.chkCASS_05.UseVisualStyleBackColor = True
        '
        'chkCASS_04
        '
        Me.chkCASS_04.AutoSize = True
        Me.chkCASS_04.Location = New System.Drawing.Point(21, 112)
        Me.chkCASS_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCASS_04.Name = "chkCASS_04"
        Me.chkCASS_04.Size = New System.Drawing.Size(784, 24)
        Me.chkCASS_04.TabIndex = 0
        Me.chkCASS_04.Text = "Applicazione di Disarmante universale DEMOULD HC per casseri in compensato multist" &
        "rato o legno"
        Me.chkCASS_04.UseVisualStyleBackColor = True
        '
        'chkCASS_03
        '
        Me.chkCASS_03.AutoSize = True
        Me.chkCASS_03.Location = New System.Drawing.Point(21, 80)
        Me.chkCASS_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCASS_03.Name = "chkCASS_03"
        Me.chkCASS_03.Size = New System.Drawing.Size(817, 24)
        Me.chkCASS_03.TabIndex = 0
        Me.chkCASS_03.Text = "Applicazione di Disarmante in emulsione acquosa DEMOULD PRIMIUM per elevate finitu" &
        "re a faccia vista"
        Me.chkCASS_03.UseVisualStyleBackColor = True
        '
        'chkCASS_02
        '
        Me.chkCASS_02.AutoSize = True
        Me.chkCASS_02.Location = New System.Drawing.Point(21, 48)
        Me.chkCASS_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCASS_02.Name = "chkCASS_02"
        Me.chkCASS_02.Size = New System.Drawing.Size(651, 24)
        Me.chkCASS_02.TabIndex = 0
        Me.chkCASS_02.Text = "Applicazione di Disarmante universale DEMOULD SP per strutture in calcestruzzo"
        Me.chkCASS_02.UseVisualStyleBackColor = True
        '
        'chkCASS_01
        '
        Me.chkCASS_01.AutoSize = True
        Me.chkCASS_01.Location = New System.Drawing.Point(21, 15)
        Me.chkCASS_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCASS_01.Name = "chkCASS_01"
        Me.chkCASS_01.Size = New System.Drawing.Size(785, 24)
        Me.chkCASS_01.TabIndex = 0
        Me.chkCASS_01.Text = "Fornitura e posa in opera di casseri a tenuta per la realizzazione di getti con ma" &
        "teriali cementizi fluidi"
        Me.chkCASS_01.UseVisualStyleBackColor = True
        '
        'pnlApplicazioniTixotropiche
        '
        Me.pnlApplicazioniTixotropiche.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_07)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_06)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_04)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_05)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_02)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_03)
        Me.pnlApplicazioniTixotropiche.Controls.Add(Me.chkTIXO_01)
        Me.pnlApplicazioniTixotropiche.Location = New System.Drawing.Point(295, 81)
        Me.pnlApplicazioniTixotropiche.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlApplicazioniTixotropiche.Name = "pnlApplicazioniTixotropiche"
        Me.pnlApplicazioniTixotropiche.Size = New System.Drawing.Size(932, 254)
        Me.pnlApplicazioniTixotropiche.TabIndex = 2
        '
        'chkTIXO_07
        '
        Me.chkTIXO_07.AutoSize = True
        Me.chkTIXO_07.Location = New System.Drawing.Point(21, 211)
        Me.chkTIXO_07.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_07.Name = "chkTIXO_07"
        Me.chkTIXO_07.Size = New System.Drawing.Size(926, 24)
        Me.chkTIXO_07.TabIndex = 0
        Me.chkTIXO_07.Text = "Ricostruzione di strutture in calcestruzzo con malta tixotropica resistente ai sol" &
        "fati STRUCTURE MT4-ASR (Classe R4)"
        Me.chkTIXO_07.UseVisualStyleBackColor = True
        '
        'chkTIXO_06
        '
        Me.chkTIXO_06.AutoSize = True
        Me.chkTIXO_06.Location = New System.Drawing.Point(21, 179)
        Me.chkTIXO_06.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_06.Name = "chkTIXO_06"
        Me.chkTIXO_06.Size = New System.Drawing.Size(883, 24)
        Me.chkTIXO_06.TabIndex = 0
        Me.chkTIXO_06.Text = "Ricostruzione di strutture in calcestruzzo con malta tixotropica a presa normale S" &
        "TRUCTURE MT4-N (Classe R4)"
        Me.chkTIXO_06.UseVisualStyleBackColor = True
        '
        'chkTIXO_04
        '
        Me.chkTIXO_04.AutoSize = True
        Me.chkTIXO_04.Location = New System.Drawing.Point(21, 113)
        Me.chkTIXO_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_04.Name = "chkTIXO_04"
        Me.chkTIXO_04.Size = New System.Drawing.Size(883, 24)
        Me.chkTIXO_04.TabIndex = 0
        Me.chkTIXO_04.Text = "Ricostruzione di strutture in calcestruzzo con malta tixotropica a presa normale S" &
        "TRUCTURE MT3-N (Classe R3)"
        Me.chkTIXO_04.UseVisualStyleBackColor = True
        '
        'chkTIXO_05
        '
        Me.chkTIXO_05.AutoSize = True
        Me.chkTIXO_05.Location = New System.Drawing.Point(21, 146)
        Me.chkTIXO_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_05.Name = "chkTIXO_05"
        Me.chkTIXO_05.Size = New System.Drawing.Size(851, 24)
        Me.chkTIXO_05.TabIndex = 0
        Me.chkTIXO_05.Text = "Ricostruzione di strutture in calcestruzzo con malta tixotropica a presa rapida ST" &
        "RUCTURE MT4 (Classe R4)"
        Me.chkTIXO_05.UseVisualStyleBackColor = True
        '
        'chkTIXO_02
        '
        Me.chkTIXO_02.AutoSize = True
        Me.chkTIXO_02.Location = New System.Drawing.Point(21, 48)
        Me.chkTIXO_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_02.Name = "chkTIXO_02"
        Me.chkTIXO_02.Size = New System.Drawing.Size(885, 24)
        Me.chkTIXO_02.TabIndex = 0
        Me.chkTIXO_02.Text = "Riprofilatura e rasatura di copriferro con malta tixotropica bicomponente STRUCTUR" &
        "E PLAN MT2-PB (Classe R2)"
        Me.chkTIXO_02.UseVisualStyleBackColor = True
        '
        'chkTIXO_03
        '
        Me.chkTIXO_03.AutoSize = True
        Me.chkTIXO_03.Location = New System.Drawing.Point(21, 81)
        Me.chkTIXO_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_03.Name = "chkTIXO_03"
        Me.chkTIXO_03.Size = New System.Drawing.Size(851, 24)
        Me.chkTIXO_03.TabIndex = 0
        Me.chkTIXO_03.Text = "Ricostruzione di strutture in calcestruzzo con malta tixotropica a presa rapida ST" &
        "RUCTURE MT3 (Classe R3)"
        Me.chkTIXO_03.UseVisualStyleBackColor = True
        '
        'chkTIXO_01
        '
        Me.chkTIXO_01.AutoSize = True
        Me.chkTIXO_01.Location = New System.Drawing.Point(21, 15)
        Me.chkTIXO_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTIXO_01.Name = "chkTIXO_01"
        Me.chkTIXO_01.Size = New System.Drawing.Size(852, 24)
        Me.chkTIXO_01.TabIndex = 0
        Me.chkTIXO_01.Text = "Riprofilatura e rasatura di copriferro con malta tixotropica monocomponente STRUCT" &
        "URE MT2-P (Classe R2)"
        Me.chkTIXO_01.UseVisualStyleBackColor = True
        '
        'pnlApplicazioniFluide
        '
        Me.pnlApplicazioniFluide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlApplicazioniFluide.Controls.Add(Me.chkFLUI_02)
        Me.pnlApplicazioniFluide.Controls.Add(Me.chkFLUI_01)
        Me.pnlApplicazioniFluide.Location = New System.Drawing.Point(295, 81)
        Me.pnlApplicazioniFluide.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlApplicazioniFluide.Name = "pnlApplicazioniFluide"
        Me.pnlApplicazioniFluide.Size = New System.Drawing.Size(932, 90)
        Me.pnlApplicazioniFluide.TabIndex = 2
        '
        'chkFLUI_02
        '
        Me.chkFLUI_02.AutoSize = True
        Me.chkFLUI_02.Location = New System.Drawing.Point(21, 46)
        Me.chkFLUI_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFLUI_02.Name = "chkFLUI_02"
        Me.chkFLUI_02.Size = New System.Drawing.Size(827, 24)
        Me.chkFLUI_02.TabIndex = 0
        Me.chkFLUI_02.Text = "Ripristino strutturale con malta fluida monocomponente a presa normale STRUCTURE " &
        "MF4-N (Classe R4)"
        Me.chkFLUI_02.UseVisualStyleBackColor = True
        '
        'chkFLUI_01
        '
        Me.chkFLUI_01.AutoSize = True
        Me.chkFLUI_01.Location = New System.Drawing.Point(21, 14)
        Me.chkFLUI_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFLUI_01.Name = "chkFLUI_01"
        Me.chkFLUI_01.Size = New System.Drawing.Size(795, 24)
        Me.chkFLUI_01.TabIndex = 0
        Me.chkFLUI_01.Text = "Ripristino strutturale con malta fluida monocomponente a presa rapida STRUCTURE M" &
        "F4 (Classe R4)"
        Me.chkFLUI_01.UseVisualStyleBackColor = True
        '
        'pnlPavimentazioni
        '
        Me.pnlPavimentazioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_05)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_11)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_10)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_09)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_08)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_07)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_06)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_03)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_02)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_04)
        Me.pnlPavimentazioni.Controls.Add(Me.chkPAV_01)
        Me.pnlPavimentazioni.Location = New System.Drawing.Point(295, 81)
        Me.pnlPavimentazioni.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlPavimentazioni.Name = "pnlPavimentazioni"
        Me.pnlPavimentazioni.Size = New System.Drawing.Size(932, 378)
        Me.pnlPavimentazioni.TabIndex = 2
        '
        'chkPAV_05
        '
        Me.chkPAV_05.AutoSize = True
        Me.chkPAV_05.Location = New System.Drawing.Point(21, 146)
        Me.chkPAV_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_05.Name = "chkPAV_05"
        Me.chkPAV_05.Size = New System.Drawing.Size(905, 24)
        Me.chkPAV_05.TabIndex = 0
        Me.chkPAV_05.Text = "Strato corticale ad elevato spessore effetto ""spazzolato"" su pavimentazione indust" &
        "riale-soletta (STRUCTURE BF413)"
        Me.chkPAV_05.UseVisualStyleBackColor = True
        '
        'chkPAV_11
        '
        Me.chkPAV_11.AutoSize = True
        Me.chkPAV_11.Location = New System.Drawing.Point(21, 342)
        Me.chkPAV_11.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_11.Name = "chkPAV_11"
        Me.chkPAV_11.Size = New System.Drawing.Size(858, 24)
        Me.chkPAV_11.TabIndex = 0
        Me.chkPAV_11.Text = "Trattamento superficiale protettivo ed antimacchia per pavimentazioni o solette in" &
        " c.a. (FLOOR PROTECT 500)"
        Me.chkPAV_11.UseVisualStyleBackColor = True
        '
        'chkPAV_10
        '
        Me.chkPAV_10.AutoSize = True
        Me.chkPAV_10.Location = New System.Drawing.Point(21, 310)
        Me.chkPAV_10.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_10.Name = "chkPAV_10"
        Me.chkPAV_10.Size = New System.Drawing.Size(837, 24)
        Me.chkPAV_10.TabIndex = 0
        Me.chkPAV_10.Text = "Trattamento superficiale protettivo ed indurente per pavimentazioni o solette in c" &
        ".a. (FLOOR PROTECT 400)"
        Me.chkPAV_10.UseVisualStyleBackColor = True
        '
        'chkPAV_09
        '
        Me.chkPAV_09.AutoSize = True
        Me.chkPAV_09.Location = New System.Drawing.Point(21, 277)
        Me.chkPAV_09.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_09.Name = "chkPAV_09"
        Me.chkPAV_09.Size = New System.Drawing.Size(909, 24)
        Me.chkPAV_09.TabIndex = 0
        Me.chkPAV_09.Text = "Trattamento superficiale protettivo ed indurente a base litio per pavimentazioni/s" &
        "olette in c.a. (FLOOR PROTECT 300)"
        Me.chkPAV_09.UseVisualStyleBackColor = True
        '
        'chkPAV_08
        '
        Me.chkPAV_08.AutoSize = True
        Me.chkPAV_08.Location = New System.Drawing.Point(21, 245)
        Me.chkPAV_08.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_08.Name = "chkPAV_08"
        Me.chkPAV_08.Size = New System.Drawing.Size(837, 24)
        Me.chkPAV_08.TabIndex = 0
        Me.chkPAV_08.Text = "Trattamento superficiale protettivo ed indurente per pavimentazioni o solette in c" &
        ".a. (FLOOR PROTECT 200)"
        Me.chkPAV_08.UseVisualStyleBackColor = True
        '
        'chkPAV_07
        '
        Me.chkPAV_07.AutoSize = True
        Me.chkPAV_07.Location = New System.Drawing.Point(21, 212)
        Me.chkPAV_07.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_07.Name = "chkPAV_07"
        Me.chkPAV_07.Size = New System.Drawing.Size(601, 24)
        Me.chkPAV_07.TabIndex = 0
        Me.chkPAV_07.Text = "Posa in opera di sigillante per giunti a base poliuretanica (SIGILFLEX PU-M)"
        Me.chkPAV_07.UseVisualStyleBackColor = True
        '
        'chkPAV_06
        '
        Me.chkPAV_06.AutoSize = True
        Me.chkPAV_06.Location = New System.Drawing.Point(21, 180)
        Me.chkPAV_06.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_06.Name = "chkPAV_06"
        Me.chkPAV_06.Size = New System.Drawing.Size(881, 24)
        Me.chkPAV_06.TabIndex = 0
        Me.chkPAV_06.Text = "Strato corticale ad elevato spessore effetto ""levigato"" su pavimentazione industri" &
        "ale-soletta (STRUCTURE BF413)"
        Me.chkPAV_06.UseVisualStyleBackColor = True
        '
        'chkPAV_03
        '
        Me.chkPAV_03.AutoSize = True
        Me.chkPAV_03.Location = New System.Drawing.Point(21, 80)
        Me.chkPAV_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_03.Name = "chkPAV_03"
        Me.chkPAV_03.Size = New System.Drawing.Size(886, 24)
        Me.chkPAV_03.TabIndex = 0
        Me.chkPAV_03.Text = "Strato corticale a basso spessore effetto ""levigato"" su pavimentazione industriale" &
        "-soletta (STRUCTURE PAV MF4)"
        Me.chkPAV_03.UseVisualStyleBackColor = True
        '
        'chkPAV_02
        '
        Me.chkPAV_02.AutoSize = True
        Me.chkPAV_02.Location = New System.Drawing.Point(21, 48)
        Me.chkPAV_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_02.Name = "chkPAV_02"
        Me.chkPAV_02.Size = New System.Drawing.Size(910, 24)
        Me.chkPAV_02.TabIndex = 0
        Me.chkPAV_02.Text = "Strato corticale a basso spessore effetto ""spazzolato"" su pavimentazione industria" &
        "le-soletta (STRUCTURE PAV MF4)"
        Me.chkPAV_02.UseVisualStyleBackColor = True
        '
        'chkPAV_04
        '
        Me.chkPAV_04.AutoSize = True
        Me.chkPAV_04.Location = New System.Drawing.Point(21, 112)
        Me.chkPAV_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_04.Name = "chkPAV_04"
        Me.chkPAV_04.Size = New System.Drawing.Size(907, 24)
        Me.chkPAV_04.TabIndex = 0
        Me.chkPAV_04.Text = "Strato corticale ad elevato spessore a finitura liscia su pavimentazione industria" &
        "le-soletta (STRUCTURE PAV BF413)"
        Me.chkPAV_04.UseVisualStyleBackColor = True
        '
        'chkPAV_01
        '
        Me.chkPAV_01.AutoSize = True
        Me.chkPAV_01.Location = New System.Drawing.Point(21, 15)
        Me.chkPAV_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPAV_01.Name = "chkPAV_01"
        Me.chkPAV_01.Size = New System.Drawing.Size(874, 24)
        Me.chkPAV_01.TabIndex = 0
        Me.chkPAV_01.Text = "Strato corticale a basso spessore a finitura liscia su pavimentazione industriale-" &
        "soletta (STRUCTURE PAV MF4)"
        Me.chkPAV_01.UseVisualStyleBackColor = True
        '
        'pnlRivestimenti
        '
        Me.pnlRivestimenti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_06)
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_05)
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_04)
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_03)
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_02)
        Me.pnlRivestimenti.Controls.Add(Me.chkRIV_01)
        Me.pnlRivestimenti.Location = New System.Drawing.Point(295, 81)
        Me.pnlRivestimenti.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlRivestimenti.Name = "pnlRivestimenti"
        Me.pnlRivestimenti.Size = New System.Drawing.Size(932, 216)
        Me.pnlRivestimenti.TabIndex = 2
        '
        'chkRIV_06
        '
        Me.chkRIV_06.AutoSize = True
        Me.chkRIV_06.Location = New System.Drawing.Point(21, 176)
        Me.chkRIV_06.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_06.Name = "chkRIV_06"
        Me.chkRIV_06.Size = New System.Drawing.Size(777, 24)
        Me.chkRIV_06.TabIndex = 0
        Me.chkRIV_06.Text = "Membrana elasto-cementizia per impermaebilizzazione e protezione di strutture in c" &
        ".a. (SKIN FLEX)"
        Me.chkRIV_06.UseVisualStyleBackColor = True
        '
        'chkRIV_05
        '
        Me.chkRIV_05.AutoSize = True
        Me.chkRIV_05.Location = New System.Drawing.Point(21, 144)
        Me.chkRIV_05.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_05.Name = "chkRIV_05"
        Me.chkRIV_05.Size = New System.Drawing.Size(650, 24)
        Me.chkRIV_05.TabIndex = 0
        Me.chkRIV_05.Text = "Rivestimento poliuretanico bicomponente per strutture in c.a. (SKIN PROTECT PU)"
        Me.chkRIV_05.UseVisualStyleBackColor = True
        '
        'chkRIV_04
        '
        Me.chkRIV_04.AutoSize = True
        Me.chkRIV_04.Location = New System.Drawing.Point(21, 111)
        Me.chkRIV_04.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_04.Name = "chkRIV_04"
        Me.chkRIV_04.Size = New System.Drawing.Size(667, 24)
        Me.chkRIV_04.TabIndex = 0
        Me.chkRIV_04.Text = "Rivestimento metacrilico monocomponente per strutture in c.a. (SKIN PROTECT MA)"
        Me.chkRIV_04.UseVisualStyleBackColor = True
        '
        'chkRIV_03
        '
        Me.chkRIV_03.AutoSize = True
        Me.chkRIV_03.Location = New System.Drawing.Point(21, 79)
        Me.chkRIV_03.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_03.Name = "chkRIV_03"
        Me.chkRIV_03.Size = New System.Drawing.Size(856, 24)
        Me.chkRIV_03.TabIndex = 0
        Me.chkRIV_03.Text = "Rivestimento acrilico monocomponente elastico per strutture non a contatto con acq" &
        "ua (SKIN PROTECT ACR)"
        Me.chkRIV_03.UseVisualStyleBackColor = True
        '
        'chkRIV_02
        '
        Me.chkRIV_02.AutoSize = True
        Me.chkRIV_02.Location = New System.Drawing.Point(21, 46)
        Me.chkRIV_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_02.Name = "chkRIV_02"
        Me.chkRIV_02.Size = New System.Drawing.Size(932, 24)
        Me.chkRIV_02.TabIndex = 0
        Me.chkRIV_02.Text = "Rivestimento epossi-cementizio autolivellante per finitura e protezione di pavimen" &
        "ti e strutture in c.a. (EPOXY FLUID TC)"
        Me.chkRIV_02.UseVisualStyleBackColor = True
        '
        'chkRIV_01
        '
        Me.chkRIV_01.AutoSize = True
        Me.chkRIV_01.Location = New System.Drawing.Point(21, 15)
        Me.chkRIV_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRIV_01.Name = "chkRIV_01"
        Me.chkRIV_01.Size = New System.Drawing.Size(736, 24)
        Me.chkRIV_01.TabIndex = 0
        Me.chkRIV_01.Text = "Rivestimento epossidico per finitura e protezione di pavimenti e strutture in c.a." &
        " (EPOXY FILM)"
        Me.chkRIV_01.UseVisualStyleBackColor = True
        '
        'pnlStagionatura
        '
        Me.pnlStagionatura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStagionatura.Controls.Add(Me.chkSTA_02)
        Me.pnlStagionatura.Controls.Add(Me.chkSTA_01)
        Me.pnlStagionatura.Location = New System.Drawing.Point(295, 81)
        Me.pnlStagionatura.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlStagionatura.Name = "pnlStagionatura"
        Me.pnlStagionatura.Size = New System.Drawing.Size(932, 90)
        Me.pnlStagionatura.TabIndex = 2
        '
        'chkSTA_02
        '
        Me.chkSTA_02.AutoSize = True
        Me.chkSTA_02.Location = New System.Drawing.Point(21, 48)
        Me.chkSTA_02.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSTA_02.Name = "chkSTA_02"
        Me.chkSTA_02.Size = New System.Drawing.Size(881, 24)
        Me.chkSTA_02.TabIndex = 0
        Me.chkSTA_02.Text = "Stagionatura umida di calcestruzzo o prodotto da ripristino con agente stagionante" &
        " a base acquosa (CURING WF)"
        Me.chkSTA_02.UseVisualStyleBackColor = True
        '
        'chkSTA_01
        '
        Me.chkSTA_01.AutoSize = True
        Me.chkSTA_01.Location = New System.Drawing.Point(21, 15)
        Me.chkSTA_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSTA_01.Name = "chkSTA_01"
        Me.chkSTA_01.Size = New System.Drawing.Size(795, 24)
        Me.chkSTA_01.TabIndex = 0
        Me.chkSTA_01.Text = "Stagionatura umida di calcestruzzo o prodotto da ripristino con membrana antievapo" &
        "rante (CURING S)"
        Me.chkSTA_01.UseVisualStyleBackColor = True
        '
        'btnHPFRC
        '
        Me.btnHPFRC.Location = New System.Drawing.Point(16, 400)
        Me.btnHPFRC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHPFRC.Name = "btnHPFRC"
        Me.btnHPFRC.Size = New System.Drawing.Size(269, 45)
        Me.btnHPFRC.TabIndex = 4
        Me.btnHPFRC.Text = "HPFRC"
        Me.btnHPFRC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHPFRC.UseVisualStyleBackColor = True
        '
        'pnlHPFRC
        '
        Me.pnlHPFRC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlHPFRC.Controls.Add(Me.chkHPFRC_01)
        Me.pnlHPFRC.Location = New System.Drawing.Point(295, 81)
        Me.pnlHPFRC.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlHPFRC.Name = "pnlHPFRC"
        Me.pnlHPFRC.Size = New System.Drawing.Size(932, 90)
        Me.pnlHPFRC.TabIndex = 2
        '
        'chkHPFRC_01
        '
        Me.chkHPFRC_01.AutoSize = True
        Me.chkHPFRC_01.Location = New System.Drawing.Point(21, 15)
        Me.chkHPFRC_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkHPFRC_01.Name = "chkHPFRC_01"
        Me.chkHPFRC_01.Size = New System.Drawing.Size(893, 24)
        Me.chkHPFRC_01.TabIndex = 0
        Me.chkHPFRC_01.Text = "Ripristino/Rinforzo corticale con Microcalcestruzzo Fibrorinforzato HPFRC ad eleva" &
        "ta duttilità (COMPOSITE M130)"
        Me.chkHPFRC_01.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(295, 22)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 46)
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(374, 30)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(211, 30)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "Voci di Capitolato"
        '
        'btnBetoncini
        '
        Me.btnBetoncini.Location = New System.Drawing.Point(16, 235)
        Me.btnBetoncini.Name = "btnBetoncini"
        Me.btnBetoncini.Size = New System.Drawing.Size(269, 45)
        Me.btnBetoncini.TabIndex = 38
        Me.btnBetoncini.Text = "BETONCINI FLUIDI"
        Me.btnBetoncini.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBetoncini.UseVisualStyleBackColor = True
        '
        'pnlBetoncini
        '
        Me.pnlBetoncini.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBetoncini.Controls.Add(Me.chkBET_01)
        Me.pnlBetoncini.Location = New System.Drawing.Point(295, 81)
        Me.pnlBetoncini.Name = "pnlBetoncini"
        Me.pnlBetoncini.Size = New System.Drawing.Size(932, 90)
        Me.pnlBetoncini.TabIndex = 39
        '
        'chkBET_01
        '
        Me.chkBET_01.AutoSize = True
        Me.chkBET_01.Location = New System.Drawing.Point(21, 15)
        Me.chkBET_01.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBET_01.Name = "chkBET_01"
        Me.chkBET_01.Size = New System.Drawing.Size(800, 24)
        Me.chkBET_01.TabIndex = 1
        Me.chkBET_01.Text = "Ricostruzione strutturale con betoncino fluido bicomponente antiritiro STRUCTURE B" &
    "F4-B (Classe R4)"
        Me.chkBET_01.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(305, 586)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 23)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Attenzione: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Berlin Sans FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(411, 586)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(609, 23)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Verificare sempre le Voci di Capitolato con le Schede Tecniche aggiornate"
        '
        'frmVociCapitolato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1233, 618)
        Me.Controls.Add(Me.btnBetoncini)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.btnHPFRC)
        Me.Controls.Add(Me.btnStagionatura)
        Me.Controls.Add(Me.btnRivestimenti)
        Me.Controls.Add(Me.btnPavimentazioni)
        Me.Controls.Add(Me.btnApplicazioniFluide)
        Me.Controls.Add(Me.btnApplicazioniTixotropiche)
        Me.Controls.Add(Me.btnCasserature)
        Me.Controls.Add(Me.btnArmatureIntegrative)
        Me.Controls.Add(Me.btnArmatureEsistenti)
        Me.Controls.Add(Me.btnPreparazioneSupporto)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pnlPavimentazioni)
        Me.Controls.Add(Me.pnlRivestimenti)
        Me.Controls.Add(Me.pnlHPFRC)
        Me.Controls.Add(Me.pnlApplicazioniFluide)
        Me.Controls.Add(Me.pnlApplicazioniTixotropiche)
        Me.Controls.Add(Me.pnlCasseratura)
        Me.Controls.Add(Me.pnlBetoncini)
        Me.Controls.Add(Me.pnlStagionatura)
        Me.Controls.Add(Me.pnlArmatureIntegrative)
        Me.Controls.Add(Me.pnlArmatureEsistenti)
        Me.Controls.Add(Me.pnlPreparazioneSupporto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1251, 665)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1251, 665)
        Me.Name = "frmVociCapitolato"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "STRUCTURE.4R"
        Me.pnlPreparazioneSupporto.ResumeLayout(False)
        Me.pnlPreparazioneSupporto.PerformLayout()
        Me.pnlArmatureEsistenti.ResumeLayout(False)
        Me.pnlArmatureEsistenti.PerformLayout()
        Me.pnlArmatureIntegrative.ResumeLayout(False)
        Me.pnlArmatureIntegrative.PerformLayout()
        Me.pnlCasseratura.ResumeLayout(False)
        Me.pnlCasseratura.PerformLayout()
        Me.pnlApplicazioniTixotropiche.ResumeLayout(False)
        Me.pnlApplicazioniTixotropiche.PerformLayout()
        Me.pnlApplicazioniFluide.ResumeLayout(False)
        Me.pnlApplicazioniFluide.PerformLayout()
        Me.pnlPavimentazioni.ResumeLayout(False)
        Me.pnlPavimentazioni.PerformLayout()
        Me.pnlRivestimenti.ResumeLayout(False)
        Me.pnlRivestimenti.PerformLayout()
        Me.pnlStagionatura.ResumeLayout(False)
        Me.pnlStagionatura.PerformLayout()
        Me.pnlHPFRC.ResumeLayout(False)
        Me.pnlHPFRC.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBetoncini.ResumeLayout(False)
        Me.pnlBetoncini.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
