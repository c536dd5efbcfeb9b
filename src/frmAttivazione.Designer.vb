<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAttivazione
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodiceMacchina = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCodiceAttivazione = New System.Windows.Forms.TextBox()
        Me.btnRichiediCodice = New System.Windows.Forms.Button()
        Me.btnAttiva = New System.Windows.Forms.Button()
        Me.btnChiudi = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(55, 37)
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Berlin Sans FB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(69, 11)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(190, 23)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "Attivazione Software"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 60)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Per attivare la copia inviare il Codice Macchina alla Esempio Materiali S.r.l. (R" &
    "ichiedi Codice) e inserire il CODICE DI ATTIVAZIONE ricevuto."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Codice Macchina:"
        '
        'txtCodiceMacchina
        '
        Me.txtCodiceMacchina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceMacchina.Location = New System.Drawing.Point(170, 115)
        Me.txtCodiceMacchina.Name = "txtCodiceMacchina"
        Me.txtCodiceMacchina.ReadOnly = True
        Me.txtCodiceMacchina.Size = New System.Drawing.Size(278, 22)
        Me.txtCodiceMacchina.TabIndex = 4
        Me.txtCodiceMacchina.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Codice di Attivazione:"
        '
        'txtCodiceAttivazione
        '
        Me.txtCodiceAttivazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceAttivazione.Location = New System.Drawing.Point(170, 148)
        Me.txtCodiceAttivazione.Name = "txtCodiceAttivazione"
        Me.txtCodiceAttivazione.Size = New System.Drawing.Size(278, 22)
        Me.txtCodiceAttivazione.TabIndex = 0
        '
        'btnRichiediCodice
        '
        Me.btnRichiediCodice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRichiediCodice.Location = New System.Drawing.Point(12, 193)
        Me.btnRichiediCodice.Name = "btnRichiediCodice"
        Me.btnRichiediCodice.Size = New System.Drawing.Size(130, 30)
        Me.btnRichiediCodice.TabIndex = 3
        Me.btnRichiediCodice.Text = "Richiedi Codice"
        Me.btnRichiediCodice.UseVisualStyleBackColor = True
        '
        'btnAttiva
        '
        Me.btnAttiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttiva.Location = New System.Drawing.Point(254, 193)
        Me.btnAttiva.Name = "btnAttiva"
        Me.btnAttiva.Size = New System.Drawing.Size(94, 30)
        Me.btnAttiva.TabIndex = 1
        Me.btnAttiva.Text = "Attiva"
        Me.btnAttiva.UseVisualStyleBackColor = True
        '
        'btnChiudi
        '
        Me.btnChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChiudi.Location = New System.Drawing.Point(354, 193)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(94, 30)
        Me.btnChiudi.TabIndex = 2
        Me.btnChiudi.Text = "Chiudi"
        Me.btnChiudi.UseVisualStyleBackColor = True
        '
        'frmAttivazione
        '
        Me.AcceptButton = Me.btnAttiva
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(460, 235)
        Me.Controls.Add(Me.btnChiudi)
        Me.Controls.Add(Me.btnAttiva)
        Me.Controls.Add(Me.btnRichiediCodice)
        Me.Controls.Add(Me.txtCodiceAttivazione)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCodiceMacchina)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label40)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(476, 274)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(476, 274)
        Me.Name = "frmAttivazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STRUCTURE.4R"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCodiceMacchina As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtCodiceAttivazione As TextBox
    Friend WithEvents btnRichiediCodice As Button
    Friend WithEvents btnAttiva As Button
    Friend WithEvents btnChiudi As Button
End Class
