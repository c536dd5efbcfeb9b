<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInserisciArmatureEsistenti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvArmature = New System.Windows.Forms.DataGridView()
        Me.pos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblX = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblmmX = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.lblmmY = New System.Windows.Forms.Label()
        Me.lblDiametro = New System.Windows.Forms.Label()
        Me.txtDiametro = New System.Windows.Forms.TextBox()
        Me.lblmmDiametro = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblDisponibili = New System.Windows.Forms.Label()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.btnElimina = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.lblRiferimento = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.dgvArmature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvArmature
        '
        Me.dgvArmature.AllowUserToAddRows = False
        Me.dgvArmature.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvArmature.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvArmature.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvArmature.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pos, Me.X, Me.Y, Me.Diametro, Me.Area})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvArmature.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvArmature.Location = New System.Drawing.Point(6, 48)
        Me.dgvArmature.MultiSelect = False
        Me.dgvArmature.Name = "dgvArmature"
        Me.dgvArmature.ReadOnly = True
        Me.dgvArmature.RowHeadersVisible = False
        Me.dgvArmature.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvArmature.Size = New System.Drawing.Size(455, 223)
        Me.dgvArmature.TabIndex = 5
        '
        'pos
        '
        Me.pos.HeaderText = "POS"
        Me.pos.Name = "pos"
        Me.pos.ReadOnly = True
        Me.pos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pos.Width = 50
        '
        'X
        '
        Me.X.HeaderText = "X ( mm )"
        Me.X.Name = "X"
        Me.X.ReadOnly = True
        Me.X.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.X.Width = 100
        '
        'Y
        '
        Me.Y.HeaderText = "Y ( mm )"
        Me.Y.Name = "Y"
        Me.Y.ReadOnly = True
        Me.Y.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Y.Width = 100
        '
        'Diametro
        '
        Me.Diametro.HeaderText = "Ø ( mm )"
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        Me.Diametro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Diametro.Width = 90
        '
        'Area
        '
        Me.Area.HeaderText = "Area ( mm² )"
        Me.Area.Name = "Area"
        Me.Area.ReadOnly = True
        Me.Area.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Area.Width = 110
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblX)
        Me.GroupBox1.Controls.Add(Me.txtX)
        Me.GroupBox1.Controls.Add(Me.lblmmX)
        Me.GroupBox1.Controls.Add(Me.lblY)
        Me.GroupBox1.Controls.Add(Me.txtY)
        Me.GroupBox1.Controls.Add(Me.lblmmY)
        Me.GroupBox1.Controls.Add(Me.lblDiametro)
        Me.GroupBox1.Controls.Add(Me.txtDiametro)
        Me.GroupBox1.Controls.Add(Me.lblmmDiametro)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(472, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 119)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Nuova Armatura "
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(30, 30)
        Me.lblX.Name = "lblX"
        Me.lblX.TabIndex = 3
        Me.lblX.Text = "X:"
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(65, 27)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(81, 22)
        Me.txtX.TabIndex = 0
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmX
        '
        Me.lblmmX.AutoSize = True
        Me.lblmmX.Location = New System.Drawing.Point(152, 30)
        Me.lblmmX.Name = "lblmmX"
        Me.lblmmX.TabIndex = 3
        Me.lblmmX.Text = "mm"
        '
        'lblY
        '
        Me.lblY.AutoSize = True
        Me.lblY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(30, 58)
        Me.lblY.Name = "lblY"
        Me.lblY.TabIndex = 3
        Me.lblY.Text = "Y:"
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(65, 55)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(81, 22)
        Me.txtY.TabIndex = 1
        Me.txtY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmY
        '
        Me.lblmmY.AutoSize = True
        Me.lblmmY.Location = New System.Drawing.Point(152, 58)
        Me.lblmmY.Name = "lblmmY"
        Me.lblmmY.TabIndex = 3
        Me.lblmmY.Text = "mm"
        '
        'lblDiametro
        '
        Me.lblDiametro.AutoSize = True
        Me.lblDiametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametro.Location = New System.Drawing.Point(30, 86)
        Me.lblDiametro.Name = "lblDiametro"
        Me.lblDiametro.TabIndex = 3
        Me.lblDiametro.Text = "Ø:"
        '
        'txtDiametro
        '
        Me.txtDiametro.Location = New System.Drawing.Point(65, 83)
        Me.txtDiametro.Name = "txtDiametro"
        Me.txtDiametro.Size = New System.Drawing.Size(81, 22)
        Me.txtDiametro.TabIndex = 2
        Me.txtDiametro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmDiametro
        '
        Me.lblmmDiametro.AutoSize = True
        Me.lblmmDiametro.Location = New System.Drawing.Point(152, 86)
        Me.lblmmDiametro.Name = "lblmmDiametro"
        Me.lblmmDiametro.TabIndex = 3
        Me.lblmmDiametro.Text = "mm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(471, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Armature disponibili:"
        '
        'lblDisponibili
        '
        Me.lblDisponibili.AutoSize = True
        Me.lblDisponibili.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisponibili.Location = New System.Drawing.Point(634, 48)
        Me.lblDisponibili.Name = "lblDisponibili"
        Me.lblDisponibili.Size = New System.Drawing.Size(16, 16)
        Me.lblDisponibili.TabIndex = 3
        Me.lblDisponibili.Text = "0"
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggiungi.Location = New System.Drawing.Point(472, 201)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(100, 30)
        Me.btnAggiungi.TabIndex = 1
        Me.btnAggiungi.Text = "Aggiungi"
        Me.btnAggiungi.UseVisualStyleBackColor = True
        '
        'btnElimina
        '
        Me.btnElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimina.Location = New System.Drawing.Point(577, 201)
        Me.btnElimina.Name = "btnElimina"
        Me.btnElimina.Size = New System.Drawing.Size(100, 30)
        Me.btnElimina.TabIndex = 2
        Me.btnElimina.Text = "Elimina"
        Me.btnElimina.UseVisualStyleBackColor = True
        '
        'btnAvanti
        '
        Me.btnAvanti.Location = New System.Drawing.Point(611, 277)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(66, 25)
        Me.btnAvanti.TabIndex = 4
        Me.btnAvanti.Text = "Avanti"
        Me.btnAvanti.UseVisualStyleBackColor = True
        '
        'lblRiferimento
        '
        Me.lblRiferimento.Location = New System.Drawing.Point(6, 277)
        Me.lblRiferimento.Name = "lblRiferimento"
        Me.lblRiferimento.Size = New System.Drawing.Size(590, 30)
        Me.lblRiferimento.TabIndex = 3
        Me.lblRiferimento.Text = "Coordinate riferite agli assi della sezione: origine nello spigolo in basso a sinistra per le sezioni rettangolari e a T, nel centro per le sezioni circolari."
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox3.TabIndex = 36
        Me.PictureBox3.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(69, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(170, 23)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Armature Esistenti"
        '
        'frmInserisciArmatureEsistenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(684, 310)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.lblRiferimento)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.btnElimina)
        Me.Controls.Add(Me.lblDisponibili)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgvArmature)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 349)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 349)
        Me.Name = "frmInserisciArmatureEsistenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.dgvArmature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvArmature As DataGridView
    Friend WithEvents pos As DataGridViewTextBoxColumn
    Friend WithEvents X As DataGridViewTextBoxColumn
    Friend WithEvents Y As DataGridViewTextBoxColumn
    Friend WithEvents Diametro As DataGridViewTextBoxColumn
    Friend WithEvents Area As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblX As Label
    Friend WithEvents txtX As TextBox
    Friend WithEvents lblmmX As Label
    Friend WithEvents lblY As Label
    Friend WithEvents txtY As TextBox
    Friend WithEvents lblmmY As Label
    Friend WithEvents lblDiametro As Label
    Friend WithEvents txtDiametro As TextBox
    Friend WithEvents lblmmDiametro As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblDisponibili As Label
    Friend WithEvents btnAggiungi As Button
    Friend WithEvents btnElimina As Button
    Friend WithEvents btnAvanti As Button
    Friend WithEvents lblRiferimento As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label18 As Label
End Class
