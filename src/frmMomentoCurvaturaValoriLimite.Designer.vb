<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMomentoCurvaturaValoriLimite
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNsd = New System.Windows.Forms.Label()
        Me.dgvValoriLimite = New System.Windows.Forms.DataGridView()
        Me.Sezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diagramma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChiUlt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.M_Ult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvValoriLimite, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "( Valori Limite )"
        '
        'lblNsd
        '
        Me.lblNsd.AutoSize = True
        Me.lblNsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNsd.Location = New System.Drawing.Point(12, 58)
        Me.lblNsd.Name = "lblNsd"
        Me.lblNsd.Size = New System.Drawing.Size(100, 16)
        Me.lblNsd.TabIndex = 1
        Me.lblNsd.Text = "Nsd = 0 kN"
        '
        'dgvValoriLimite
        '
        Me.dgvValoriLimite.AllowUserToAddRows = False
        Me.dgvValoriLimite.AllowUserToDeleteRows = False
        Me.dgvValoriLimite.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvValoriLimite.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvValoriLimite.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sezione, Me.Diagramma, Me.ChiUlt, Me.M_Ult})
        Me.dgvValoriLimite.Location = New System.Drawing.Point(12, 84)
        Me.dgvValoriLimite.Name = "dgvValoriLimite"
        Me.dgvValoriLimite.ReadOnly = True
        Me.dgvValoriLimite.RowHeadersVisible = False
        Me.dgvValoriLimite.Size = New System.Drawing.Size(586, 170)
        Me.dgvValoriLimite.TabIndex = 2
        '
        'Sezione
        '
        Me.Sezione.HeaderText = "Sezione"
        Me.Sezione.Name = "Sezione"
        Me.Sezione.ReadOnly = True
        '
        'Diagramma
        '
        Me.Diagramma.HeaderText = "Diagramma"
        Me.Diagramma.Name = "Diagramma"
        Me.Diagramma.ReadOnly = True
        '
        'ChiUlt
        '
        Me.ChiUlt.HeaderText = "χ ultima ( 1/mm )"
        Me.ChiUlt.Name = "ChiUlt"
        Me.ChiUlt.ReadOnly = True
        '
        'M_Ult
        '
        Me.M_Ult.HeaderText = "M ultimo ( kNm )"
        Me.M_Ult.Name = "M_Ult"
        Me.M_Ult.ReadOnly = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(497, 262)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(101, 30)
        Me.btnOK.TabIndex = 48
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmMomentoCurvaturaValoriLimite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(610, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.dgvValoriLimite)
        Me.Controls.Add(Me.lblNsd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label61)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(626, 339)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(626, 339)
        Me.Name = "frmMomentoCurvaturaValoriLimite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvValoriLimite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label61 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblNsd As Label
    Friend WithEvents dgvValoriLimite As DataGridView
    Friend WithEvents Sezione As DataGridViewTextBoxColumn
    Friend WithEvents Diagramma As DataGridViewTextBoxColumn
    Friend WithEvents ChiUlt As DataGridViewTextBoxColumn
    Friend WithEvents M_Ult As DataGridViewTextBoxColumn
    Friend WithEvents btnOK As Button
End Class
