<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscretizzazione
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
        Me.grbFibre = New System.Windows.Forms.GroupBox()
        Me.grbPassi = New System.Windows.Forms.GroupBox()
        Me.btnConferma = New System.Windows.Forms.Button()
        Me.lblNx = New System.Windows.Forms.Label()
        Me.txtNx = New System.Windows.Forms.TextBox()
        Me.lblDescrizioneNx = New System.Windows.Forms.Label()
        Me.lblNy = New System.Windows.Forms.Label()
        Me.txtNy = New System.Windows.Forms.TextBox()
        Me.lblDescrizioneNy = New System.Windows.Forms.Label()
        Me.lblN1 = New System.Windows.Forms.Label()
        Me.txtN1 = New System.Windows.Forms.TextBox()
        Me.lblDescrizioneN1 = New System.Windows.Forms.Label()
        Me.lblN2 = New System.Windows.Forms.Label()
        Me.txtN2 = New System.Windows.Forms.TextBox()
        Me.lblDescrizioneN2 = New System.Windows.Forms.Label()
        Me.lblN_Chi = New System.Windows.Forms.Label()
        Me.txtN_Chi = New System.Windows.Forms.TextBox()
        Me.lblDescrizioneN_Chi = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbFibre.SuspendLayout()
        Me.grbPassi.SuspendLayout()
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
        Me.Label18.Size = New System.Drawing.Size(140, 23)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Discretizzazione"
        '
        'grbFibre
        '
        Me.grbFibre.Controls.Add(Me.lblNx)
        Me.grbFibre.Controls.Add(Me.txtNx)
        Me.grbFibre.Controls.Add(Me.lblDescrizioneNx)
        Me.grbFibre.Controls.Add(Me.lblNy)
        Me.grbFibre.Controls.Add(Me.txtNy)
        Me.grbFibre.Controls.Add(Me.lblDescrizioneNy)
        Me.grbFibre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFibre.Location = New System.Drawing.Point(10, 50)
        Me.grbFibre.Name = "grbFibre"
        Me.grbFibre.Size = New System.Drawing.Size(380, 90)
        Me.grbFibre.TabIndex = 1
        Me.grbFibre.TabStop = False
        Me.grbFibre.Text = " Griglia delle fibre "
        '
        'grbPassi
        '
        Me.grbPassi.Controls.Add(Me.lblN1)
        Me.grbPassi.Controls.Add(Me.txtN1)
        Me.grbPassi.Controls.Add(Me.lblDescrizioneN1)
        Me.grbPassi.Controls.Add(Me.lblN2)
        Me.grbPassi.Controls.Add(Me.txtN2)
        Me.grbPassi.Controls.Add(Me.lblDescrizioneN2)
        Me.grbPassi.Controls.Add(Me.lblN_Chi)
        Me.grbPassi.Controls.Add(Me.txtN_Chi)
        Me.grbPassi.Controls.Add(Me.lblDescrizioneN_Chi)
        Me.grbPassi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPassi.Location = New System.Drawing.Point(10, 150)
        Me.grbPassi.Name = "grbPassi"
        Me.grbPassi.Size = New System.Drawing.Size(380, 120)
        Me.grbPassi.TabIndex = 2
        Me.grbPassi.TabStop = False
        Me.grbPassi.Text = " Suddivisioni di calcolo "
        '
        'lblNx
        '
        Me.lblNx.AutoSize = True
        Me.lblNx.Location = New System.Drawing.Point(15, 28)
        Me.lblNx.Name = "lblNx"
        Me.lblNx.TabIndex = 0
        Me.lblNx.Text = "Nx:"
        '
        'txtNx
        '
        Me.txtNx.Location = New System.Drawing.Point(75, 25)
        Me.txtNx.Name = "txtNx"
        Me.txtNx.Size = New System.Drawing.Size(60, 22)
        Me.txtNx.TabIndex = 0
        Me.txtNx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDescrizioneNx
        '
        Me.lblDescrizioneNx.AutoSize = True
        Me.lblDescrizioneNx.Location = New System.Drawing.Point(141, 28)
        Me.lblDescrizioneNx.Name = "lblDescrizioneNx"
        Me.lblDescrizioneNx.TabIndex = 0
        Me.lblDescrizioneNx.Text = "fibre lungo X"
        '
        'lblNy
        '
        Me.lblNy.AutoSize = True
        Me.lblNy.Location = New System.Drawing.Point(15, 58)
        Me.lblNy.Name = "lblNy"
        Me.lblNy.TabIndex = 0
        Me.lblNy.Text = "Ny:"
        '
        'txtNy
        '
        Me.txtNy.Location = New System.Drawing.Point(75, 55)
        Me.txtNy.Name = "txtNy"
        Me.txtNy.Size = New System.Drawing.Size(60, 22)
        Me.txtNy.TabIndex = 1
        Me.txtNy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDescrizioneNy
        '
        Me.lblDescrizioneNy.AutoSize = True
        Me.lblDescrizioneNy.Location = New System.Drawing.Point(141, 58)
        Me.lblDescrizioneNy.Name = "lblDescrizioneNy"
        Me.lblDescrizioneNy.TabIndex = 0
        Me.lblDescrizioneNy.Text = "fibre lungo Y"
        '
        'lblN1
        '
        Me.lblN1.AutoSize = True
        Me.lblN1.Location = New System.Drawing.Point(15, 28)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.TabIndex = 0
        Me.lblN1.Text = "N1:"
        '
        'txtN1
        '
        Me.txtN1.Location = New System.Drawing.Point(75, 25)
        Me.txtN1.Name = "txtN1"
        Me.txtN1.Size = New System.Drawing.Size(60, 22)
        Me.txtN1.TabIndex = 2
        Me.txtN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDescrizioneN1
        '
        Me.lblDescrizioneN1.AutoSize = True
        Me.lblDescrizioneN1.Location = New System.Drawing.Point(141, 28)
        Me.lblDescrizioneN1.Name = "lblDescrizioneN1"
        Me.lblDescrizioneN1.TabIndex = 0
        Me.lblDescrizioneN1.Text = "piani del dominio attorno a etu"
        '
        'lblN2
        '
        Me.lblN2.AutoSize = True
        Me.lblN2.Location = New System.Drawing.Point(15, 58)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.TabIndex = 0
        Me.lblN2.Text = "N2:"
        '
        'txtN2
        '
        Me.txtN2.Location = New System.Drawing.Point(75, 55)
        Me.txtN2.Name = "txtN2"
        Me.txtN2.Size = New System.Drawing.Size(60, 22)
        Me.txtN2.TabIndex = 3
        Me.txtN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDescrizioneN2
        '
        Me.lblDescrizioneN2.AutoSize = True
        Me.lblDescrizioneN2.Location = New System.Drawing.Point(141, 58)
        Me.lblDescrizioneN2.Name = "lblDescrizioneN2"
        Me.lblDescrizioneN2.TabIndex = 0
        Me.lblDescrizioneN2.Text = "piani attorno a ecu e a ec2"
        '
        'lblN_Chi
        '
        Me.lblN_Chi.AutoSize = True
        Me.lblN_Chi.Location = New System.Drawing.Point(15, 88)
        Me.lblN_Chi.Name = "lblN_Chi"
        Me.lblN_Chi.TabIndex = 0
        Me.lblN_Chi.Text = "N_Chi:"
        '
        'txtN_Chi
        '
        Me.txtN_Chi.Location = New System.Drawing.Point(75, 85)
        Me.txtN_Chi.Name = "txtN_Chi"
        Me.txtN_Chi.Size = New System.Drawing.Size(60, 22)
        Me.txtN_Chi.TabIndex = 4
        Me.txtN_Chi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDescrizioneN_Chi
        '
        Me.lblDescrizioneN_Chi.AutoSize = True
        Me.lblDescrizioneN_Chi.Location = New System.Drawing.Point(141, 88)
        Me.lblDescrizioneN_Chi.Name = "lblDescrizioneN_Chi"
        Me.lblDescrizioneN_Chi.TabIndex = 0
        Me.lblDescrizioneN_Chi.Text = "passi di curvatura M-Chi"
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(296, 280)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 3
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'frmDiscretizzazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 318)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.grbFibre)
        Me.Controls.Add(Me.grbPassi)
        Me.Controls.Add(Me.btnConferma)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(416, 357)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(416, 357)
        Me.Name = "frmDiscretizzazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbFibre.ResumeLayout(False)
        Me.grbFibre.PerformLayout()
        Me.grbPassi.ResumeLayout(False)
        Me.grbPassi.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents grbFibre As GroupBox
    Friend WithEvents grbPassi As GroupBox
    Friend WithEvents btnConferma As Button
    Friend WithEvents lblNx As Label
    Friend WithEvents txtNx As TextBox
    Friend WithEvents lblDescrizioneNx As Label
    Friend WithEvents lblNy As Label
    Friend WithEvents txtNy As TextBox
    Friend WithEvents lblDescrizioneNy As Label
    Friend WithEvents lblN1 As Label
    Friend WithEvents txtN1 As TextBox
    Friend WithEvents lblDescrizioneN1 As Label
    Friend WithEvents lblN2 As Label
    Friend WithEvents txtN2 As TextBox
    Friend WithEvents lblDescrizioneN2 As Label
    Friend WithEvents lblN_Chi As Label
    Friend WithEvents txtN_Chi As TextBox
    Friend WithEvents lblDescrizioneN_Chi As Label
End Class
