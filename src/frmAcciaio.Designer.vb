<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAcciaio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.grbCaratteristiche = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSigla = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtfyk = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtfym = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txteu = New System.Windows.Forms.TextBox()
        Me.grbCoefficienti = New System.Windows.Forms.GroupBox()
        Me.ChkGammaS = New System.Windows.Forms.CheckBox()
        Me.txtGammaS = New System.Windows.Forms.TextBox()
        Me.ChkFC = New System.Windows.Forms.CheckBox()
        Me.txtFC = New System.Windows.Forms.TextBox()
        Me.grbLivelloConoscenza = New System.Windows.Forms.GroupBox()
        Me.rdbLC1 = New System.Windows.Forms.RadioButton()
        Me.rdbLC2 = New System.Windows.Forms.RadioButton()
        Me.rdbLC3 = New System.Windows.Forms.RadioButton()
        Me.grbProgetto = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtfyd = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txteyd = New System.Windows.Forms.TextBox()
        Me.btnConferma = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCaratteristiche.SuspendLayout()
        Me.grbCoefficienti.SuspendLayout()
        Me.grbLivelloConoscenza.SuspendLayout()
        Me.grbProgetto.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(69, 11)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(166, 23)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Acciaio Esistente"
        '
        'grbCaratteristiche
        '
        Me.grbCaratteristiche.Controls.Add(Me.txteu)
        Me.grbCaratteristiche.Controls.Add(Me.Label5)
        Me.grbCaratteristiche.Controls.Add(Me.txtE)
        Me.grbCaratteristiche.Controls.Add(Me.Label4)
        Me.grbCaratteristiche.Controls.Add(Me.txtfym)
        Me.grbCaratteristiche.Controls.Add(Me.Label3)
        Me.grbCaratteristiche.Controls.Add(Me.txtfyk)
        Me.grbCaratteristiche.Controls.Add(Me.Label2)
        Me.grbCaratteristiche.Controls.Add(Me.txtSigla)
        Me.grbCaratteristiche.Controls.Add(Me.Label1)
        Me.grbCaratteristiche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCaratteristiche.Location = New System.Drawing.Point(12, 52)
        Me.grbCaratteristiche.Name = "grbCaratteristiche"
        Me.grbCaratteristiche.Size = New System.Drawing.Size(265, 197)
        Me.grbCaratteristiche.TabIndex = 2
        Me.grbCaratteristiche.TabStop = False
        Me.grbCaratteristiche.Text = " Caratteristiche "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo di acciaio :"
        '
        'txtSigla
        '
        Me.txtSigla.Location = New System.Drawing.Point(140, 27)
        Me.txtSigla.Name = "txtSigla"
        Me.txtSigla.Size = New System.Drawing.Size(90, 22)
        Me.txtSigla.TabIndex = 1
        Me.txtSigla.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "fyk [MPa] :"
        '
        'txtfyk
        '
        Me.txtfyk.Location = New System.Drawing.Point(140, 59)
        Me.txtfyk.Name = "txtfyk"
        Me.txtfyk.Size = New System.Drawing.Size(90, 22)
        Me.txtfyk.TabIndex = 3
        Me.txtfyk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "fym [MPa] :"
        '
        'txtfym
        '
        Me.txtfym.Location = New System.Drawing.Point(140, 91)
        Me.txtfym.Name = "txtfym"
        Me.txtfym.Size = New System.Drawing.Size(90, 22)
        Me.txtfym.TabIndex = 5
        Me.txtfym.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "E [MPa] :"
        '
        'txtE
        '
        Me.txtE.Location = New System.Drawing.Point(140, 123)
        Me.txtE.Name = "txtE"
        Me.txtE.Size = New System.Drawing.Size(90, 22)
        Me.txtE.TabIndex = 7
        Me.txtE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "εu [ - ] :"
        '
        'txteu
        '
        Me.txteu.Location = New System.Drawing.Point(140, 155)
        Me.txteu.Name = "txteu"
        Me.txteu.Size = New System.Drawing.Size(90, 22)
        Me.txteu.TabIndex = 9
        Me.txteu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbCoefficienti
        '
        Me.grbCoefficienti.Controls.Add(Me.txtFC)
        Me.grbCoefficienti.Controls.Add(Me.ChkFC)
        Me.grbCoefficienti.Controls.Add(Me.txtGammaS)
        Me.grbCoefficienti.Controls.Add(Me.ChkGammaS)
        Me.grbCoefficienti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCoefficienti.Location = New System.Drawing.Point(290, 52)
        Me.grbCoefficienti.Name = "grbCoefficienti"
        Me.grbCoefficienti.Size = New System.Drawing.Size(258, 101)
        Me.grbCoefficienti.TabIndex = 3
        Me.grbCoefficienti.TabStop = False
        Me.grbCoefficienti.Text = " Coefficienti "
        '
        'ChkGammaS
        '
        Me.ChkGammaS.AutoSize = True
        Me.ChkGammaS.Location = New System.Drawing.Point(15, 30)
        Me.ChkGammaS.Name = "ChkGammaS"
        Me.ChkGammaS.Size = New System.Drawing.Size(100, 20)
        Me.ChkGammaS.TabIndex = 0
        Me.ChkGammaS.Text = "γs :"
        Me.ChkGammaS.UseVisualStyleBackColor = True
        '
        'txtGammaS
        '
        Me.txtGammaS.Location = New System.Drawing.Point(140, 27)
        Me.txtGammaS.Name = "txtGammaS"
        Me.txtGammaS.Size = New System.Drawing.Size(90, 22)
        Me.txtGammaS.TabIndex = 1
        Me.txtGammaS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkFC
        '
        Me.ChkFC.AutoSize = True
        Me.ChkFC.Location = New System.Drawing.Point(15, 62)
        Me.ChkFC.Name = "ChkFC"
        Me.ChkFC.Size = New System.Drawing.Size(100, 20)
        Me.ChkFC.TabIndex = 2
        Me.ChkFC.Text = "FC :"
        Me.ChkFC.UseVisualStyleBackColor = True
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(140, 59)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(90, 22)
        Me.txtFC.TabIndex = 3
        Me.txtFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbLivelloConoscenza
        '
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC3)
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC2)
        Me.grbLivelloConoscenza.Controls.Add(Me.rdbLC1)
        Me.grbLivelloConoscenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLivelloConoscenza.Location = New System.Drawing.Point(290, 161)
        Me.grbLivelloConoscenza.Name = "grbLivelloConoscenza"
        Me.grbLivelloConoscenza.Size = New System.Drawing.Size(258, 60)
        Me.grbLivelloConoscenza.TabIndex = 4
        Me.grbLivelloConoscenza.TabStop = False
        Me.grbLivelloConoscenza.Text = " Livello di conoscenza "
        '
        'rdbLC1
        '
        Me.rdbLC1.AutoSize = True
        Me.rdbLC1.Location = New System.Drawing.Point(20, 25)
        Me.rdbLC1.Name = "rdbLC1"
        Me.rdbLC1.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC1.TabIndex = 0
        Me.rdbLC1.Text = "LC1"
        Me.rdbLC1.UseVisualStyleBackColor = True
        '
        'rdbLC2
        '
        Me.rdbLC2.AutoSize = True
        Me.rdbLC2.Location = New System.Drawing.Point(100, 25)
        Me.rdbLC2.Name = "rdbLC2"
        Me.rdbLC2.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC2.TabIndex = 1
        Me.rdbLC2.Text = "LC2"
        Me.rdbLC2.UseVisualStyleBackColor = True
        '
        'rdbLC3
        '
        Me.rdbLC3.AutoSize = True
        Me.rdbLC3.Location = New System.Drawing.Point(180, 25)
        Me.rdbLC3.Name = "rdbLC3"
        Me.rdbLC3.Size = New System.Drawing.Size(48, 20)
        Me.rdbLC3.TabIndex = 2
        Me.rdbLC3.Text = "LC3"
        Me.rdbLC3.UseVisualStyleBackColor = True
        '
        'grbProgetto
        '
        Me.grbProgetto.Controls.Add(Me.txteyd)
        Me.grbProgetto.Controls.Add(Me.Label7)
        Me.grbProgetto.Controls.Add(Me.txtfyd)
        Me.grbProgetto.Controls.Add(Me.Label6)
        Me.grbProgetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbProgetto.Location = New System.Drawing.Point(12, 257)
        Me.grbProgetto.Name = "grbProgetto"
        Me.grbProgetto.Size = New System.Drawing.Size(265, 92)
        Me.grbProgetto.TabIndex = 5
        Me.grbProgetto.TabStop = False
        Me.grbProgetto.Text = " Valori di calcolo "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "fyd [MPa] :"
        '
        'txtfyd
        '
        Me.txtfyd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfyd.Location = New System.Drawing.Point(140, 27)
        Me.txtfyd.Name = "txtfyd"
        Me.txtfyd.ReadOnly = True
        Me.txtfyd.Size = New System.Drawing.Size(90, 22)
        Me.txtfyd.TabIndex = 1
        Me.txtfyd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "εyd [ - ] :"
        '
        'txteyd
        '
        Me.txteyd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteyd.Location = New System.Drawing.Point(140, 59)
        Me.txteyd.Name = "txteyd"
        Me.txteyd.ReadOnly = True
        Me.txteyd.Size = New System.Drawing.Size(90, 22)
        Me.txteyd.TabIndex = 3
        Me.txteyd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(454, 323)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 6
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'frmAcciaio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.Add(Me.btnConferma)
        Me.Controls.Add(Me.grbProgetto)
        Me.Controls.Add(Me.grbLivelloConoscenza)
        Me.Controls.Add(Me.grbCoefficienti)
        Me.Controls.Add(Me.grbCaratteristiche)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label40)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(576, 399)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(576, 399)
        Me.Name = "frmAcciaio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbCaratteristiche.ResumeLayout(False)
        Me.grbCaratteristiche.PerformLayout()
        Me.grbCoefficienti.ResumeLayout(False)
        Me.grbCoefficienti.PerformLayout()
        Me.grbLivelloConoscenza.ResumeLayout(False)
        Me.grbLivelloConoscenza.PerformLayout()
        Me.grbProgetto.ResumeLayout(False)
        Me.grbProgetto.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label40 As Label
    Friend WithEvents grbCaratteristiche As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtSigla As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtfyk As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtfym As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtE As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txteu As TextBox
    Friend WithEvents grbCoefficienti As GroupBox
    Friend WithEvents ChkGammaS As CheckBox
    Friend WithEvents txtGammaS As TextBox
    Friend WithEvents ChkFC As CheckBox
    Friend WithEvents txtFC As TextBox
    Friend WithEvents grbLivelloConoscenza As GroupBox
    Friend WithEvents rdbLC1 As RadioButton
    Friend WithEvents rdbLC2 As RadioButton
    Friend WithEvents rdbLC3 As RadioButton
    Friend WithEvents grbProgetto As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtfyd As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txteyd As TextBox
    Friend WithEvents btnConferma As Button
End Class
