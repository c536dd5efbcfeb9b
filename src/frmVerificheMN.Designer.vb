<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerificheMN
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVerificheMN))
        Me.dgvVerifiche = New System.Windows.Forms.DataGridView()
        Me.N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MxRsup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MxRinf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.My = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyRSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyRInf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Alfa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Verifica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbINT = New System.Windows.Forms.RadioButton()
        Me.rdbDEG = New System.Windows.Forms.RadioButton()
        Me.rdbORI = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvVerifiche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvVerifiche
        '
        Me.dgvVerifiche.AllowUserToAddRows = False
        Me.dgvVerifiche.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvVerifiche.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvVerifiche.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVerifiche.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.N, Me.Mx, Me.MxRsup, Me.MxRinf, Me.My, Me.MyRSup, Me.MyRInf, Me.Alfa, Me.Verifica})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVerifiche.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvVerifiche.Location = New System.Drawing.Point(10, 92)
        Me.dgvVerifiche.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvVerifiche.MaximumSize = New System.Drawing.Size(1142, 454)
        Me.dgvVerifiche.MinimumSize = New System.Drawing.Size(1142, 454)
        Me.dgvVerifiche.Name = "dgvVerifiche"
        Me.dgvVerifiche.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvVerifiche.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvVerifiche.RowHeadersWidth = 51
        Me.dgvVerifiche.Size = New System.Drawing.Size(1142, 454)
        Me.dgvVerifiche.TabIndex = 1
        '
        'N
        '
        Me.N.HeaderText = "Nsd (kN)"
        Me.N.MinimumWidth = 6
        Me.N.Name = "N"
        Me.N.ReadOnly = True
        Me.N.Width = 125
        '
        'Mx
        '
        Me.Mx.HeaderText = "MXsd (kNm)"
        Me.Mx.MinimumWidth = 6
        Me.Mx.Name = "Mx"
        Me.Mx.ReadOnly = True
        Me.Mx.Width = 90
        '
        'MxRsup
        '
        Me.MxRsup.HeaderText = "MXrd,S (kNm)"
        Me.MxRsup.MinimumWidth = 6
        Me.MxRsup.Name = "MxRsup"
        Me.MxRsup.ReadOnly = True
        Me.MxRsup.Width = 90
        '
        'MxRinf
        '
        Me.MxRinf.HeaderText = "MXrd,I (kNm)"
        Me.MxRinf.MinimumWidth = 6
        Me.MxRinf.Name = "MxRinf"
        Me.MxRinf.ReadOnly = True
        Me.MxRinf.Width = 90
        '
        'My
        '
        Me.My.HeaderText = "MYsd (kNm)"
        Me.My.MinimumWidth = 6
        Me.My.Name = "My"
        Me.My.ReadOnly = True
        Me.My.Width = 90
        '
        'MyRSup
        '
        Me.MyRSup.HeaderText = "MYrd,S (kNm)"
        Me.MyRSup.MinimumWidth = 6
        Me.MyRSup.Name = "MyRSup"
        Me.MyRSup.ReadOnly = True
        Me.MyRSup.Width = 90
        '
        'MyRInf
        '
        Me.MyRInf.HeaderText = "MYrd,I (kNm)"
        Me.MyRInf.MinimumWidth = 6
        Me.MyRInf.Name = "MyRInf"
        Me.MyRInf.ReadOnly = True
        Me.MyRInf.Width = 90
        '
        'Alfa
        '
        Me.Alfa.HeaderText = "Alfa"
        Me.Alfa.MinimumWidth = 6
        Me.Alfa.Name = "Alfa"
        Me.Alfa.ReadOnly = True
        Me.Alfa.Width = 70
        '
        'Verifica
        '
        Me.Verifica.HeaderText = "Verifica"
        Me.Verifica.MinimumWidth = 6
        Me.Verifica.Name = "Verifica"
        Me.Verifica.ReadOnly = True
        Me.Verifica.Width = 125
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rdbINT)
        Me.GroupBox1.Controls.Add(Me.rdbDEG)
        Me.GroupBox1.Controls.Add(Me.rdbORI)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(720, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(431, 76)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SEZIONE "
        '
        'rdbINT
        '
        Me.rdbINT.AutoSize = True
        Me.rdbINT.Location = New System.Drawing.Point(284, 28)
        Me.rdbINT.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbINT.Name = "rdbINT"
        Me.rdbINT.Size = New System.Drawing.Size(103, 24)
        Me.rdbINT.TabIndex = 4
        Me.rdbINT.TabStop = True
        Me.rdbINT.Text = "Intervento"
        Me.rdbINT.UseVisualStyleBackColor = True
        '
        'rdbDEG
        '
        Me.rdbDEG.AutoSize = True
        Me.rdbDEG.Location = New System.Drawing.Point(158, 28)
        Me.rdbDEG.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbDEG.Name = "rdbDEG"
        Me.rdbDEG.Size = New System.Drawing.Size(94, 24)
        Me.rdbDEG.TabIndex = 4
        Me.rdbDEG.TabStop = True
        Me.rdbDEG.Text = "Degrado"
        Me.rdbDEG.UseVisualStyleBackColor = True
        '
        'rdbORI
        '
        Me.rdbORI.AutoSize = True
        Me.rdbORI.Location = New System.Drawing.Point(24, 28)
        Me.rdbORI.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbORI.Name = "rdbORI"
        Me.rdbORI.Size = New System.Drawing.Size(103, 24)
        Me.rdbORI.TabIndex = 4
        Me.rdbORI.TabStop = True
        Me.rdbORI.Text = "Originaria"
        Me.rdbORI.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 46)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 14)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(265, 30)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Pressoflessione Deviata"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 51)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 18)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "D.M. 17.01.18 - Espressione [4.1.19]"
        '
        'frmVerificheMN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1165, 559)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgvVerifiche)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVerificheMN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "STRUCTURE.4R"
        CType(Me.dgvVerifiche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvVerifiche As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents rdbORI As RadioButton
    Friend WithEvents rdbINT As RadioButton
    Friend WithEvents rdbDEG As RadioButton
    Friend WithEvents N As DataGridViewTextBoxColumn
    Friend WithEvents Mx As DataGridViewTextBoxColumn
    Friend WithEvents MxRsup As DataGridViewTextBoxColumn
    Friend WithEvents MxRinf As DataGridViewTextBoxColumn
    Friend WithEvents My As DataGridViewTextBoxColumn
    Friend WithEvents MyRSup As DataGridViewTextBoxColumn
    Friend WithEvents MyRInf As DataGridViewTextBoxColumn
    Friend WithEvents Alfa As DataGridViewTextBoxColumn
    Friend WithEvents Verifica As DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
End Class
