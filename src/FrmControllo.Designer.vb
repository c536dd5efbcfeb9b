<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControllo
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_yGB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_yGA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_yGB = New System.Windows.Forms.TextBox()
        Me.txt_yGA = New System.Windows.Forms.TextBox()
        Me.txt_yminB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_yminA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_yminB = New System.Windows.Forms.TextBox()
        Me.txt_yminA = New System.Windows.Forms.TextBox()
        Me.txt_ymaxB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymaxA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymaxB = New System.Windows.Forms.TextBox()
        Me.txt_ymaxA = New System.Windows.Forms.TextBox()
        Me.txt_chiZB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_chiZA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_chiZB = New System.Windows.Forms.TextBox()
        Me.txt_chiZA = New System.Windows.Forms.TextBox()
        Me.txt_epsZB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_epsZA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_epsZB = New System.Windows.Forms.TextBox()
        Me.txt_epsZA = New System.Windows.Forms.TextBox()
        Me.txt_ZB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ZA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ZB = New System.Windows.Forms.TextBox()
        Me.txt_ZA = New System.Windows.Forms.TextBox()
        Me.txt_Z2B_OGG = New System.Windows.Forms.TextBox()
        Me.txt_Z2A_OGG = New System.Windows.Forms.TextBox()
        Me.txt_Z2B = New System.Windows.Forms.TextBox()
        Me.txt_Z2A = New System.Windows.Forms.TextBox()
        Me.txt_ymax_limB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymax_limA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymax_limB = New System.Windows.Forms.TextBox()
        Me.txt_ymax_limA = New System.Windows.Forms.TextBox()
        Me.txt_Z1B_OGG = New System.Windows.Forms.TextBox()
        Me.txt_Z1A_OGG = New System.Windows.Forms.TextBox()
        Me.txt_Z1B = New System.Windows.Forms.TextBox()
        Me.txt_Z1A = New System.Windows.Forms.TextBox()
        Me.txt_ymin_limB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymin_limA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ymin_limB = New System.Windows.Forms.TextBox()
        Me.txt_ymin_limA = New System.Windows.Forms.TextBox()
        Me.txt_hpB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_hpA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_hpB = New System.Windows.Forms.TextBox()
        Me.txt_hpA = New System.Windows.Forms.TextBox()
        Me.txt_etU_limB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_etU_limA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_etU_limB = New System.Windows.Forms.TextBox()
        Me.txt_etU_limA = New System.Windows.Forms.TextBox()
        Me.txt_d1B_OGG = New System.Windows.Forms.TextBox()
        Me.txt_d1A_OGG = New System.Windows.Forms.TextBox()
        Me.txt_d1B = New System.Windows.Forms.TextBox()
        Me.txt_d1A = New System.Windows.Forms.TextBox()
        Me.txt_ecU_limB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ecU_limA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ecU_limB = New System.Windows.Forms.TextBox()
        Me.txt_ecU_limA = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_eB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_eA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_fB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_fA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_fB = New System.Windows.Forms.TextBox()
        Me.txt_fA = New System.Windows.Forms.TextBox()
        Me.txt_eB = New System.Windows.Forms.TextBox()
        Me.txt_eA = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_ec2_limB_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ec2_limA_OGG = New System.Windows.Forms.TextBox()
        Me.txt_ec2_limB = New System.Windows.Forms.TextBox()
        Me.txt_ec2_limA = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_yGB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_yGA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_yGB)
        Me.GroupBox1.Controls.Add(Me.txt_yGA)
        Me.GroupBox1.Controls.Add(Me.txt_yminB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_yminA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_yminB)
        Me.GroupBox1.Controls.Add(Me.txt_yminA)
        Me.GroupBox1.Controls.Add(Me.txt_ymaxB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymaxA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymaxB)
        Me.GroupBox1.Controls.Add(Me.txt_ymaxA)
        Me.GroupBox1.Controls.Add(Me.txt_chiZB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_chiZA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_chiZB)
        Me.GroupBox1.Controls.Add(Me.txt_chiZA)
        Me.GroupBox1.Controls.Add(Me.txt_epsZB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_epsZA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_epsZB)
        Me.GroupBox1.Controls.Add(Me.txt_epsZA)
        Me.GroupBox1.Controls.Add(Me.txt_ZB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ZA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ZB)
        Me.GroupBox1.Controls.Add(Me.txt_ZA)
        Me.GroupBox1.Controls.Add(Me.txt_Z2B_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_Z2A_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_Z2B)
        Me.GroupBox1.Controls.Add(Me.txt_Z2A)
        Me.GroupBox1.Controls.Add(Me.txt_ymax_limB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymax_limA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymax_limB)
        Me.GroupBox1.Controls.Add(Me.txt_ymax_limA)
        Me.GroupBox1.Controls.Add(Me.txt_Z1B_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_Z1A_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_Z1B)
        Me.GroupBox1.Controls.Add(Me.txt_Z1A)
        Me.GroupBox1.Controls.Add(Me.txt_ymin_limB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymin_limA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ymin_limB)
        Me.GroupBox1.Controls.Add(Me.txt_ymin_limA)
        Me.GroupBox1.Controls.Add(Me.txt_hpB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_hpA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_hpB)
        Me.GroupBox1.Controls.Add(Me.txt_hpA)
        Me.GroupBox1.Controls.Add(Me.txt_etU_limB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_etU_limA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_etU_limB)
        Me.GroupBox1.Controls.Add(Me.txt_etU_limA)
        Me.GroupBox1.Controls.Add(Me.txt_d1B_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_d1A_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_d1B)
        Me.GroupBox1.Controls.Add(Me.txt_d1A)
        Me.GroupBox1.Controls.Add(Me.txt_ecU_limB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ecU_limA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ecU_limB)
        Me.GroupBox1.Controls.Add(Me.txt_ecU_limA)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txt_eB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_eA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_fB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_fA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_fB)
        Me.GroupBox1.Controls.Add(Me.txt_fA)
        Me.GroupBox1.Controls.Add(Me.txt_eB)
        Me.GroupBox1.Controls.Add(Me.txt_eA)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txt_ec2_limB_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ec2_limA_OGG)
        Me.GroupBox1.Controls.Add(Me.txt_ec2_limB)
        Me.GroupBox1.Controls.Add(Me.txt_ec2_limA)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1391, 713)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Confronto"
        '
        'txt_yGB_OGG
        '
        Me.txt_yGB_OGG.Location = New System.Drawing.Point(1028, 315)
        Me.txt_yGB_OGG.Name = "txt_yGB_OGG"
        Me.txt_yGB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_yGB_OGG.TabIndex = 1
        '
        'txt_yGA_OGG
        '
        Me.txt_yGA_OGG.Location = New System.Drawing.Point(774, 315)
        Me.txt_yGA_OGG.Name = "txt_yGA_OGG"
        Me.txt_yGA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_yGA_OGG.TabIndex = 1
        '
        'txt_yGB
        '
        Me.txt_yGB.Location = New System.Drawing.Point(327, 319)
        Me.txt_yGB.Name = "txt_yGB"
        Me.txt_yGB.Size = New System.Drawing.Size(248, 20)
        Me.txt_yGB.TabIndex = 1
        '
        'txt_yGA
        '
        Me.txt_yGA.Location = New System.Drawing.Point(73, 319)
        Me.txt_yGA.Name = "txt_yGA"
        Me.txt_yGA.Size = New System.Drawing.Size(248, 20)
        Me.txt_yGA.TabIndex = 1
        '
        'txt_yminB_OGG
        '
        Me.txt_yminB_OGG.Location = New System.Drawing.Point(1028, 290)
        Me.txt_yminB_OGG.Name = "txt_yminB_OGG"
        Me.txt_yminB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_yminB_OGG.TabIndex = 1
        '
        'txt_yminA_OGG
        '
        Me.txt_yminA_OGG.Location = New System.Drawing.Point(774, 290)
        Me.txt_yminA_OGG.Name = "txt_yminA_OGG"
        Me.txt_yminA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_yminA_OGG.TabIndex = 1
        '
        'txt_yminB
        '
        Me.txt_yminB.Location = New System.Drawing.Point(327, 294)
        Me.txt_yminB.Name = "txt_yminB"
        Me.txt_yminB.Size = New System.Drawing.Size(248, 20)
        Me.txt_yminB.TabIndex = 1
        '
        'txt_yminA
        '
        Me.txt_yminA.Location = New System.Drawing.Point(73, 294)
        Me.txt_yminA.Name = "txt_yminA"
        Me.txt_yminA.Size = New System.Drawing.Size(248, 20)
        Me.txt_yminA.TabIndex = 1
        '
        'txt_ymaxB_OGG
        '
        Me.txt_ymaxB_OGG.Location = New System.Drawing.Point(1028, 265)
        Me.txt_ymaxB_OGG.Name = "txt_ymaxB_OGG"
        Me.txt_ymaxB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymaxB_OGG.TabIndex = 1
        '
        'txt_ymaxA_OGG
        '
        Me.txt_ymaxA_OGG.Location = New System.Drawing.Point(774, 265)
        Me.txt_ymaxA_OGG.Name = "txt_ymaxA_OGG"
        Me.txt_ymaxA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymaxA_OGG.TabIndex = 1
        '
        'txt_ymaxB
        '
        Me.txt_ymaxB.Location = New System.Drawing.Point(327, 269)
        Me.txt_ymaxB.Name = "txt_ymaxB"
        Me.txt_ymaxB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymaxB.TabIndex = 1
        '
        'txt_ymaxA
        '
        Me.txt_ymaxA.Location = New System.Drawing.Point(73, 269)
        Me.txt_ymaxA.Name = "txt_ymaxA"
        Me.txt_ymaxA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymaxA.TabIndex = 1
        '
        'txt_chiZB_OGG
        '
        Me.txt_chiZB_OGG.Location = New System.Drawing.Point(1028, 600)
        Me.txt_chiZB_OGG.Name = "txt_chiZB_OGG"
        Me.txt_chiZB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_chiZB_OGG.TabIndex = 1
        '
        'txt_chiZA_OGG
        '
        Me.txt_chiZA_OGG.Location = New System.Drawing.Point(774, 600)
        Me.txt_chiZA_OGG.Name = "txt_chiZA_OGG"
        Me.txt_chiZA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_chiZA_OGG.TabIndex = 1
        '
        'txt_chiZB
        '
        Me.txt_chiZB.Location = New System.Drawing.Point(327, 604)
        Me.txt_chiZB.Name = "txt_chiZB"
        Me.txt_chiZB.Size = New System.Drawing.Size(248, 20)
        Me.txt_chiZB.TabIndex = 1
        '
        'txt_chiZA
        '
        Me.txt_chiZA.Location = New System.Drawing.Point(73, 604)
        Me.txt_chiZA.Name = "txt_chiZA"
        Me.txt_chiZA.Size = New System.Drawing.Size(248, 20)
        Me.txt_chiZA.TabIndex = 1
        '
        'txt_epsZB_OGG
        '
        Me.txt_epsZB_OGG.Location = New System.Drawing.Point(1028, 574)
        Me.txt_epsZB_OGG.Name = "txt_epsZB_OGG"
        Me.txt_epsZB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_epsZB_OGG.TabIndex = 1
        '
        'txt_epsZA_OGG
        '
        Me.txt_epsZA_OGG.Location = New System.Drawing.Point(774, 574)
        Me.txt_epsZA_OGG.Name = "txt_epsZA_OGG"
        Me.txt_epsZA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_epsZA_OGG.TabIndex = 1
        '
        'txt_epsZB
        '
        Me.txt_epsZB.Location = New System.Drawing.Point(327, 578)
        Me.txt_epsZB.Name = "txt_epsZB"
        Me.txt_epsZB.Size = New System.Drawing.Size(248, 20)
        Me.txt_epsZB.TabIndex = 1
        '
        'txt_epsZA
        '
        Me.txt_epsZA.Location = New System.Drawing.Point(73, 578)
        Me.txt_epsZA.Name = "txt_epsZA"
        Me.txt_epsZA.Size = New System.Drawing.Size(248, 20)
        Me.txt_epsZA.TabIndex = 1
        '
        'txt_ZB_OGG
        '
        Me.txt_ZB_OGG.Location = New System.Drawing.Point(1028, 548)
        Me.txt_ZB_OGG.Name = "txt_ZB_OGG"
        Me.txt_ZB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ZB_OGG.TabIndex = 1
        '
        'txt_ZA_OGG
        '
        Me.txt_ZA_OGG.Location = New System.Drawing.Point(774, 548)
        Me.txt_ZA_OGG.Name = "txt_ZA_OGG"
        Me.txt_ZA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ZA_OGG.TabIndex = 1
        '
        'txt_ZB
        '
        Me.txt_ZB.Location = New System.Drawing.Point(327, 552)
        Me.txt_ZB.Name = "txt_ZB"
        Me.txt_ZB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ZB.TabIndex = 1
        '
        'txt_ZA
        '
        Me.txt_ZA.Location = New System.Drawing.Point(73, 552)
        Me.txt_ZA.Name = "txt_ZA"
        Me.txt_ZA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ZA.TabIndex = 1
        '
        'txt_Z2B_OGG
        '
        Me.txt_Z2B_OGG.Location = New System.Drawing.Point(1028, 493)
        Me.txt_Z2B_OGG.Name = "txt_Z2B_OGG"
        Me.txt_Z2B_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z2B_OGG.TabIndex = 1
        '
        'txt_Z2A_OGG
        '
        Me.txt_Z2A_OGG.Location = New System.Drawing.Point(774, 493)
        Me.txt_Z2A_OGG.Name = "txt_Z2A_OGG"
        Me.txt_Z2A_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z2A_OGG.TabIndex = 1
        '
        'txt_Z2B
        '
        Me.txt_Z2B.Location = New System.Drawing.Point(327, 497)
        Me.txt_Z2B.Name = "txt_Z2B"
        Me.txt_Z2B.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z2B.TabIndex = 1
        '
        'txt_Z2A
        '
        Me.txt_Z2A.Location = New System.Drawing.Point(73, 497)
        Me.txt_Z2A.Name = "txt_Z2A"
        Me.txt_Z2A.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z2A.TabIndex = 1
        '
        'txt_ymax_limB_OGG
        '
        Me.txt_ymax_limB_OGG.Location = New System.Drawing.Point(1028, 212)
        Me.txt_ymax_limB_OGG.Name = "txt_ymax_limB_OGG"
        Me.txt_ymax_limB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymax_limB_OGG.TabIndex = 1
        '
        'txt_ymax_limA_OGG
        '
        Me.txt_ymax_limA_OGG.Location = New System.Drawing.Point(774, 212)
        Me.txt_ymax_limA_OGG.Name = "txt_ymax_limA_OGG"
        Me.txt_ymax_limA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymax_limA_OGG.TabIndex = 1
        '
        'txt_ymax_limB
        '
        Me.txt_ymax_limB.Location = New System.Drawing.Point(327, 216)
        Me.txt_ymax_limB.Name = "txt_ymax_limB"
        Me.txt_ymax_limB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymax_limB.TabIndex = 1
        '
        'txt_ymax_limA
        '
        Me.txt_ymax_limA.Location = New System.Drawing.Point(73, 216)
        Me.txt_ymax_limA.Name = "txt_ymax_limA"
        Me.txt_ymax_limA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymax_limA.TabIndex = 1
        '
        'txt_Z1B_OGG
        '
        Me.txt_Z1B_OGG.Location = New System.Drawing.Point(1028, 467)
        Me.txt_Z1B_OGG.Name = "txt_Z1B_OGG"
        Me.txt_Z1B_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z1B_OGG.TabIndex = 1
        '
        'txt_Z1A_OGG
        '
        Me.txt_Z1A_OGG.Location = New System.Drawing.Point(774, 467)
        Me.txt_Z1A_OGG.Name = "txt_Z1A_OGG"
        Me.txt_Z1A_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z1A_OGG.TabIndex = 1
        '
        'txt_Z1B
        '
        Me.txt_Z1B.Location = New System.Drawing.Point(327, 471)
        Me.txt_Z1B.Name = "txt_Z1B"
        Me.txt_Z1B.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z1B.TabIndex = 1
        '
        'txt_Z1A
        '
        Me.txt_Z1A.Location = New System.Drawing.Point(73, 471)
        Me.txt_Z1A.Name = "txt_Z1A"
        Me.txt_Z1A.Size = New System.Drawing.Size(248, 20)
        Me.txt_Z1A.TabIndex = 1
        '
        'txt_ymin_limB_OGG
        '
        Me.txt_ymin_limB_OGG.Location = New System.Drawing.Point(1028, 186)
        Me.txt_ymin_limB_OGG.Name = "txt_ymin_limB_OGG"
        Me.txt_ymin_limB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymin_limB_OGG.TabIndex = 1
        '
        'txt_ymin_limA_OGG
        '
        Me.txt_ymin_limA_OGG.Location = New System.Drawing.Point(774, 186)
        Me.txt_ymin_limA_OGG.Name = "txt_ymin_limA_OGG"
        Me.txt_ymin_limA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymin_limA_OGG.TabIndex = 1
        '
        'txt_ymin_limB
        '
        Me.txt_ymin_limB.Location = New System.Drawing.Point(327, 190)
        Me.txt_ymin_limB.Name = "txt_ymin_limB"
        Me.txt_ymin_limB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymin_limB.TabIndex = 1
        '
        'txt_ymin_limA
        '
        Me.txt_ymin_limA.Location = New System.Drawing.Point(73, 190)
        Me.txt_ymin_limA.Name = "txt_ymin_limA"
        Me.txt_ymin_limA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ymin_limA.TabIndex = 1
        '
        'txt_hpB_OGG
        '
        Me.txt_hpB_OGG.Location = New System.Drawing.Point(1028, 443)
        Me.txt_hpB_OGG.Name = "txt_hpB_OGG"
        Me.txt_hpB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_hpB_OGG.TabIndex = 1
        '
        'txt_hpA_OGG
        '
        Me.txt_hpA_OGG.Location = New System.Drawing.Point(774, 443)
        Me.txt_hpA_OGG.Name = "txt_hpA_OGG"
        Me.txt_hpA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_hpA_OGG.TabIndex = 1
        '
        'txt_hpB
        '
        Me.txt_hpB.Location = New System.Drawing.Point(327, 447)
        Me.txt_hpB.Name = "txt_hpB"
        Me.txt_hpB.Size = New System.Drawing.Size(248, 20)
        Me.txt_hpB.TabIndex = 1
        '
        'txt_hpA
        '
        Me.txt_hpA.Location = New System.Drawing.Point(73, 447)
        Me.txt_hpA.Name = "txt_hpA"
        Me.txt_hpA.Size = New System.Drawing.Size(248, 20)
        Me.txt_hpA.TabIndex = 1
        '
        'txt_etU_limB_OGG
        '
        Me.txt_etU_limB_OGG.Location = New System.Drawing.Point(1028, 162)
        Me.txt_etU_limB_OGG.Name = "txt_etU_limB_OGG"
        Me.txt_etU_limB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_etU_limB_OGG.TabIndex = 1
        '
        'txt_etU_limA_OGG
        '
        Me.txt_etU_limA_OGG.Location = New System.Drawing.Point(774, 162)
        Me.txt_etU_limA_OGG.Name = "txt_etU_limA_OGG"
        Me.txt_etU_limA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_etU_limA_OGG.TabIndex = 1
        '
        'txt_etU_limB
        '
        Me.txt_etU_limB.Location = New System.Drawing.Point(327, 166)
        Me.txt_etU_limB.Name = "txt_etU_limB"
        Me.txt_etU_limB.Size = New System.Drawing.Size(248, 20)
        Me.txt_etU_limB.TabIndex = 1
        '
        'txt_etU_limA
        '
        Me.txt_etU_limA.Location = New System.Drawing.Point(73, 166)
        Me.txt_etU_limA.Name = "txt_etU_limA"
        Me.txt_etU_limA.Size = New System.Drawing.Size(248, 20)
        Me.txt_etU_limA.TabIndex = 1
        '
        'txt_d1B_OGG
        '
        Me.txt_d1B_OGG.Location = New System.Drawing.Point(1028, 416)
        Me.txt_d1B_OGG.Name = "txt_d1B_OGG"
        Me.txt_d1B_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_d1B_OGG.TabIndex = 1
        '
        'txt_d1A_OGG
        '
        Me.txt_d1A_OGG.Location = New System.Drawing.Point(774, 416)
        Me.txt_d1A_OGG.Name = "txt_d1A_OGG"
        Me.txt_d1A_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_d1A_OGG.TabIndex = 1
        '
        'txt_d1B
        '
        Me.txt_d1B.Location = New System.Drawing.Point(327, 420)
        Me.txt_d1B.Name = "txt_d1B"
        Me.txt_d1B.Size = New System.Drawing.Size(248, 20)
        Me.txt_d1B.TabIndex = 1
        '
        'txt_d1A
        '
        Me.txt_d1A.Location = New System.Drawing.Point(73, 420)
        Me.txt_d1A.Name = "txt_d1A"
        Me.txt_d1A.Size = New System.Drawing.Size(248, 20)
        Me.txt_d1A.TabIndex = 1
        '
        'txt_ecU_limB_OGG
        '
        Me.txt_ecU_limB_OGG.Location = New System.Drawing.Point(1028, 135)
        Me.txt_ecU_limB_OGG.Name = "txt_ecU_limB_OGG"
        Me.txt_ecU_limB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ecU_limB_OGG.TabIndex = 1
        '
        'txt_ecU_limA_OGG
        '
        Me.txt_ecU_limA_OGG.Location = New System.Drawing.Point(774, 135)
        Me.txt_ecU_limA_OGG.Name = "txt_ecU_limA_OGG"
        Me.txt_ecU_limA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ecU_limA_OGG.TabIndex = 1
        '
        'txt_ecU_limB
        '
        Me.txt_ecU_limB.Location = New System.Drawing.Point(327, 139)
        Me.txt_ecU_limB.Name = "txt_ecU_limB"
        Me.txt_ecU_limB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ecU_limB.TabIndex = 1
        '
        'txt_ecU_limA
        '
        Me.txt_ecU_limA.Location = New System.Drawing.Point(73, 139)
        Me.txt_ecU_limA.Name = "txt_ecU_limA"
        Me.txt_ecU_limA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ecU_limA.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(732, 603)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "chi Z"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(34, 607)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "chi Z"
        '
        'txt_eB_OGG
        '
        Me.txt_eB_OGG.Location = New System.Drawing.Point(1028, 364)
        Me.txt_eB_OGG.Name = "txt_eB_OGG"
        Me.txt_eB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_eB_OGG.TabIndex = 1
        '
        'txt_eA_OGG
        '
        Me.txt_eA_OGG.Location = New System.Drawing.Point(774, 364)
        Me.txt_eA_OGG.Name = "txt_eA_OGG"
        Me.txt_eA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_eA_OGG.TabIndex = 1
        '
        'txt_fB_OGG
        '
        Me.txt_fB_OGG.Location = New System.Drawing.Point(1028, 390)
        Me.txt_fB_OGG.Name = "txt_fB_OGG"
        Me.txt_fB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_fB_OGG.TabIndex = 1
        '
        'txt_fA_OGG
        '
        Me.txt_fA_OGG.Location = New System.Drawing.Point(774, 390)
        Me.txt_fA_OGG.Name = "txt_fA_OGG"
        Me.txt_fA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_fA_OGG.TabIndex = 1
        '
        'txt_fB
        '
        Me.txt_fB.Location = New System.Drawing.Point(327, 394)
        Me.txt_fB.Name = "txt_fB"
        Me.txt_fB.Size = New System.Drawing.Size(248, 20)
        Me.txt_fB.TabIndex = 1
        '
        'txt_fA
        '
        Me.txt_fA.Location = New System.Drawing.Point(73, 394)
        Me.txt_fA.Name = "txt_fA"
        Me.txt_fA.Size = New System.Drawing.Size(248, 20)
        Me.txt_fA.TabIndex = 1
        '
        'txt_eB
        '
        Me.txt_eB.Location = New System.Drawing.Point(327, 368)
        Me.txt_eB.Name = "txt_eB"
        Me.txt_eB.Size = New System.Drawing.Size(248, 20)
        Me.txt_eB.TabIndex = 1
        '
        'txt_eA
        '
        Me.txt_eA.Location = New System.Drawing.Point(73, 368)
        Me.txt_eA.Name = "txt_eA"
        Me.txt_eA.Size = New System.Drawing.Size(248, 20)
        Me.txt_eA.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(732, 577)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "eps Z"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(34, 581)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "eps Z"
        '
        'txt_ec2_limB_OGG
        '
        Me.txt_ec2_limB_OGG.Location = New System.Drawing.Point(1028, 109)
        Me.txt_ec2_limB_OGG.Name = "txt_ec2_limB_OGG"
        Me.txt_ec2_limB_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ec2_limB_OGG.TabIndex = 1
        '
        'txt_ec2_limA_OGG
        '
        Me.txt_ec2_limA_OGG.Location = New System.Drawing.Point(774, 109)
        Me.txt_ec2_limA_OGG.Name = "txt_ec2_limA_OGG"
        Me.txt_ec2_limA_OGG.Size = New System.Drawing.Size(248, 20)
        Me.txt_ec2_limA_OGG.TabIndex = 1
        '
        'txt_ec2_limB
        '
        Me.txt_ec2_limB.Location = New System.Drawing.Point(327, 113)
        Me.txt_ec2_limB.Name = "txt_ec2_limB"
        Me.txt_ec2_limB.Size = New System.Drawing.Size(248, 20)
        Me.txt_ec2_limB.TabIndex = 1
        '
        'txt_ec2_limA
        '
        Me.txt_ec2_limA.Location = New System.Drawing.Point(73, 113)
        Me.txt_ec2_limA.Name = "txt_ec2_limA"
        Me.txt_ec2_limA.Size = New System.Drawing.Size(248, 20)
        Me.txt_ec2_limA.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(742, 551)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Z"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(44, 555)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Z"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(732, 318)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "YG"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 322)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "YG"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(742, 496)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Z2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(44, 500)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Z2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(732, 293)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Ymin"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 297)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Ymin"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(742, 470)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Z1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(44, 474)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Z1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(714, 215)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "ymax_limite"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "ySmax"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(742, 446)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "hp"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(44, 450)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "hp"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(714, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "ymin_limite"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "ySmin"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(742, 419)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "d1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(44, 423)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "d1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(714, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "etu_limite"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(745, 393)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "f"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "esu"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(44, 397)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "f"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(742, 367)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "e"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(44, 371)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "e"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1021, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "OGGETTI"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(714, 138)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "ecu_limite"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(376, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 16)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Calcolo Chi G"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "ecu"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(122, 80)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(115, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Calcolo Espilon G"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(284, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(143, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "PROCEDURALE"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(714, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "ec2_limite"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "ec2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(732, 268)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Ymax"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ymax"
        '
        'frmControllo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1415, 737)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmControllo"
        Me.Text = "Controllo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents txt_ymax_limA As Windows.Forms.TextBox
    Friend WithEvents txt_ymin_limA As Windows.Forms.TextBox
    Friend WithEvents txt_etU_limA As Windows.Forms.TextBox
    Friend WithEvents txt_ecU_limA As Windows.Forms.TextBox
    Friend WithEvents txt_ec2_limA As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents txt_yGA As Windows.Forms.TextBox
    Friend WithEvents txt_yminA As Windows.Forms.TextBox
    Friend WithEvents txt_ymaxA As Windows.Forms.TextBox
    Friend WithEvents txt_Z2A As Windows.Forms.TextBox
    Friend WithEvents txt_Z1A As Windows.Forms.TextBox
    Friend WithEvents txt_hpA As Windows.Forms.TextBox
    Friend WithEvents txt_d1A As Windows.Forms.TextBox
    Friend WithEvents txt_eA As Windows.Forms.TextBox
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents txt_ZA As Windows.Forms.TextBox
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents txt_yGA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_yminA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymaxA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_chiZA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_chiZA As Windows.Forms.TextBox
    Friend WithEvents txt_epsZA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_epsZA As Windows.Forms.TextBox
    Friend WithEvents txt_ZA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_Z2A_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymax_limA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_Z1A_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymin_limA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_hpA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_etU_limA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_d1A_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ecU_limA_OGG As Windows.Forms.TextBox
    Friend WithEvents Label16 As Windows.Forms.Label
    Friend WithEvents txt_eA_OGG As Windows.Forms.TextBox
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents txt_ec2_limA_OGG As Windows.Forms.TextBox
    Friend WithEvents Label18 As Windows.Forms.Label
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents Label23 As Windows.Forms.Label
    Friend WithEvents Label22 As Windows.Forms.Label
    Friend WithEvents Label21 As Windows.Forms.Label
    Friend WithEvents Label20 As Windows.Forms.Label
    Friend WithEvents Label19 As Windows.Forms.Label
    Friend WithEvents Label34 As Windows.Forms.Label
    Friend WithEvents Label33 As Windows.Forms.Label
    Friend WithEvents Label32 As Windows.Forms.Label
    Friend WithEvents Label31 As Windows.Forms.Label
    Friend WithEvents Label30 As Windows.Forms.Label
    Friend WithEvents Label29 As Windows.Forms.Label
    Friend WithEvents Label28 As Windows.Forms.Label
    Friend WithEvents Label27 As Windows.Forms.Label
    Friend WithEvents Label26 As Windows.Forms.Label
    Friend WithEvents Label25 As Windows.Forms.Label
    Friend WithEvents Label24 As Windows.Forms.Label
    Friend WithEvents txt_fA_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_fA As Windows.Forms.TextBox
    Friend WithEvents Label36 As Windows.Forms.Label
    Friend WithEvents Label35 As Windows.Forms.Label
    Friend WithEvents Label37 As Windows.Forms.Label
    Friend WithEvents txt_yGB As Windows.Forms.TextBox
    Friend WithEvents txt_yminB As Windows.Forms.TextBox
    Friend WithEvents txt_ymaxB As Windows.Forms.TextBox
    Friend WithEvents txt_chiZB As Windows.Forms.TextBox
    Friend WithEvents txt_epsZB As Windows.Forms.TextBox
    Friend WithEvents txt_ZB As Windows.Forms.TextBox
    Friend WithEvents txt_Z2B As Windows.Forms.TextBox
    Friend WithEvents txt_ymax_limB As Windows.Forms.TextBox
    Friend WithEvents txt_Z1B As Windows.Forms.TextBox
    Friend WithEvents txt_ymin_limB As Windows.Forms.TextBox
    Friend WithEvents txt_hpB As Windows.Forms.TextBox
    Friend WithEvents txt_etU_limB As Windows.Forms.TextBox
    Friend WithEvents txt_d1B As Windows.Forms.TextBox
    Friend WithEvents txt_ecU_limB As Windows.Forms.TextBox
    Friend WithEvents txt_fB As Windows.Forms.TextBox
    Friend WithEvents txt_eB As Windows.Forms.TextBox
    Friend WithEvents txt_ec2_limB As Windows.Forms.TextBox
    Friend WithEvents Label38 As Windows.Forms.Label
    Friend WithEvents txt_yGB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_yminB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymaxB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_chiZB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_epsZB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ZB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_Z2B_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymax_limB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_Z1B_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ymin_limB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_hpB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_etU_limB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_d1B_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ecU_limB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_eB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_fB_OGG As Windows.Forms.TextBox
    Friend WithEvents txt_ec2_limB_OGG As Windows.Forms.TextBox
End Class
