<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDominiMN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDominiMN))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.chkDimensioniAutomatiche = New System.Windows.Forms.CheckBox()
        Me.btnLimitiAssi = New System.Windows.Forms.Button()
        Me.btnGriglia = New System.Windows.Forms.Button()
        Me.btnEstremi = New System.Windows.Forms.Button()
        Me.btnVerifiche = New System.Windows.Forms.Button()
        Me.picDisegno = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisegno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(58, 37)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(74, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(268, 23)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Domini di Interazione M - N"
        '
        'chkDimensioniAutomatiche
        '
        Me.chkDimensioniAutomatiche.AutoSize = True
        Me.chkDimensioniAutomatiche.Checked = True
        Me.chkDimensioniAutomatiche.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDimensioniAutomatiche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDimensioniAutomatiche.Location = New System.Drawing.Point(380, 14)
        Me.chkDimensioniAutomatiche.Name = "chkDimensioniAutomatiche"
        Me.chkDimensioniAutomatiche.Size = New System.Drawing.Size(170, 20)
        Me.chkDimensioniAutomatiche.TabIndex = 2
        Me.chkDimensioniAutomatiche.Text = "Dimensioni automatiche"
        Me.chkDimensioniAutomatiche.UseVisualStyleBackColor = True
        '
        'btnLimitiAssi
        '
        Me.btnLimitiAssi.Location = New System.Drawing.Point(570, 8)
        Me.btnLimitiAssi.Name = "btnLimitiAssi"
        Me.btnLimitiAssi.Size = New System.Drawing.Size(110, 30)
        Me.btnLimitiAssi.TabIndex = 3
        Me.btnLimitiAssi.Text = "Limiti Assi"
        Me.btnLimitiAssi.UseVisualStyleBackColor = True
        '
        'btnGriglia
        '
        Me.btnGriglia.Location = New System.Drawing.Point(690, 8)
        Me.btnGriglia.Name = "btnGriglia"
        Me.btnGriglia.Size = New System.Drawing.Size(110, 30)
        Me.btnGriglia.TabIndex = 4
        Me.btnGriglia.Text = "Griglia"
        Me.btnGriglia.UseVisualStyleBackColor = True
        '
        'btnEstremi
        '
        Me.btnEstremi.Location = New System.Drawing.Point(810, 8)
        Me.btnEstremi.Name = "btnEstremi"
        Me.btnEstremi.Size = New System.Drawing.Size(110, 30)
        Me.btnEstremi.TabIndex = 5
        Me.btnEstremi.Text = "Valori Estremi"
        Me.btnEstremi.UseVisualStyleBackColor = True
        '
        'btnVerifiche
        '
        Me.btnVerifiche.Location = New System.Drawing.Point(930, 8)
        Me.btnVerifiche.Name = "btnVerifiche"
        Me.btnVerifiche.Size = New System.Drawing.Size(110, 30)
        Me.btnVerifiche.TabIndex = 6
        Me.btnVerifiche.Text = "Verifiche"
        Me.btnVerifiche.UseVisualStyleBackColor = True
        '
        'picDisegno
        '
        Me.picDisegno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picDisegno.BackColor = System.Drawing.Color.White
        Me.picDisegno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDisegno.Location = New System.Drawing.Point(6, 48)
        Me.picDisegno.Name = "picDisegno"
        Me.picDisegno.Size = New System.Drawing.Size(1168, 560)
        Me.picDisegno.TabIndex = 7
        Me.picDisegno.TabStop = False
        '
        'frmDominiMN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1180, 614)
        Me.Controls.Add(Me.picDisegno)
        Me.Controls.Add(Me.btnVerifiche)
        Me.Controls.Add(Me.btnEstremi)
        Me.Controls.Add(Me.btnGriglia)
        Me.Controls.Add(Me.btnLimitiAssi)
        Me.Controls.Add(Me.chkDimensioniAutomatiche)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 450)
        Me.Name = "frmDominiMN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisegno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label61 As Label
    Friend WithEvents chkDimensioniAutomatiche As CheckBox
    Friend WithEvents btnLimitiAssi As Button
    Friend WithEvents btnGriglia As Button
    Friend WithEvents btnEstremi As Button
    Friend WithEvents btnVerifiche As Button
    Friend WithEvents picDisegno As PictureBox
End Class
