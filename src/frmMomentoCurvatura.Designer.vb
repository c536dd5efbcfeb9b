<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMomentoCurvatura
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.picDiagramma = New System.Windows.Forms.PictureBox()
        Me.chkDimensioniAutomatiche = New System.Windows.Forms.CheckBox()
        Me.lblScala = New System.Windows.Forms.Label()
        Me.btnLimitiAssi = New System.Windows.Forms.Button()
        Me.btnGriglia = New System.Windows.Forms.Button()
        Me.btnValoriLimite = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiagramma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 37)
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(74, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(308, 23)
        Me.Label61.TabIndex = 38
        Me.Label61.Text = "Diagrammi Momento - Curvatura"
        '
        'picDiagramma
        '
        Me.picDiagramma.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picDiagramma.BackColor = System.Drawing.Color.White
        Me.picDiagramma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDiagramma.Location = New System.Drawing.Point(12, 50)
        Me.picDiagramma.Name = "picDiagramma"
        Me.picDiagramma.Size = New System.Drawing.Size(876, 500)
        Me.picDiagramma.TabIndex = 0
        Me.picDiagramma.TabStop = False
        '
        'chkDimensioniAutomatiche
        '
        Me.chkDimensioniAutomatiche.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkDimensioniAutomatiche.AutoSize = True
        Me.chkDimensioniAutomatiche.Checked = True
        Me.chkDimensioniAutomatiche.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDimensioniAutomatiche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDimensioniAutomatiche.Location = New System.Drawing.Point(12, 564)
        Me.chkDimensioniAutomatiche.Name = "chkDimensioniAutomatiche"
        Me.chkDimensioniAutomatiche.Size = New System.Drawing.Size(172, 20)
        Me.chkDimensioniAutomatiche.TabIndex = 1
        Me.chkDimensioniAutomatiche.Text = "Dimensioni automatiche"
        Me.chkDimensioniAutomatiche.UseVisualStyleBackColor = True
        '
        'lblScala
        '
        Me.lblScala.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblScala.AutoSize = True
        Me.lblScala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScala.Location = New System.Drawing.Point(200, 566)
        Me.lblScala.Name = "lblScala"
        Me.lblScala.Size = New System.Drawing.Size(180, 16)
        Me.lblScala.TabIndex = 2
        Me.lblScala.Text = "χ in 1/mm × 10^-7,  M in kNm"
        '
        'btnLimitiAssi
        '
        Me.btnLimitiAssi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimitiAssi.Location = New System.Drawing.Point(548, 558)
        Me.btnLimitiAssi.Name = "btnLimitiAssi"
        Me.btnLimitiAssi.Size = New System.Drawing.Size(110, 30)
        Me.btnLimitiAssi.TabIndex = 3
        Me.btnLimitiAssi.Text = "Limiti Assi"
        Me.btnLimitiAssi.UseVisualStyleBackColor = True
        '
        'btnGriglia
        '
        Me.btnGriglia.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGriglia.Location = New System.Drawing.Point(663, 558)
        Me.btnGriglia.Name = "btnGriglia"
        Me.btnGriglia.Size = New System.Drawing.Size(110, 30)
        Me.btnGriglia.TabIndex = 4
        Me.btnGriglia.Text = "Griglia"
        Me.btnGriglia.UseVisualStyleBackColor = True
        '
        'btnValoriLimite
        '
        Me.btnValoriLimite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnValoriLimite.Location = New System.Drawing.Point(778, 558)
        Me.btnValoriLimite.Name = "btnValoriLimite"
        Me.btnValoriLimite.Size = New System.Drawing.Size(110, 30)
        Me.btnValoriLimite.TabIndex = 5
        Me.btnValoriLimite.Text = "Valori Limite"
        Me.btnValoriLimite.UseVisualStyleBackColor = True
        '
        'frmMomentoCurvatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.btnValoriLimite)
        Me.Controls.Add(Me.btnGriglia)
        Me.Controls.Add(Me.btnLimitiAssi)
        Me.Controls.Add(Me.lblScala)
        Me.Controls.Add(Me.chkDimensioniAutomatiche)
        Me.Controls.Add(Me.picDiagramma)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label61)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(916, 639)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(916, 639)
        Me.Name = "frmMomentoCurvatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiagramma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label61 As Label
    Friend WithEvents picDiagramma As PictureBox
    Friend WithEvents chkDimensioniAutomatiche As CheckBox
    Friend WithEvents lblScala As Label
    Friend WithEvents btnLimitiAssi As Button
    Friend WithEvents btnGriglia As Button
    Friend WithEvents btnValoriLimite As Button
End Class
