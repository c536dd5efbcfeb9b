<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDominiMNEstremi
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDominiMNEstremi))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvEstremi = New System.Windows.Forms.DataGridView()
        Me.Sezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nmin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nmax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mmin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mmax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEstremi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 37)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(385, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "( Valori Estremi )"
        '
        'dgvEstremi
        '
        Me.dgvEstremi.AllowUserToAddRows = False
        Me.dgvEstremi.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvEstremi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEstremi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEstremi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sezione, Me.Nmin, Me.Nmax, Me.Mmin, Me.Mmax})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvEstremi.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvEstremi.Location = New System.Drawing.Point(10, 52)
        Me.dgvEstremi.Name = "dgvEstremi"
        Me.dgvEstremi.ReadOnly = True
        Me.dgvEstremi.RowHeadersVisible = False
        Me.dgvEstremi.Size = New System.Drawing.Size(614, 158)
        Me.dgvEstremi.TabIndex = 3
        '
        'Sezione
        '
        Me.Sezione.HeaderText = "Dominio"
        Me.Sezione.Name = "Sezione"
        Me.Sezione.ReadOnly = True
        Me.Sezione.Width = 170
        '
        'Nmin
        '
        Me.Nmin.HeaderText = "Nmin (kN)"
        Me.Nmin.Name = "Nmin"
        Me.Nmin.ReadOnly = True
        Me.Nmin.Width = 110
        '
        'Nmax
        '
        Me.Nmax.HeaderText = "Nmax (kN)"
        Me.Nmax.Name = "Nmax"
        Me.Nmax.ReadOnly = True
        Me.Nmax.Width = 110
        '
        'Mmin
        '
        Me.Mmin.HeaderText = "Mmin (kNm)"
        Me.Mmin.Name = "Mmin"
        Me.Mmin.ReadOnly = True
        Me.Mmin.Width = 110
        '
        'Mmax
        '
        Me.Mmax.HeaderText = "Mmax (kNm)"
        Me.Mmax.Name = "Mmax"
        Me.Mmax.ReadOnly = True
        Me.Mmax.Width = 110
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(523, 220)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(101, 30)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmDominiMNEstremi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(634, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.dgvEstremi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(650, 299)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(650, 299)
        Me.Name = "frmDominiMNEstremi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEstremi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label61 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents dgvEstremi As DataGridView
    Friend WithEvents Sezione As DataGridViewTextBoxColumn
    Friend WithEvents Nmin As DataGridViewTextBoxColumn
    Friend WithEvents Nmax As DataGridViewTextBoxColumn
    Friend WithEvents Mmin As DataGridViewTextBoxColumn
    Friend WithEvents Mmax As DataGridViewTextBoxColumn
    Friend WithEvents btnOK As Button
End Class
