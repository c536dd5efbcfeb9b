Partial Class frmPrincipale
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipale))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuApri = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSalva = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RidimensionaFinestreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.ChiudiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCalcestruzzo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAcciaio = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAcciaioEsistente = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAcciaioIntegrativo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuProdotto = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeometriaSezioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArmatureEsistentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DegradoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DegradoArmatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RipristinoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArmatureIntegrativeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SollecitazioniNMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscretizzazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalcolaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalizzaSezioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DominiDiResistenzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualizzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SezioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DominiMNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneWORDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VociDiCapitolatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STRUCTURE4RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MaterialiToolStripMenuItem, Me.InputToolStripMenuItem, Me.CalcolaToolStripMenuItem, Me.VisualizzaToolStripMenuItem, Me.ExcelToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 1, 0, 1)
        Me.MenuStrip1.Size = New System.Drawing.Size(550, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuApri, Me.MnuSalva, Me.ToolStripMenuItem1, Me.RidimensionaFinestreToolStripMenuItem, Me.ChiudiToolStripMenuItem, Me.ChiudiToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 22)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MnuApri
        '
        Me.MnuApri.Name = "MnuApri"
        Me.MnuApri.Size = New System.Drawing.Size(201, 22)
        Me.MnuApri.Text = "Apri"
        '
        'MnuSalva
        '
        Me.MnuSalva.Name = "MnuSalva"
        Me.MnuSalva.Size = New System.Drawing.Size(201, 22)
        Me.MnuSalva.Text = "Salva"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(198, 6)
        '
        'RidimensionaFinestreToolStripMenuItem
        '
        Me.RidimensionaFinestreToolStripMenuItem.Name = "RidimensionaFinestreToolStripMenuItem"
        Me.RidimensionaFinestreToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.RidimensionaFinestreToolStripMenuItem.Text = "Ridimensiona finestre"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(198, 6)
        '
        'ChiudiToolStripMenuItem1
        '
        Me.ChiudiToolStripMenuItem1.Name = "ChiudiToolStripMenuItem1"
        Me.ChiudiToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.ChiudiToolStripMenuItem1.Text = "Chiudi"
        '
        'MaterialiToolStripMenuItem
        '
        Me.MaterialiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuCalcestruzzo, Me.MnuAcciaio, Me.MnuProdotto})
        Me.MaterialiToolStripMenuItem.Name = "MaterialiToolStripMenuItem"
        Me.MaterialiToolStripMenuItem.Size = New System.Drawing.Size(71, 22)
        Me.MaterialiToolStripMenuItem.Text = "Materiali"
        '
        'MnuCalcestruzzo
        '
        Me.MnuCalcestruzzo.Name = "MnuCalcestruzzo"
        Me.MnuCalcestruzzo.Size = New System.Drawing.Size(216, 22)
        Me.MnuCalcestruzzo.Text = "Calcestruzzo"
        '
        'MnuAcciaio
        '
        Me.MnuAcciaio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuAcciaioEsistente, Me.MnuAcciaioIntegrativo})
        Me.MnuAcciaio.Name = "MnuAcciaio"
        Me.MnuAcciaio.Size = New System.Drawing.Size(216, 22)
        Me.MnuAcciaio.Text = "Acciaio"
        '
        'MnuAcciaioEsistente
        '
        Me.MnuAcciaioEsistente.Name = "MnuAcciaioEsistente"
        Me.MnuAcciaioEsistente.Size = New System.Drawing.Size(138, 22)
        Me.MnuAcciaioEsistente.Text = "Esistente"
        '
        'MnuAcciaioIntegrativo
        '
        Me.MnuAcciaioIntegrativo.Name = "MnuAcciaioIntegrativo"
        Me.MnuAcciaioIntegrativo.Size = New System.Drawing.Size(138, 22)
        Me.MnuAcciaioIntegrativo.Text = "Integrativo"
        '
        'MnuProdotto
        '
        Me.MnuProdotto.Name = "MnuProdotto"
        Me.MnuProdotto.Size = New System.Drawing.Size(216, 22)
        Me.MnuProdotto.Text = "Tecnologie e Sistemi GA"
        '
        'InputToolStripMenuItem
        '
        Me.InputToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeometriaSezioneToolStripMenuItem, Me.ArmatureEsistentiToolStripMenuItem, Me.DegradoToolStripMenuItem, Me.DegradoArmatureToolStripMenuItem, Me.RipristinoToolStripMenuItem, Me.ArmatureIntegrativeToolStripMenuItem, Me.SollecitazioniNMToolStripMenuItem, Me.DiscretizzazioneToolStripMenuItem})
        Me.InputToolStripMenuItem.Name = "InputToolStripMenuItem"
        Me.InputToolStripMenuItem.Size = New System.Drawing.Size(49, 22)
        Me.InputToolStripMenuItem.Text = "Input"
        '
        'GeometriaSezioneToolStripMenuItem
        '
        Me.GeometriaSezioneToolStripMenuItem.Name = "GeometriaSezioneToolStripMenuItem"
        Me.GeometriaSezioneToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.GeometriaSezioneToolStripMenuItem.Text = "Geometria Sezione"
        '
        'ArmatureEsistentiToolStripMenuItem
        '
        Me.ArmatureEsistentiToolStripMenuItem.Name = "ArmatureEsistentiToolStripMenuItem"
        Me.ArmatureEsistentiToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ArmatureEsistentiToolStripMenuItem.Text = "Armature Esistenti"
        '
        'DegradoToolStripMenuItem
        '
        Me.DegradoToolStripMenuItem.Name = "DegradoToolStripMenuItem"
        Me.DegradoToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.DegradoToolStripMenuItem.Text = "Degrado calcestruzzo"
        '
        'DegradoArmatureToolStripMenuItem
        '
        Me.DegradoArmatureToolStripMenuItem.Name = "DegradoArmatureToolStripMenuItem"
        Me.DegradoArmatureToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.DegradoArmatureToolStripMenuItem.Text = "Degrado armature"
        '
        'RipristinoToolStripMenuItem
        '
        Me.RipristinoToolStripMenuItem.Name = "RipristinoToolStripMenuItem"
        Me.RipristinoToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RipristinoToolStripMenuItem.Text = "Soluzione di Intervento"
        '
        'ArmatureIntegrativeToolStripMenuItem
        '
        Me.ArmatureIntegrativeToolStripMenuItem.Name = "ArmatureIntegrativeToolStripMenuItem"
        Me.ArmatureIntegrativeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ArmatureIntegrativeToolStripMenuItem.Text = "Armature Integrative"
        '
        'SollecitazioniNMToolStripMenuItem
        '
        Me.SollecitazioniNMToolStripMenuItem.Name = "SollecitazioniNMToolStripMenuItem"
        Me.SollecitazioniNMToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.SollecitazioniNMToolStripMenuItem.Text = "Sollecitazioni (N,M)"
        '
        'DiscretizzazioneToolStripMenuItem
        '
        Me.DiscretizzazioneToolStripMenuItem.Name = "DiscretizzazioneToolStripMenuItem"
        Me.DiscretizzazioneToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.DiscretizzazioneToolStripMenuItem.Text = "Discretizzazione"
        '
        'CalcolaToolStripMenuItem
        '
        Me.CalcolaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalizzaSezioneToolStripMenuItem, Me.DominiDiResistenzaToolStripMenuItem, Me.DiagrammiMomentoCurvaturaToolStripMenuItem1})
        Me.CalcolaToolStripMenuItem.Name = "CalcolaToolStripMenuItem"
        Me.CalcolaToolStripMenuItem.Size = New System.Drawing.Size(57, 22)
        Me.CalcolaToolStripMenuItem.Text = "Analisi"
        '
        'AnalizzaSezioneToolStripMenuItem
        '
        Me.AnalizzaSezioneToolStripMenuItem.Name = "AnalizzaSezioneToolStripMenuItem"
        Me.AnalizzaSezioneToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.AnalizzaSezioneToolStripMenuItem.Text = "Elabora"
        '
        'DominiDiResistenzaToolStripMenuItem
        '
        Me.DominiDiResistenzaToolStripMenuItem.Name = "DominiDiResistenzaToolStripMenuItem"
        Me.DominiDiResistenzaToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.DominiDiResistenzaToolStripMenuItem.Text = "Domini di Resistenza"
        '
        'DiagrammiMomentoCurvaturaToolStripMenuItem1
        '
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem1.Name = "DiagrammiMomentoCurvaturaToolStripMenuItem1"
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem1.Size = New System.Drawing.Size(262, 22)
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem1.Text = "Diagrammi Momento-Curvatura"
        '
        'VisualizzaToolStripMenuItem
        '
        Me.VisualizzaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SezioneToolStripMenuItem, Me.DominiMNToolStripMenuItem, Me.DiagrammiMomentoCurvaturaToolStripMenuItem})
        Me.VisualizzaToolStripMenuItem.Name = "VisualizzaToolStripMenuItem"
        Me.VisualizzaToolStripMenuItem.Size = New System.Drawing.Size(76, 22)
        Me.VisualizzaToolStripMenuItem.Text = "Visualizza"
        '
        'SezioneToolStripMenuItem
        '
        Me.SezioneToolStripMenuItem.Name = "SezioneToolStripMenuItem"
        Me.SezioneToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SezioneToolStripMenuItem.Text = "Sezione"
        '
        'DominiMNToolStripMenuItem
        '
        Me.DominiMNToolStripMenuItem.Name = "DominiMNToolStripMenuItem"
        Me.DominiMNToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.DominiMNToolStripMenuItem.Text = "Domini M - N"
        '
        'DiagrammiMomentoCurvaturaToolStripMenuItem
        '
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem.Name = "DiagrammiMomentoCurvaturaToolStripMenuItem"
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.DiagrammiMomentoCurvaturaToolStripMenuItem.Text = "Diagrammi Momento - Curvatura"
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelazioneWORDToolStripMenuItem, Me.RelazioneExcelToolStripMenuItem, Me.VociDiCapitolatoToolStripMenuItem})
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(65, 22)
        Me.ExcelToolStripMenuItem.Text = "Esporta"
        '
        'RelazioneWORDToolStripMenuItem
        '
        Me.RelazioneWORDToolStripMenuItem.Name = "RelazioneWORDToolStripMenuItem"
        Me.RelazioneWORDToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RelazioneWORDToolStripMenuItem.Text = "Relazione WORD"
        '
        'RelazioneExcelToolStripMenuItem
        '
        Me.RelazioneExcelToolStripMenuItem.Name = "RelazioneExcelToolStripMenuItem"
        Me.RelazioneExcelToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RelazioneExcelToolStripMenuItem.Text = "Dati EXCEL"
        '
        'VociDiCapitolatoToolStripMenuItem
        '
        Me.VociDiCapitolatoToolStripMenuItem.Name = "VociDiCapitolatoToolStripMenuItem"
        Me.VociDiCapitolatoToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.VociDiCapitolatoToolStripMenuItem.Text = "Voci di Capitolato"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STRUCTURE4RToolStripMenuItem, Me.LicenzaToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(42, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'STRUCTURE4RToolStripMenuItem
        '
        Me.STRUCTURE4RToolStripMenuItem.Name = "STRUCTURE4RToolStripMenuItem"
        Me.STRUCTURE4RToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.STRUCTURE4RToolStripMenuItem.Text = "STRUCTURE.4R"
        '
        'LicenzaToolStripMenuItem
        '
        Me.LicenzaToolStripMenuItem.Name = "LicenzaToolStripMenuItem"
        Me.LicenzaToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.LicenzaToolStripMenuItem.Text = "Attivazione Software"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(550, 367)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FolderBrowserDialog1
        '
        '
        'frmPrincipale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(550, 391)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(566, 430)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(566, 430)
        Me.Name = "frmPrincipale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MaterialiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MnuCalcestruzzo As ToolStripMenuItem
    Friend WithEvents MnuAcciaio As ToolStripMenuItem
    Friend WithEvents MnuAcciaioEsistente As ToolStripMenuItem
    Friend WithEvents MnuAcciaioIntegrativo As ToolStripMenuItem
    Friend WithEvents MnuProdotto As ToolStripMenuItem
    Friend WithEvents VisualizzaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SezioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CalcolaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AnalizzaSezioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DominiMNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiagrammiMomentoCurvaturaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelazioneExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MnuApri As ToolStripMenuItem
    Friend WithEvents MnuSalva As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VociDiCapitolatoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
End Class
