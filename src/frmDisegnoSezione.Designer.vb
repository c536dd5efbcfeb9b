<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisegnoSezione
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
        Me.picDisegno = New System.Windows.Forms.PictureBox()
        Me.grbSezione = New System.Windows.Forms.GroupBox()
        Me.grbLegenda = New System.Windows.Forms.GroupBox()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.lblColoreCalcestruzzo = New System.Windows.Forms.Label()
        Me.lblLegendaCalcestruzzo = New System.Windows.Forms.Label()
        Me.lblColoreRipristino = New System.Windows.Forms.Label()
        Me.lblLegendaRipristino = New System.Windows.Forms.Label()
        Me.lblColoreOriginario = New System.Windows.Forms.Label()
        Me.lblLegendaOriginario = New System.Windows.Forms.Label()
        Me.lblColoreDegradato = New System.Windows.Forms.Label()
        Me.lblLegendaDegradato = New System.Windows.Forms.Label()
        Me.lblColoreIntervento = New System.Windows.Forms.Label()
        Me.lblLegendaIntervento = New System.Windows.Forms.Label()
        Me.lblColoreEsistenti = New System.Windows.Forms.Label()
        Me.lblLegendaEsistenti = New System.Windows.Forms.Label()
        Me.lblColoreIntegrative = New System.Windows.Forms.Label()
        Me.lblLegendaIntegrative = New System.Windows.Forms.Label()
        Me.rdbOriginaria = New System.Windows.Forms.RadioButton()
        Me.rdbDegrado = New System.Windows.Forms.RadioButton()
        Me.rdbIntervento = New System.Windows.Forms.RadioButton()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisegno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSezione.SuspendLayout()
        Me.grbLegenda.SuspendLayout()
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
        Me.Label18.Size = New System.Drawing.Size(190, 23)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Disegno della Sezione"
        '
        'picDisegno
        '
        Me.picDisegno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picDisegno.BackColor = System.Drawing.Color.White
        Me.picDisegno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDisegno.Location = New System.Drawing.Point(10, 50)
        Me.picDisegno.Name = "picDisegno"
        Me.picDisegno.Size = New System.Drawing.Size(560, 500)
        Me.picDisegno.TabIndex = 0
        Me.picDisegno.TabStop = False
        '
        'grbSezione
        '
        Me.grbSezione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grbSezione.Controls.Add(Me.rdbOriginaria)
        Me.grbSezione.Controls.Add(Me.rdbDegrado)
        Me.grbSezione.Controls.Add(Me.rdbIntervento)
        Me.grbSezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSezione.Location = New System.Drawing.Point(580, 50)
        Me.grbSezione.Name = "grbSezione"
        Me.grbSezione.Size = New System.Drawing.Size(190, 112)
        Me.grbSezione.TabIndex = 1
        Me.grbSezione.TabStop = False
        Me.grbSezione.Text = " Sezione "
        '
        'grbLegenda
        '
        Me.grbLegenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grbLegenda.Controls.Add(Me.lblColoreCalcestruzzo)
        Me.grbLegenda.Controls.Add(Me.lblLegendaCalcestruzzo)
        Me.grbLegenda.Controls.Add(Me.lblColoreRipristino)
        Me.grbLegenda.Controls.Add(Me.lblLegendaRipristino)
        Me.grbLegenda.Controls.Add(Me.lblColoreOriginario)
        Me.grbLegenda.Controls.Add(Me.lblLegendaOriginario)
        Me.grbLegenda.Controls.Add(Me.lblColoreDegradato)
        Me.grbLegenda.Controls.Add(Me.lblLegendaDegradato)
        Me.grbLegenda.Controls.Add(Me.lblColoreIntervento)
        Me.grbLegenda.Controls.Add(Me.lblLegendaIntervento)
        Me.grbLegenda.Controls.Add(Me.lblColoreEsistenti)
        Me.grbLegenda.Controls.Add(Me.lblLegendaEsistenti)
        Me.grbLegenda.Controls.Add(Me.lblColoreIntegrative)
        Me.grbLegenda.Controls.Add(Me.lblLegendaIntegrative)
        Me.grbLegenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLegenda.Location = New System.Drawing.Point(580, 172)
        Me.grbLegenda.Name = "grbLegenda"
        Me.grbLegenda.Size = New System.Drawing.Size(190, 212)
        Me.grbLegenda.TabIndex = 2
        Me.grbLegenda.TabStop = False
        Me.grbLegenda.Text = " Legenda "
        '
        'lblColoreCalcestruzzo
        '
        Me.lblColoreCalcestruzzo.BackColor = System.Drawing.Color.LightGray
        Me.lblColoreCalcestruzzo.Location = New System.Drawing.Point(12, 29)
        Me.lblColoreCalcestruzzo.Name = "lblColoreCalcestruzzo"
        Me.lblColoreCalcestruzzo.Size = New System.Drawing.Size(24, 14)
        Me.lblColoreCalcestruzzo.TabIndex = 0
        '
        'lblLegendaCalcestruzzo
        '
        Me.lblLegendaCalcestruzzo.AutoSize = True
        Me.lblLegendaCalcestruzzo.Location = New System.Drawing.Point(42, 28)
        Me.lblLegendaCalcestruzzo.Name = "lblLegendaCalcestruzzo"
        Me.lblLegendaCalcestruzzo.TabIndex = 0
        Me.lblLegendaCalcestruzzo.Text = "Calcestruzzo"
        '
        'lblColoreRipristino
        '
        Me.lblColoreRipristino.BackColor = System.Drawing.Color.SandyBrown
        Me.lblColoreRipristino.Location = New System.Drawing.Point(12, 55)
        Me.lblColoreRipristino.Name = "lblColoreRipristino"
        Me.lblColoreRipristino.Size = New System.Drawing.Size(24, 14)
        Me.lblColoreRipristino.TabIndex = 0
        '
        'lblLegendaRipristino
        '
        Me.lblLegendaRipristino.AutoSize = True
        Me.lblLegendaRipristino.Location = New System.Drawing.Point(42, 54)
        Me.lblLegendaRipristino.Name = "lblLegendaRipristino"
        Me.lblLegendaRipristino.TabIndex = 0
        Me.lblLegendaRipristino.Text = "Prodotto di ripristino"
        '
        'lblColoreOriginario
        '
        Me.lblColoreOriginario.BackColor = System.Drawing.Color.DimGray
        Me.lblColoreOriginario.Location = New System.Drawing.Point(12, 87)
        Me.lblColoreOriginario.Name = "lblColoreOriginario"
        Me.lblColoreOriginario.Size = New System.Drawing.Size(24, 3)
        Me.lblColoreOriginario.TabIndex = 0
        '
        'lblLegendaOriginario
        '
        Me.lblLegendaOriginario.AutoSize = True
        Me.lblLegendaOriginario.Location = New System.Drawing.Point(42, 80)
        Me.lblLegendaOriginario.Name = "lblLegendaOriginario"
        Me.lblLegendaOriginario.TabIndex = 0
        Me.lblLegendaOriginario.Text = "Contorno originario"
        '
        'lblColoreDegradato
        '
        Me.lblColoreDegradato.BackColor = System.Drawing.Color.Red
        Me.lblColoreDegradato.Location = New System.Drawing.Point(12, 113)
        Me.lblColoreDegradato.Name = "lblColoreDegradato"
        Me.lblColoreDegradato.Size = New System.Drawing.Size(24, 3)
        Me.lblColoreDegradato.TabIndex = 0
        '
        'lblLegendaDegradato
        '
        Me.lblLegendaDegradato.AutoSize = True
        Me.lblLegendaDegradato.Location = New System.Drawing.Point(42, 106)
        Me.lblLegendaDegradato.Name = "lblLegendaDegradato"
        Me.lblLegendaDegradato.TabIndex = 0
        Me.lblLegendaDegradato.Text = "Contorno degradato"
        '
        'lblColoreIntervento
        '
        Me.lblColoreIntervento.BackColor = System.Drawing.Color.Blue
        Me.lblColoreIntervento.Location = New System.Drawing.Point(12, 139)
        Me.lblColoreIntervento.Name = "lblColoreIntervento"
        Me.lblColoreIntervento.Size = New System.Drawing.Size(24, 3)
        Me.lblColoreIntervento.TabIndex = 0
        '
        'lblLegendaIntervento
        '
        Me.lblLegendaIntervento.AutoSize = True
        Me.lblLegendaIntervento.Location = New System.Drawing.Point(42, 132)
        Me.lblLegendaIntervento.Name = "lblLegendaIntervento"
        Me.lblLegendaIntervento.TabIndex = 0
        Me.lblLegendaIntervento.Text = "Contorno ripristinato"
        '
        'lblColoreEsistenti
        '
        Me.lblColoreEsistenti.BackColor = System.Drawing.Color.Black
        Me.lblColoreEsistenti.Location = New System.Drawing.Point(12, 159)
        Me.lblColoreEsistenti.Name = "lblColoreEsistenti"
        Me.lblColoreEsistenti.Size = New System.Drawing.Size(24, 14)
        Me.lblColoreEsistenti.TabIndex = 0
        '
        'lblLegendaEsistenti
        '
        Me.lblLegendaEsistenti.AutoSize = True
        Me.lblLegendaEsistenti.Location = New System.Drawing.Point(42, 158)
        Me.lblLegendaEsistenti.Name = "lblLegendaEsistenti"
        Me.lblLegendaEsistenti.TabIndex = 0
        Me.lblLegendaEsistenti.Text = "Armature esistenti"
        '
        'lblColoreIntegrative
        '
        Me.lblColoreIntegrative.BackColor = System.Drawing.Color.DarkGreen
        Me.lblColoreIntegrative.Location = New System.Drawing.Point(12, 185)
        Me.lblColoreIntegrative.Name = "lblColoreIntegrative"
        Me.lblColoreIntegrative.Size = New System.Drawing.Size(24, 14)
        Me.lblColoreIntegrative.TabIndex = 0
        '
        'lblLegendaIntegrative
        '
        Me.lblLegendaIntegrative.AutoSize = True
        Me.lblLegendaIntegrative.Location = New System.Drawing.Point(42, 184)
        Me.lblLegendaIntegrative.Name = "lblLegendaIntegrative"
        Me.lblLegendaIntegrative.TabIndex = 0
        Me.lblLegendaIntegrative.Text = "Armature integrative"
        '
        'rdbOriginaria
        '
        Me.rdbOriginaria.AutoSize = True
        Me.rdbOriginaria.Location = New System.Drawing.Point(18, 27)
        Me.rdbOriginaria.Name = "rdbOriginaria"
        Me.rdbOriginaria.TabIndex = 0
        Me.rdbOriginaria.Text = "Originaria"
        Me.rdbOriginaria.UseVisualStyleBackColor = True
        '
        'rdbDegrado
        '
        Me.rdbDegrado.AutoSize = True
        Me.rdbDegrado.Location = New System.Drawing.Point(18, 55)
        Me.rdbDegrado.Name = "rdbDegrado"
        Me.rdbDegrado.TabIndex = 1
        Me.rdbDegrado.Text = "Degradata"
        Me.rdbDegrado.UseVisualStyleBackColor = True
        '
        'rdbIntervento
        '
        Me.rdbIntervento.AutoSize = True
        Me.rdbIntervento.Checked = True
        Me.rdbIntervento.Location = New System.Drawing.Point(18, 83)
        Me.rdbIntervento.Name = "rdbIntervento"
        Me.rdbIntervento.TabIndex = 2
        Me.rdbIntervento.TabStop = True
        Me.rdbIntervento.Text = "Intervento"
        Me.rdbIntervento.UseVisualStyleBackColor = True
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChiudi.Location = New System.Drawing.Point(676, 520)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(94, 30)
        Me.btnChiudi.TabIndex = 3
        Me.btnChiudi.Text = "Chiudi"
        Me.btnChiudi.UseVisualStyleBackColor = True
        '
        'frmDisegnoSezione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(780, 560)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.picDisegno)
        Me.Controls.Add(Me.grbSezione)
        Me.Controls.Add(Me.grbLegenda)
        Me.Controls.Add(Me.btnChiudi)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(796, 599)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(796, 599)
        Me.Name = "frmDisegnoSezione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisegno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSezione.ResumeLayout(False)
        Me.grbSezione.PerformLayout()
        Me.grbLegenda.ResumeLayout(False)
        Me.grbLegenda.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents picDisegno As PictureBox
    Friend WithEvents grbSezione As GroupBox
    Friend WithEvents grbLegenda As GroupBox
    Friend WithEvents btnChiudi As Button
    Friend WithEvents lblColoreCalcestruzzo As Label
    Friend WithEvents lblLegendaCalcestruzzo As Label
    Friend WithEvents lblColoreRipristino As Label
    Friend WithEvents lblLegendaRipristino As Label
    Friend WithEvents lblColoreOriginario As Label
    Friend WithEvents lblLegendaOriginario As Label
    Friend WithEvents lblColoreDegradato As Label
    Friend WithEvents lblLegendaDegradato As Label
    Friend WithEvents lblColoreIntervento As Label
    Friend WithEvents lblLegendaIntervento As Label
    Friend WithEvents lblColoreEsistenti As Label
    Friend WithEvents lblLegendaEsistenti As Label
    Friend WithEvents lblColoreIntegrative As Label
    Friend WithEvents lblLegendaIntegrative As Label
    Friend WithEvents rdbOriginaria As RadioButton
    Friend WithEvents rdbDegrado As RadioButton
    Friend WithEvents rdbIntervento As RadioButton
End Class
