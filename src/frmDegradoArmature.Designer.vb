<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDegradoArmature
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
    ' Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDegradoArmature))
        Me.DGVArmatureDegradate = New System.Windows.Forms.DataGridView()
        Me.pos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiametroResiduo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaResidua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnInserisci = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.DGVArmatureDegradate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVArmatureDegradate
        '
        Me.DGVArmatureDegradate.AllowUserToAddRows = False
        Me.DGVArmatureDegradate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArmatureDegradate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pos, Me.X, Me.Y, Me.Diametro, Me.Area, Me.DiametroResiduo, Me.AreaResidua})
        Me.DGVArmatureDegradate.Location = New System.Drawing.Point(187, 46)
        Me.DGVArmatureDegradate.Name = "DGVArmatureDegradate"
        Me.DGVArmatureDegradate.ReadOnly = True
        ' Mono: after CellClick a click leaves only its cell selected, not the row the buttons read.
        Me.DGVArmatureDegradate.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArmatureDegradate.Size = New System.Drawing.Size(608, 291)
        Me.DGVArmatureDegradate.TabIndex = 11
        '
        'pos
        '
        Me.pos.HeaderText = "POS"
        Me.pos.Name = "pos"
        Me.pos.ReadOnly = True
        Me.pos.Width = 60
        '
        'X
        '
        Me.X.HeaderText = "X ( mm )"
        Me.X.Name = "X"
        Me.X.ReadOnly = True
        Me.X.Width = 70
        '
        'Y
        '
        Me.Y.HeaderText = "Y ( mm )"
        Me.Y.Name = "Y"
        Me.Y.ReadOnly = True
        Me.Y.Width = 70
        '
        'Diametro
        '
        Me.Diametro.HeaderText = "Ø ( mm )"
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        Me.Diametro.Width = 80
        '
        'Area
        '
        Me.Area.HeaderText = "Area ( mm² )"
        Me.Area.Name = "Area"
        Me.Area.ReadOnly = True
        '
        'DiametroResiduo
        '
        Me.DiametroResiduo.HeaderText = "Ø Residuo  ( mm )"
        Me.DiametroResiduo.Name = "DiametroResiduo"
        Me.DiametroResiduo.ReadOnly = True
        Me.DiametroResiduo.Width = 70
        '
        'AreaResidua
        '
        Me.AreaResidua.HeaderText = "Area Residua    ( mm² )"
        Me.AreaResidua.Name = "AreaResidua"
        Me.AreaResidua.ReadOnly = True
        Me.AreaResidua.Width = 110
        '
        'btnInserisci
        '
        Me.btnInserisci.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInserisci.Location = New System.Drawing.Point(462, 345)
        Me.btnInserisci.Name = "btnInserisci"
        Me.btnInserisci.Size = New System.Drawing.Size(212, 30)
        Me.btnInserisci.TabIndex = 12
        Me.btnInserisci.Text = "Imposta diametro residuo"
        Me.btnInserisci.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(69, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(295, 23)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Degrado delle Armature Esistenti"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(2, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 333)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(714, 345)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(81, 30)
        Me.btnOK.TabIndex = 33
        Me.btnOK.Text = "Avanti"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmDegradoArmature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(802, 383)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnInserisci)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.DGVArmatureDegradate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(818, 422)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(818, 422)
        Me.Name = "frmDegradoArmature"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.DGVArmatureDegradate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGVArmatureDegradate As DataGridView
    Friend WithEvents btnInserisci As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents pos As DataGridViewTextBoxColumn
    Friend WithEvents X As DataGridViewTextBoxColumn
    Friend WithEvents Y As DataGridViewTextBoxColumn
    Friend WithEvents Diametro As DataGridViewTextBoxColumn
    Friend WithEvents Area As DataGridViewTextBoxColumn
    Friend WithEvents DiametroResiduo As DataGridViewTextBoxColumn
    Friend WithEvents AreaResidua As DataGridViewTextBoxColumn
    Friend WithEvents btnOK As Button
End Class
