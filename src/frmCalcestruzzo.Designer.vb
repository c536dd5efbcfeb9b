<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCalcestruzzo
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.grbResistenze = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtfck = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtfcm = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtftk = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.grbCoefficienti = New System.Windows.Forms.GroupBox()
        Me.Chk1 = New System.Windows.Forms.CheckBox()
        Me.txtAlfaCC = New System.Windows.Forms.TextBox()
        Me.Chk2 = New System.Windows.Forms.CheckBox()
        Me.txtGammaC = New System.Windows.Forms.TextBox()
        Me.Chk3 = New System.Windows.Forms.CheckBox()
        Me.txtGammaT = New System.Windows.Forms.TextBox()
        Me.ChkFC = New System.Windows.Forms.CheckBox()
        Me.txtFC = New System.Windows.Forms.TextBox()
        Me.grbDeformazioni = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtec2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtecU = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtetU = New System.Windows.Forms.TextBox()
        Me.chkEscludiTrazione = New System.Windows.Forms.CheckBox()
        Me.grbLivelloConoscenza = New System.Windows.Forms.GroupBox()
        Me.rdbLC1 = New System.Windows.Forms.RadioButton()
        Me.rdbLC2 = New System.Windows.Forms.RadioButton()
        Me.rdbLC3 = New System.Windows.Forms.RadioButton()
        Me.grbProgetto = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtfcd = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtftd = New System.Windows.Forms.TextBox()
        Me.btnConferma = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbResistenze.SuspendLayout()
        Me.grbCoefficienti.SuspendLayout()
        Me.grbDeformazioni.SuspendLayout()
        Me.grbLivelloConoscenza.SuspendLayout()
        Me.grbProgetto.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(69, 11)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(212, 23)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Calcestruzzo Esistente"
        '
        'grbResistenze
        '
        Me.grbResistenze.Controls.Add(Me.txtE)
        Me.grbResistenze.Controls.Add(Me.Label4)
        Me.grbResistenze.Controls.Add(Me.txtftk)
        Me.grbResistenze.Controls.Add(Me.Label3)
        Me.grbResistenze.Controls.Add(Me.txtfcm)
        Me.grbResistenze.Controls.Add(Me.Label2)
        Me.grbResistenze.Controls.Add(Me.txtfck)
        Me.grbResistenze.Controls.Add(Me.Label1)
        Me.grbResistenze.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbResistenze.Location = New System.Drawing.Point(12, 52)
        Me.grbResistenze.Name = "grbResistenze"
        Me.grbResistenze.Size = New System.Drawing.Size(265, 165)
        Me.grbResistenze.TabIndex = 2
        Me.grbResistenze.TabStop = False
        Me.grbResistenze.Text = " Resistenze caratteristiche "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "fck [MPa] :"
        '
        'txtfck
        '
        Me.txtfck.Location = New System.Drawing.Point(140, 27)
        Me.txtfck.Name = "txtfck"
        Me.txtfck.Size = New System.Drawing.Size(90, 22)
        Me.txtfck.TabIndex = 1
        Me.txtfck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "fcm [MPa] :"
        '
        'txtfcm
        '
        Me.txtfcm.Location = New System.Drawing.Point(140, 59)
        Me.txtfcm.Name = "txtfcm"
        Me.txtfcm.Size = New System.Drawing.Size(90, 22)
        Me.txtfcm.TabIndex = 3
        Me.txtfcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "ftk [MPa] :"
        '
        'txtftk
        '
        Me.txtftk.Location = New System.Drawing.Point(140, 91)
        Me.txtftk.Name = "txtftk"
        Me.txtftk.Size = New System.Drawing.Size(90, 22)
        Me.txtftk.TabIndex = 5
        Me.txtftk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "E [MPa] :"
        '
        'txtE
        '
        Me.txtE.Location = New System.Drawing.Point(140, 123)
        Me.txtE.Name = "txtE"
        Me.txtE.Size = New System.Drawing.Size(90, 22)
        Me.txtE.TabIndex = 7
        Me.txtE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbCoefficienti
        '
        Me.grbCoefficienti.Controls.Add(Me.txtFC)
        Me.grbCoefficienti.Controls.Add(Me.ChkFC)
        Me.grbCoefficienti.Controls.Add(Me.txtGammaT)
        Me.grbCoefficienti.Controls.Add(Me.Chk3)
        Me.grbCoefficienti.Controls.Add(Me.txtGammaC)
        Me.grbCoefficienti.Controls.Add(Me.Chk2)
        Me.grbCoefficienti.Controls.Add(Me.txtAlfaCC)
        Me.grbCoefficienti.Controls.Add(Me.Chk1)
        Me.grbCoefficienti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCoefficienti.Location = New System.Drawing.Point(290, 52)
        Me.grbCoefficienti.Name = "grbCoefficienti"
        Me.grbCoefficienti.Size = New System.Drawing.Size(258, 165)
        Me.grbCoefficienti.TabIndex = 3
        Me.grbCoefficienti.TabStop = False
        Me.grbCoefficienti.Text = " Coefficienti "
        '
        'Chk1
        '
        Me.Chk1.AutoSize = True
        Me.Chk1.Location = New System.Drawing.Point(15, 30)
        Me.Chk1.Name = "Chk1"
        Me.Chk1.Size = New System.Drawing.Size(100, 20)
        Me.Chk1.TabIndex = 0
        Me.Chk1.Text = "αcc :"
        Me.Chk1.UseVisualStyleBackColor = True
        '
        'txtAlfaCC
        '
        Me.txtAlfaCC.Location = New System.Drawing.Point(140, 27)
        Me.txtAlfaCC.Name = "txtAlfaCC"
        Me.txtAlfaCC.Size = New System.Drawing.Size(90, 22)
        Me.txtAlfaCC.TabIndex = 1
        Me.txtAlfaCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chk2
        '
        Me.Chk2.AutoSize = True
        Me.Chk2.Location = New System.Drawing.Point(15, 62)
        Me.Chk2.Name = "Chk2"
        Me.Chk2.Size = New System.Drawing.Size(100, 20)
        Me.Chk2.TabIndex = 2
        Me.Chk2.Text = "γc :"
        Me.Chk2.UseVisualStyleBackColor = True
        '
        'txtGammaC
        '
        Me.txtGammaC.Location = New System.Drawing.Point(140, 59)
        Me.txtGammaC.Name = "txtGammaC"
        Me.txtGammaC.Size = New System.Drawing.Size(90, 22)
        Me.txtGammaC.TabIndex = 3
        Me.txtGammaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chk3
        '
        Me.Chk3.AutoSize = True
        Me.Chk3.Location = New System.Drawing.Point(15, 94)
        Me.Chk3.Name = "Chk3"
        Me.Chk3.Size = New System.Drawing.Size(100, 20)
        Me.Chk3.TabIndex = 4
        Me.Chk3.Text = "γt :"
        Me.Chk3.UseVisualStyleBackColor = True
        '
        'txtGammaT
        '
        Me.txtGammaT.Location = New System.Drawing.Point(140, 91)
        Me.txtGammaT.Name = "txtGammaT"
        Me.txtGammaT.Size = New System.Drawing.Size(90, 22)
        Me.txtGammaT.TabIndex = 5
        Me.txtGammaT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkFC
        '
        Me.ChkFC.AutoSize = True
        Me.ChkFC.Location = New System.Drawing.Point(15, 126)
        Me.ChkFC.Name = "ChkFC"
        Me.ChkFC.Size = New System.Drawing.Size(100, 20)
        Me.ChkFC.TabIndex = 6
        Me.ChkFC.Text = "FC :"
        Me.ChkFC.UseVisualStyleBackColor = True
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(140, 123)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(90, 22)
        Me.txtFC.TabIndex = 7
        Me.txtFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbDeformazioni
        '
        Me.grbDeformazioni.Controls.Add(Me.chkEscludiTrazione)
        Me.grbDeformazioni.Controls.Add(Me.txtetU)
        Me.grbDeformazioni.Controls.Add(Me.Label7)
        Me.grbDeformazioni.Controls.Add(Me.txtecU)
        Me.grbDeformazioni.Controls.Add(Me.Label6)
        Me.grbDeformazioni.Controls.Add(Me.txtec2)
        Me.grbDeformazioni.Controls.Add(Me.Label5)
        Me.grbDeformazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeformazioni.Location = New System.Drawing.Point(12, 225)
        Me.grbDeformazioni.Name = "grbDeformazioni"
        Me.grbDeformazioni.Size = New System.Drawing.Size(265, 160)
        Me.grbDeformazioni.TabIndex = 4
        Me.grbDeformazioni.TabStop = False
        Me.grbDeformazioni.Text = " Deformazioni "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "εc2 [ - ] :"
        '
        'txtec2
        '
        Me.txtec2.Location = New System.Drawing.Point(140, 27)
        Me.txtec2.Name = "txtec2"
        Me.txtec2.Size = New System.Drawing.Size(90, 22)
        Me.txtec2.TabIndex = 1
        Me.txtec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "εcU [ - ] :"
        '
        'txtecU
        '
        Me.txtecU.Location = New System.Drawing.Point(140, 59)
        Me.txtecU.Name = "txtecU"
        Me.txtecU.Size = New System.Drawing.Size(90, 22)
        Me.txtecU.TabIndex = 3
        Me.txtecU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "εtU [ - ] :"
        '
        'txtetU
        '
        Me.txtetU.Location = New System.Drawing.Point(140, 91)
        Me.txtetU.Name = "txtetU"
        Me.txtetU.Size = New System.Drawing.Size(90, 22)
        Me.txtetU.TabIndex = 5
        Me.txtetU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkEscludiTrazione
        '
        Me.chkEscludiTrazione.AutoSize = True
        Me.chkEscludiTrazione.Location = New System.Drawing.Point(18, 126)
        Me.chkEscludiTrazione.Name = "chkEscludiTrazione"
        Me.chkEscludiTrazione.Size = New System.Drawing.Size(205, 20)
        Me.chkEscludiTrazione.TabIndex = 6
        Me.chkEscludiTrazione.Text = "Escludi resistenza a trazione"
        Me.chkEscludiTrazione.UseVisualStyleBackColor = True
        '
        'grbLivelloConoscenza
        '
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC3)
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC2)
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC1)
        Me.grbLivelloConoscenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLivelloConoscenza.Location = New System.Drawing.Point(290, 225)
        Me.grbLivelloConoscenza.Name = "grbLivelloConoscenza"
        Me.grbLivelloConoscenza.Size = New System.Drawing.Size(258, 60)
        Me.grbLivelloConoscenza.TabIndex = 5
        Me.grbLivelloConoscenza.TabStop = False
        Me.grbLivelloConoscenza.Text = " Livello di conoscenza "
        '
        'rdbLC1
        '
        Me.rdbLC1.AutoSize = True
        Me.rdbLC1.Location = New System.Drawing.Point(20, 25)
        Me.rdbLC1.Name = "rdbLC1"
        Me.rdbLC1.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC1.TabIndex = 0
        Me.rdbLC1.Text = "LC1"
        Me.rdbLC1.UseVisualStyleBackColor = True
        '
        'rdbLC2
        '
        Me.rdbLC2.AutoSize = True
        Me.rdbLC2.Location = New System.Drawing.Point(100, 25)
        Me.rdbLC2.Name = "rdbLC2"
        Me.rdbLC2.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC2.TabIndex = 1
        Me.rdbLC2.Text = "LC2"
        Me.rdbLC2.UseVisualStyleBackColor = True
        '
        'rdbLC3
        '
        Me.rdbLC3.AutoSize = True
        Me.rdbLC3.Location = New System.Drawing.Point(180, 25)
        Me.rdbLC3.Name = "rdbLC3"
        Me.rdbLC3.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC3.TabIndex = 2
        Me.rdbLC3.Text = "LC3"
        Me.rdbLC3.UseVisualStyleBackColor = True
        '
        'grbProgetto
        '
        Me.grbProgetto.Controls.Add(Me.txtftd)
        Me.grbProgetto.Controls.Add(Me.Label9)
        Me.grbProgetto.Controls.Add(Me.txtfcd)
        Me.grbProgetto.Controls.Add(Me.Label8)
        Me.grbProgetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbProgetto.Location = New System.Drawing.Point(290, 293)
        Me.grbProgetto.Name = "grbProgetto"
        Me.grbProgetto.Size = New System.Drawing.Size(258, 92)
        Me.grbProgetto.TabIndex = 6
        Me.grbProgetto.TabStop = False
        Me.grbProgetto.Text = " Valori di calcolo "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "fcd [MPa] :"
        '
        'txtfcd
        '
        Me.txtfcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcd.Location = New System.Drawing.Point(140, 27)
        Me.txtfcd.Name = "txtfcd"
        Me.txtfcd.ReadOnly = True
        Me.txtfcd.Size = New System.Drawing.Size(90, 22)
        Me.txtfcd.TabIndex = 1
        Me.txtfcd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "ftd [MPa] :"
        '
        'txtftd
        '
        Me.txtftd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftd.Location = New System.Drawing.Point(140, 59)
        Me.txtftd.Name = "txtftd"
        Me.txtftd.ReadOnly = True
        Me.txtftd.Size = New System.Drawing.Size(90, 22)
        Me.txtftd.TabIndex = 3
        Me.txtftd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(454, 393)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 7
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'frmCalcestruzzo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(560, 430)
        Me.Controls.Add(Me.btnConferma)
        Me.Controls.Add(Me.grbProgetto)
        Me.Controls.Add(Me.grbLivelloConoscenza)
        Me.Controls.Add(Me.grbDeformazioni)
        Me.Controls.Add(Me.grbCoefficienti)
        Me.Controls.Add(Me.grbResistenze)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label40)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(576, 469)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(576, 469)
        Me.Name = "frmCalcestruzzo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbResistenze.ResumeLayout(False)
        Me.grbResistenze.PerformLayout()
        Me.grbCoefficienti.ResumeLayout(False)
        Me.grbCoefficienti.PerformLayout()
        Me.grbDeformazioni.ResumeLayout(False)
        Me.grbDeformazioni.PerformLayout()
        Me.grbLivelloConoscenza.ResumeLayout(False)
        Me.grbLivelloConoscenza.PerformLayout()
        Me.grbProgetto.ResumeLayout(False)
        Me.grbProgetto.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label40 As Label
    Friend WithEvents grbResistenze As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtfck As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtfcm As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtftk As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtE As TextBox
    Friend WithEvents grbCoefficienti As GroupBox
    Friend WithEvents Chk1 As CheckBox
    Friend WithEvents txtAlfaCC As TextBox
    Friend WithEvents Chk2 As CheckBox
    Friend WithEvents txtGammaC As TextBox
    Friend WithEvents Chk3 As CheckBox
    Friend WithEvents txtGammaT As TextBox
    Friend WithEvents ChkFC As CheckBox
    Friend WithEvents txtFC As TextBox
    Friend WithEvents grbDeformazioni As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtec2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtecU As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtetU As TextBox
    Friend WithEvents chkEscludiTrazione As CheckBox
    Friend WithEvents grbLivelloConoscenza As GroupBox
    Friend WithEvents rdbLC1 As RadioButton
    Friend WithEvents rdbLC2 As RadioButton
    Friend WithEvents rdbLC3 As RadioButton
    Friend WithEvents grbProgetto As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtfcd As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtftd As TextBox
    Friend WithEvents btnConferma As Button
End Class
