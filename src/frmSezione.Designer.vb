<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSezione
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
    'Può essere modificata in modalità Progettazione.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.grbTipo = New System.Windows.Forms.GroupBox()
        Me.grbDimensioni = New System.Windows.Forms.GroupBox()
        Me.lblDescrizione = New System.Windows.Forms.Label()
        Me.btnConferma = New System.Windows.Forms.Button()
        Me.lblB1 = New System.Windows.Forms.Label()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.lblmmB1 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.lblmmB2 = New System.Windows.Forms.Label()
        Me.lblB3 = New System.Windows.Forms.Label()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.lblmmB3 = New System.Windows.Forms.Label()
        Me.lblH1 = New System.Windows.Forms.Label()
        Me.txtH1 = New System.Windows.Forms.TextBox()
        Me.lblmmH1 = New System.Windows.Forms.Label()
        Me.lblH2 = New System.Windows.Forms.Label()
        Me.txtH2 = New System.Windows.Forms.TextBox()
        Me.lblmmH2 = New System.Windows.Forms.Label()
        Me.lblH3 = New System.Windows.Forms.Label()
        Me.txtH3 = New System.Windows.Forms.TextBox()
        Me.lblmmH3 = New System.Windows.Forms.Label()
        Me.lblDiametro1 = New System.Windows.Forms.Label()
        Me.txtDiametro1 = New System.Windows.Forms.TextBox()
        Me.lblmmDiametro1 = New System.Windows.Forms.Label()
        Me.lblDiametro2 = New System.Windows.Forms.Label()
        Me.txtDiametro2 = New System.Windows.Forms.TextBox()
        Me.lblmmDiametro2 = New System.Windows.Forms.Label()
        Me.lblNumeroVertici = New System.Windows.Forms.Label()
        Me.txtNumeroVertici = New System.Windows.Forms.TextBox()
        Me.rdbRettangolarePiena = New System.Windows.Forms.RadioButton()
        Me.rdbRettangolareCava = New System.Windows.Forms.RadioButton()
        Me.rdbCircolarePiena = New System.Windows.Forms.RadioButton()
        Me.rdbCircolareCava = New System.Windows.Forms.RadioButton()
        Me.rdbT = New System.Windows.Forms.RadioButton()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTipo.SuspendLayout()
        Me.grbDimensioni.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(69, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(214, 23)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Geometria della Sezione"
        '
        'grbTipo
        '
        Me.grbTipo.Controls.Add(Me.rdbRettangolarePiena)
        Me.grbTipo.Controls.Add(Me.rdbRettangolareCava)
        Me.grbTipo.Controls.Add(Me.rdbCircolarePiena)
        Me.grbTipo.Controls.Add(Me.rdbCircolareCava)
        Me.grbTipo.Controls.Add(Me.rdbT)
        Me.grbTipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTipo.Location = New System.Drawing.Point(10, 50)
        Me.grbTipo.Name = "grbTipo"
        Me.grbTipo.Size = New System.Drawing.Size(190, 170)
        Me.grbTipo.TabIndex = 1
        Me.grbTipo.TabStop = False
        Me.grbTipo.Text = " Tipo di sezione "
        '
        'grbDimensioni
        '
        Me.grbDimensioni.Controls.Add(Me.lblB1)
        Me.grbDimensioni.Controls.Add(Me.txtB1)
        Me.grbDimensioni.Controls.Add(Me.lblmmB1)
        Me.grbDimensioni.Controls.Add(Me.lblB2)
        Me.grbDimensioni.Controls.Add(Me.txtB2)
        Me.grbDimensioni.Controls.Add(Me.lblmmB2)
        Me.grbDimensioni.Controls.Add(Me.lblB3)
        Me.grbDimensioni.Controls.Add(Me.txtB3)
        Me.grbDimensioni.Controls.Add(Me.lblmmB3)
        Me.grbDimensioni.Controls.Add(Me.lblH1)
        Me.grbDimensioni.Controls.Add(Me.txtH1)
        Me.grbDimensioni.Controls.Add(Me.lblmmH1)
        Me.grbDimensioni.Controls.Add(Me.lblH2)
        Me.grbDimensioni.Controls.Add(Me.txtH2)
        Me.grbDimensioni.Controls.Add(Me.lblmmH2)
        Me.grbDimensioni.Controls.Add(Me.lblH3)
        Me.grbDimensioni.Controls.Add(Me.txtH3)
        Me.grbDimensioni.Controls.Add(Me.lblmmH3)
        Me.grbDimensioni.Controls.Add(Me.lblDiametro1)
        Me.grbDimensioni.Controls.Add(Me.txtDiametro1)
        Me.grbDimensioni.Controls.Add(Me.lblmmDiametro1)
        Me.grbDimensioni.Controls.Add(Me.lblDiametro2)
        Me.grbDimensioni.Controls.Add(Me.txtDiametro2)
        Me.grbDimensioni.Controls.Add(Me.lblmmDiametro2)
        Me.grbDimensioni.Controls.Add(Me.lblNumeroVertici)
        Me.grbDimensioni.Controls.Add(Me.txtNumeroVertici)
        Me.grbDimensioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDimensioni.Location = New System.Drawing.Point(210, 50)
        Me.grbDimensioni.Name = "grbDimensioni"
        Me.grbDimensioni.Size = New System.Drawing.Size(225, 308)
        Me.grbDimensioni.TabIndex = 2
        Me.grbDimensioni.TabStop = False
        Me.grbDimensioni.Text = " Dimensioni "
        '
        'lblB1
        '
        Me.lblB1.AutoSize = True
        Me.lblB1.Location = New System.Drawing.Point(20, 27)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.TabIndex = 0
        Me.lblB1.Text = "B1:"
        '
        'txtB1
        '
        Me.txtB1.Location = New System.Drawing.Point(100, 24)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(73, 22)
        Me.txtB1.TabIndex = 1
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmB1
        '
        Me.lblmmB1.AutoSize = True
        Me.lblmmB1.Location = New System.Drawing.Point(179, 27)
        Me.lblmmB1.Name = "lblmmB1"
        Me.lblmmB1.TabIndex = 0
        Me.lblmmB1.Text = "mm"
        '
        'lblB2
        '
        Me.lblB2.AutoSize = True
        Me.lblB2.Location = New System.Drawing.Point(20, 58)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.TabIndex = 0
        Me.lblB2.Text = "B2:"
        '
        'txtB2
        '
        Me.txtB2.Location = New System.Drawing.Point(100, 55)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(73, 22)
        Me.txtB2.TabIndex = 2
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmB2
        '
        Me.lblmmB2.AutoSize = True
        Me.lblmmB2.Location = New System.Drawing.Point(179, 58)
        Me.lblmmB2.Name = "lblmmB2"
        Me.lblmmB2.TabIndex = 0
        Me.lblmmB2.Text = "mm"
        '
        'lblB3
        '
        Me.lblB3.AutoSize = True
        Me.lblB3.Location = New System.Drawing.Point(20, 89)
        Me.lblB3.Name = "lblB3"
        Me.lblB3.TabIndex = 0
        Me.lblB3.Text = "B3:"
        '
        'txtB3
        '
        Me.txtB3.Location = New System.Drawing.Point(100, 86)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(73, 22)
        Me.txtB3.TabIndex = 3
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmB3
        '
        Me.lblmmB3.AutoSize = True
        Me.lblmmB3.Location = New System.Drawing.Point(179, 89)
        Me.lblmmB3.Name = "lblmmB3"
        Me.lblmmB3.TabIndex = 0
        Me.lblmmB3.Text = "mm"
        '
        'lblH1
        '
        Me.lblH1.AutoSize = True
        Me.lblH1.Location = New System.Drawing.Point(20, 120)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.TabIndex = 0
        Me.lblH1.Text = "H1:"
        '
        'txtH1
        '
        Me.txtH1.Location = New System.Drawing.Point(100, 117)
        Me.txtH1.Name = "txtH1"
        Me.txtH1.Size = New System.Drawing.Size(73, 22)
        Me.txtH1.TabIndex = 4
        Me.txtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmH1
        '
        Me.lblmmH1.AutoSize = True
        Me.lblmmH1.Location = New System.Drawing.Point(179, 120)
        Me.lblmmH1.Name = "lblmmH1"
        Me.lblmmH1.TabIndex = 0
        Me.lblmmH1.Text = "mm"
        '
        'lblH2
        '
        Me.lblH2.AutoSize = True
        Me.lblH2.Location = New System.Drawing.Point(20, 151)
        Me.lblH2.Name = "lblH2"
        Me.lblH2.TabIndex = 0
        Me.lblH2.Text = "H2:"
        '
        'txtH2
        '
        Me.txtH2.Location = New System.Drawing.Point(100, 148)
        Me.txtH2.Name = "txtH2"
        Me.txtH2.Size = New System.Drawing.Size(73, 22)
        Me.txtH2.TabIndex = 5
        Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmH2
        '
        Me.lblmmH2.AutoSize = True
        Me.lblmmH2.Location = New System.Drawing.Point(179, 151)
        Me.lblmmH2.Name = "lblmmH2"
        Me.lblmmH2.TabIndex = 0
        Me.lblmmH2.Text = "mm"
        '
        'lblH3
        '
        Me.lblH3.AutoSize = True
        Me.lblH3.Location = New System.Drawing.Point(20, 182)
        Me.lblH3.Name = "lblH3"
        Me.lblH3.TabIndex = 0
        Me.lblH3.Text = "H3:"
        '
        'txtH3
        '
        Me.txtH3.Location = New System.Drawing.Point(100, 179)
        Me.txtH3.Name = "txtH3"
        Me.txtH3.Size = New System.Drawing.Size(73, 22)
        Me.txtH3.TabIndex = 6
        Me.txtH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmH3
        '
        Me.lblmmH3.AutoSize = True
        Me.lblmmH3.Location = New System.Drawing.Point(179, 182)
        Me.lblmmH3.Name = "lblmmH3"
        Me.lblmmH3.TabIndex = 0
        Me.lblmmH3.Text = "mm"
        '
        'lblDiametro1
        '
        Me.lblDiametro1.AutoSize = True
        Me.lblDiametro1.Location = New System.Drawing.Point(20, 213)
        Me.lblDiametro1.Name = "lblDiametro1"
        Me.lblDiametro1.TabIndex = 0
        Me.lblDiametro1.Text = "D1:"
        '
        'txtDiametro1
        '
        Me.txtDiametro1.Location = New System.Drawing.Point(100, 210)
        Me.txtDiametro1.Name = "txtDiametro1"
        Me.txtDiametro1.Size = New System.Drawing.Size(73, 22)
        Me.txtDiametro1.TabIndex = 7
        Me.txtDiametro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmDiametro1
        '
        Me.lblmmDiametro1.AutoSize = True
        Me.lblmmDiametro1.Location = New System.Drawing.Point(179, 213)
        Me.lblmmDiametro1.Name = "lblmmDiametro1"
        Me.lblmmDiametro1.TabIndex = 0
        Me.lblmmDiametro1.Text = "mm"
        '
        'lblDiametro2
        '
        Me.lblDiametro2.AutoSize = True
        Me.lblDiametro2.Location = New System.Drawing.Point(20, 244)
        Me.lblDiametro2.Name = "lblDiametro2"
        Me.lblDiametro2.TabIndex = 0
        Me.lblDiametro2.Text = "D2:"
        '
        'txtDiametro2
        '
        Me.txtDiametro2.Location = New System.Drawing.Point(100, 241)
        Me.txtDiametro2.Name = "txtDiametro2"
        Me.txtDiametro2.Size = New System.Drawing.Size(73, 22)
        Me.txtDiametro2.TabIndex = 8
        Me.txtDiametro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmDiametro2
        '
        Me.lblmmDiametro2.AutoSize = True
        Me.lblmmDiametro2.Location = New System.Drawing.Point(179, 244)
        Me.lblmmDiametro2.Name = "lblmmDiametro2"
        Me.lblmmDiametro2.TabIndex = 0
        Me.lblmmDiametro2.Text = "mm"
        '
        'lblNumeroVertici
        '
        Me.lblNumeroVertici.AutoSize = True
        Me.lblNumeroVertici.Location = New System.Drawing.Point(20, 275)
        Me.lblNumeroVertici.Name = "lblNumeroVertici"
        Me.lblNumeroVertici.TabIndex = 0
        Me.lblNumeroVertici.Text = "N° vertici:"
        '
        'txtNumeroVertici
        '
        Me.txtNumeroVertici.Location = New System.Drawing.Point(100, 272)
        Me.txtNumeroVertici.Name = "txtNumeroVertici"
        Me.txtNumeroVertici.Size = New System.Drawing.Size(73, 22)
        Me.txtNumeroVertici.TabIndex = 9
        Me.txtNumeroVertici.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rdbRettangolarePiena
        '
        Me.rdbRettangolarePiena.AutoSize = True
        Me.rdbRettangolarePiena.Location = New System.Drawing.Point(18, 27)
        Me.rdbRettangolarePiena.Name = "rdbRettangolarePiena"
        Me.rdbRettangolarePiena.TabIndex = 0
        Me.rdbRettangolarePiena.Text = "Rettangolare Piena"
        Me.rdbRettangolarePiena.UseVisualStyleBackColor = True
        '
        'rdbRettangolareCava
        '
        Me.rdbRettangolareCava.AutoSize = True
        Me.rdbRettangolareCava.Location = New System.Drawing.Point(18, 55)
        Me.rdbRettangolareCava.Name = "rdbRettangolareCava"
        Me.rdbRettangolareCava.TabIndex = 1
        Me.rdbRettangolareCava.Text = "Rettangolare Cava"
        Me.rdbRettangolareCava.UseVisualStyleBackColor = True
        '
        'rdbCircolarePiena
        '
        Me.rdbCircolarePiena.AutoSize = True
        Me.rdbCircolarePiena.Location = New System.Drawing.Point(18, 83)
        Me.rdbCircolarePiena.Name = "rdbCircolarePiena"
        Me.rdbCircolarePiena.TabIndex = 2
        Me.rdbCircolarePiena.Text = "Circolare Piena"
        Me.rdbCircolarePiena.UseVisualStyleBackColor = True
        '
        'rdbCircolareCava
        '
        Me.rdbCircolareCava.AutoSize = True
        Me.rdbCircolareCava.Location = New System.Drawing.Point(18, 111)
        Me.rdbCircolareCava.Name = "rdbCircolareCava"
        Me.rdbCircolareCava.TabIndex = 3
        Me.rdbCircolareCava.Text = "Circolare Cava"
        Me.rdbCircolareCava.UseVisualStyleBackColor = True
        '
        'rdbT
        '
        Me.rdbT.AutoSize = True
        Me.rdbT.Location = New System.Drawing.Point(18, 139)
        Me.rdbT.Name = "rdbT"
        Me.rdbT.TabIndex = 4
        Me.rdbT.Text = "Sezione a T"
        Me.rdbT.UseVisualStyleBackColor = True
        '
        'lblDescrizione
        '
        Me.lblDescrizione.Location = New System.Drawing.Point(10, 230)
        Me.lblDescrizione.Name = "lblDescrizione"
        Me.lblDescrizione.Size = New System.Drawing.Size(190, 170)
        Me.lblDescrizione.TabIndex = 0
        Me.lblDescrizione.Text = "X"
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(341, 370)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 3
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'frmSezione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(445, 410)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.grbTipo)
        Me.Controls.Add(Me.grbDimensioni)
        Me.Controls.Add(Me.lblDescrizione)
        Me.Controls.Add(Me.btnConferma)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(461, 449)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(461, 449)
        Me.Name = "frmSezione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTipo.ResumeLayout(False)
        Me.grbTipo.PerformLayout()
        Me.grbDimensioni.ResumeLayout(False)
        Me.grbDimensioni.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents grbTipo As GroupBox
    Friend WithEvents grbDimensioni As GroupBox
    Friend WithEvents lblDescrizione As Label
    Friend WithEvents btnConferma As Button
    Friend WithEvents lblB1 As Label
    Friend WithEvents txtB1 As TextBox
    Friend WithEvents lblmmB1 As Label
    Friend WithEvents lblB2 As Label
    Friend WithEvents txtB2 As TextBox
    Friend WithEvents lblmmB2 As Label
    Friend WithEvents lblB3 As Label
    Friend WithEvents txtB3 As TextBox
    Friend WithEvents lblmmB3 As Label
    Friend WithEvents lblH1 As Label
    Friend WithEvents txtH1 As TextBox
    Friend WithEvents lblmmH1 As Label
    Friend WithEvents lblH2 As Label
    Friend WithEvents txtH2 As TextBox
    Friend WithEvents lblmmH2 As Label
    Friend WithEvents lblH3 As Label
    Friend WithEvents txtH3 As TextBox
    Friend WithEvents lblmmH3 As Label
    Friend WithEvents lblDiametro1 As Label
    Friend WithEvents txtDiametro1 As TextBox
    Friend WithEvents lblmmDiametro1 As Label
    Friend WithEvents lblDiametro2 As Label
    Friend WithEvents txtDiametro2 As TextBox
    Friend WithEvents lblmmDiametro2 As Label
    Friend WithEvents lblNumeroVertici As Label
    Friend WithEvents txtNumeroVertici As TextBox
    Friend WithEvents rdbRettangolarePiena As RadioButton
    Friend WithEvents rdbRettangolareCava As RadioButton
    Friend WithEvents rdbCircolarePiena As RadioButton
    Friend WithEvents rdbCircolareCava As RadioButton
    Friend WithEvents rdbT As RadioButton
End Class
