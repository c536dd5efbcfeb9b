<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRuotaSezione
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAngolo = New System.Windows.Forms.TextBox()
        Me.btnRuota = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Angolo di rotazione (deg):"
        '
        'txtAngolo
        '
        Me.txtAngolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngolo.Location = New System.Drawing.Point(189, 34)
        Me.txtAngolo.Name = "txtAngolo"
        Me.txtAngolo.Size = New System.Drawing.Size(107, 22)
        Me.txtAngolo.TabIndex = 1
        Me.txtAngolo.Text = "0"
        Me.txtAngolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRuota
        '
        Me.btnRuota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRuota.Location = New System.Drawing.Point(189, 81)
        Me.btnRuota.Name = "btnRuota"
        Me.btnRuota.Size = New System.Drawing.Size(107, 26)
        Me.btnRuota.TabIndex = 2
        Me.btnRuota.Text = "Ruota Sezione"
        Me.btnRuota.UseVisualStyleBackColor = True
        '
        'frmRuotaSezione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 119)
        Me.Controls.Add(Me.btnRuota)
        Me.Controls.Add(Me.txtAngolo)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRuotaSezione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GA - Jacketing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txtAngolo As TextBox
    Friend WithEvents btnRuota As Button

End Class
