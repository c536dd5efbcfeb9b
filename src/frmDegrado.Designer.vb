<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDegrado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDegrado))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTipoSezione = New System.Windows.Forms.Label()
        Me.grb = New System.Windows.Forms.GroupBox()
        Me.txtT8 = New System.Windows.Forms.TextBox()
        Me.txtT7 = New System.Windows.Forms.TextBox()
        Me.txtT6 = New System.Windows.Forms.TextBox()
        Me.txtT5 = New System.Windows.Forms.TextBox()
        Me.txtT4 = New System.Windows.Forms.TextBox()
        Me.txtT3 = New System.Windows.Forms.TextBox()
        Me.txtT2 = New System.Windows.Forms.TextBox()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblT8 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.btnConferma = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grb.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(347, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "GEOMETRIA SEZIONE: "
        '
        'lblTipoSezione
        '
        Me.lblTipoSezione.AutoSize = True
        Me.lblTipoSezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoSezione.Location = New System.Drawing.Point(347, 69)
        Me.lblTipoSezione.Name = "lblTipoSezione"
        Me.lblTipoSezione.Size = New System.Drawing.Size(17, 16)
        Me.lblTipoSezione.TabIndex = 0
        Me.lblTipoSezione.Text = "X"
        '
        'grb
        '
        Me.grb.Controls.Add(Me.txtT8)
        Me.grb.Controls.Add(Me.txtT7)
        Me.grb.Controls.Add(Me.txtT6)
        Me.grb.Controls.Add(Me.txtT5)
        Me.grb.Controls.Add(Me.txtT4)
        Me.grb.Controls.Add(Me.txtT3)
        Me.grb.Controls.Add(Me.txtT2)
        Me.grb.Controls.Add(Me.txtT1)
        Me.grb.Controls.Add(Me.Label9)
        Me.grb.Controls.Add(Me.lblT8)
        Me.grb.Controls.Add(Me.Label8)
        Me.grb.Controls.Add(Me.lblT7)
        Me.grb.Controls.Add(Me.Label7)
        Me.grb.Controls.Add(Me.lblT6)
        Me.grb.Controls.Add(Me.Label6)
        Me.grb.Controls.Add(Me.lblT5)
        Me.grb.Controls.Add(Me.Label5)
        Me.grb.Controls.Add(Me.lblT4)
        Me.grb.Controls.Add(Me.Label4)
        Me.grb.Controls.Add(Me.lblT3)
        Me.grb.Controls.Add(Me.Label3)
        Me.grb.Controls.Add(Me.lblT2)
        Me.grb.Controls.Add(Me.Label2)
        Me.grb.Controls.Add(Me.lblT1)
        Me.grb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grb.Location = New System.Drawing.Point(350, 107)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(218, 273)
        Me.grb.TabIndex = 2
        Me.grb.TabStop = False
        Me.grb.Text = " Spessori di copriferro staccato "
        '
        'txtT8
        '
        Me.txtT8.Location = New System.Drawing.Point(75, 240)
        Me.txtT8.Name = "txtT8"
        Me.txtT8.Size = New System.Drawing.Size(73, 22)
        Me.txtT8.TabIndex = 1
        Me.txtT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT7
        '
        Me.txtT7.Location = New System.Drawing.Point(75, 209)
        Me.txtT7.Name = "txtT7"
        Me.txtT7.Size = New System.Drawing.Size(73, 22)
        Me.txtT7.TabIndex = 1
        Me.txtT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT6
        '
        Me.txtT6.Location = New System.Drawing.Point(75, 178)
        Me.txtT6.Name = "txtT6"
        Me.txtT6.Size = New System.Drawing.Size(73, 22)
        Me.txtT6.TabIndex = 1
        Me.txtT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT5
        '
        Me.txtT5.Location = New System.Drawing.Point(75, 147)
        Me.txtT5.Name = "txtT5"
        Me.txtT5.Size = New System.Drawing.Size(73, 22)
        Me.txtT5.TabIndex = 1
        Me.txtT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT4
        '
        Me.txtT4.Location = New System.Drawing.Point(75, 116)
        Me.txtT4.Name = "txtT4"
        Me.txtT4.Size = New System.Drawing.Size(73, 22)
        Me.txtT4.TabIndex = 1
        Me.txtT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT3
        '
        Me.txtT3.Location = New System.Drawing.Point(75, 85)
        Me.txtT3.Name = "txtT3"
        Me.txtT3.Size = New System.Drawing.Size(73, 22)
        Me.txtT3.TabIndex = 1
        Me.txtT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT2
        '
        Me.txtT2.Location = New System.Drawing.Point(75, 54)
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New System.Drawing.Size(73, 22)
        Me.txtT2.TabIndex = 1
        Me.txtT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT1
        '
        Me.txtT1.Location = New System.Drawing.Point(75, 24)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New System.Drawing.Size(73, 22)
        Me.txtT1.TabIndex = 1
        Me.txtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(154, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "mm"
        '
        'lblT8
        '
        Me.lblT8.AutoSize = True
        Me.lblT8.Location = New System.Drawing.Point(32, 243)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.Size = New System.Drawing.Size(27, 16)
        Me.lblT8.TabIndex = 0
        Me.lblT8.Text = "T8:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(154, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "mm"
        '
        'lblT7
        '
        Me.lblT7.AutoSize = True
        Me.lblT7.Location = New System.Drawing.Point(32, 212)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(27, 16)
        Me.lblT7.TabIndex = 0
        Me.lblT7.Text = "T7:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(154, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "mm"
        '
        'lblT6
        '
        Me.lblT6.AutoSize = True
        Me.lblT6.Location = New System.Drawing.Point(32, 181)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(27, 16)
        Me.lblT6.TabIndex = 0
        Me.lblT6.Text = "T6:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(154, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "mm"
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.Location = New System.Drawing.Point(32, 150)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(27, 16)
        Me.lblT5.TabIndex = 0
        Me.lblT5.Text = "T5:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(154, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "mm"
        '
        'lblT4
        '
        Me.lblT4.AutoSize = True
        Me.lblT4.Location = New System.Drawing.Point(32, 119)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(27, 16)
        Me.lblT4.TabIndex = 0
        Me.lblT4.Text = "T4:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(154, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "mm"
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.Location = New System.Drawing.Point(32, 88)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(27, 16)
        Me.lblT3.TabIndex = 0
        Me.lblT3.Text = "T3:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(154, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "mm"
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.Location = New System.Drawing.Point(32, 57)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(27, 16)
        Me.lblT2.TabIndex = 0
        Me.lblT2.Text = "T2:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(154, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "mm"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.Location = New System.Drawing.Point(32, 27)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(27, 16)
        Me.lblT1.TabIndex = 0
        Me.lblT1.Text = "T1:"
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(474, 389)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 3
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(69, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 23)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Degrado del Calcestruzzo"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(2, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(339, 373)
        Me.PictureBox1.TabIndex = 24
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
        'frmDegrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(572, 423)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.grb)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnConferma)
        Me.Controls.Add(Me.lblTipoSezione)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(588, 462)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(588, 462)
        Me.Name = "frmDegrado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        Me.grb.ResumeLayout(False)
        Me.grb.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents lblTipoSezione As Label
    Friend WithEvents grb As GroupBox
    Friend WithEvents lblT1 As Label
    Friend WithEvents lblT8 As Label
    Friend WithEvents lblT7 As Label
    Friend WithEvents lblT6 As Label
    Friend WithEvents lblT5 As Label
    Friend WithEvents lblT4 As Label
    Friend WithEvents lblT3 As Label
    Friend WithEvents lblT2 As Label
    Friend WithEvents txtT1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtT8 As TextBox
    Friend WithEvents txtT7 As TextBox
    Friend WithEvents txtT6 As TextBox
    Friend WithEvents txtT5 As TextBox
    Friend WithEvents txtT4 As TextBox
    Friend WithEvents txtT3 As TextBox
    Friend WithEvents txtT2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnConferma As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
