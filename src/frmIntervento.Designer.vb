<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmIntervento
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntervento))
        Me.btnConferma = New System.Windows.Forms.Button()
        Me.grb = New System.Windows.Forms.GroupBox()
        Me.txtR8 = New System.Windows.Forms.TextBox()
        Me.txtR7 = New System.Windows.Forms.TextBox()
        Me.txtR6 = New System.Windows.Forms.TextBox()
        Me.txtR5 = New System.Windows.Forms.TextBox()
        Me.txtR4 = New System.Windows.Forms.TextBox()
        Me.txtR3 = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.txtR1 = New System.Windows.Forms.TextBox()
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
        Me.lblTipoSezione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grb.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(400, 391)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(94, 30)
        Me.btnConferma.TabIndex = 10
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'grb
        '
        Me.grb.Controls.Add(Me.txtR8)
        Me.grb.Controls.Add(Me.txtR7)
        Me.grb.Controls.Add(Me.txtR6)
        Me.grb.Controls.Add(Me.txtR5)
        Me.grb.Controls.Add(Me.txtR4)
        Me.grb.Controls.Add(Me.txtR3)
        Me.grb.Controls.Add(Me.txtR2)
        Me.grb.Controls.Add(Me.txtR1)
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
        Me.grb.Location = New System.Drawing.Point(272, 111)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(222, 270)
        Me.grb.TabIndex = 9
        Me.grb.TabStop = False
        Me.grb.Text = " Spessori applicativi "
        '
        'txtR8
        '
        Me.txtR8.Location = New System.Drawing.Point(75, 240)
        Me.txtR8.Name = "txtR8"
        Me.txtR8.Size = New System.Drawing.Size(73, 22)
        Me.txtR8.TabIndex = 1
        Me.txtR8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR7
        '
        Me.txtR7.Location = New System.Drawing.Point(75, 209)
        Me.txtR7.Name = "txtR7"
        Me.txtR7.Size = New System.Drawing.Size(73, 22)
        Me.txtR7.TabIndex = 1
        Me.txtR7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR6
        '
        Me.txtR6.Location = New System.Drawing.Point(75, 178)
        Me.txtR6.Name = "txtR6"
        Me.txtR6.Size = New System.Drawing.Size(73, 22)
        Me.txtR6.TabIndex = 1
        Me.txtR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR5
        '
        Me.txtR5.Location = New System.Drawing.Point(75, 147)
        Me.txtR5.Name = "txtR5"
        Me.txtR5.Size = New System.Drawing.Size(73, 22)
        Me.txtR5.TabIndex = 1
        Me.txtR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR4
        '
        Me.txtR4.Location = New System.Drawing.Point(75, 116)
        Me.txtR4.Name = "txtR4"
        Me.txtR4.Size = New System.Drawing.Size(73, 22)
        Me.txtR4.TabIndex = 1
        Me.txtR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR3
        '
        Me.txtR3.Location = New System.Drawing.Point(75, 85)
        Me.txtR3.Name = "txtR3"
        Me.txtR3.Size = New System.Drawing.Size(73, 22)
        Me.txtR3.TabIndex = 1
        Me.txtR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR2
        '
        Me.txtR2.Location = New System.Drawing.Point(75, 54)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(73, 22)
        Me.txtR2.TabIndex = 1
        Me.txtR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtR1
        '
        Me.txtR1.Location = New System.Drawing.Point(75, 24)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(73, 22)
        Me.txtR1.TabIndex = 1
        Me.txtR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.lblT8.Size = New System.Drawing.Size(28, 16)
        Me.lblT8.TabIndex = 0
        Me.lblT8.Text = "R8:"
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
        Me.lblT7.Size = New System.Drawing.Size(28, 16)
        Me.lblT7.TabIndex = 0
        Me.lblT7.Text = "R7:"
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
        Me.lblT6.Size = New System.Drawing.Size(28, 16)
        Me.lblT6.TabIndex = 0
        Me.lblT6.Text = "R6:"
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
        Me.lblT5.Size = New System.Drawing.Size(28, 16)
        Me.lblT5.TabIndex = 0
        Me.lblT5.Text = "R5:"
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
        Me.lblT4.Size = New System.Drawing.Size(28, 16)
        Me.lblT4.TabIndex = 0
        Me.lblT4.Text = "R4:"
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
        Me.lblT3.Size = New System.Drawing.Size(28, 16)
        Me.lblT3.TabIndex = 0
        Me.lblT3.Text = "R3:"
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
        Me.lblT2.Size = New System.Drawing.Size(28, 16)
        Me.lblT2.TabIndex = 0
        Me.lblT2.Text = "R2:"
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
        Me.lblT1.Size = New System.Drawing.Size(28, 16)
        Me.lblT1.TabIndex = 0
        Me.lblT1.Text = "R1:"
        '
        'lblTipoSezione
        '
        Me.lblTipoSezione.AutoSize = True
        Me.lblTipoSezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoSezione.Location = New System.Drawing.Point(269, 69)
        Me.lblTipoSezione.Name = "lblTipoSezione"
        Me.lblTipoSezione.Size = New System.Drawing.Size(17, 16)
        Me.lblTipoSezione.TabIndex = 4
        Me.lblTipoSezione.Text = "X"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(269, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "GEOMETRIA SEZIONE: "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(2, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(261, 375)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(69, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(207, 23)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Soluzione di Intervento"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'frmIntervento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(498, 423)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnConferma)
        Me.Controls.Add(Me.grb)
        Me.Controls.Add(Me.lblTipoSezione)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(514, 462)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(514, 462)
        Me.Name = "frmIntervento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        Me.grb.ResumeLayout(False)
        Me.grb.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnConferma As Button
    Friend WithEvents grb As GroupBox
    Friend WithEvents txtR8 As TextBox
    Friend WithEvents txtR7 As TextBox
    Friend WithEvents txtR6 As TextBox
    Friend WithEvents txtR5 As TextBox
    Friend WithEvents txtR4 As TextBox
    Friend WithEvents txtR3 As TextBox
    Friend WithEvents txtR2 As TextBox
    Friend WithEvents txtR1 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents lblT8 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblT7 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblT6 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblT5 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblT4 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lblT3 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblT2 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblT1 As Label
    Friend WithEvents lblTipoSezione As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox3 As PictureBox
End Class
