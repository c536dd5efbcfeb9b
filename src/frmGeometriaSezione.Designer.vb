<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeometriaSezione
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
        Me.Pannello = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkRettangolarePiena = New System.Windows.Forms.CheckBox()
        Me.chkRettangolareCava = New System.Windows.Forms.CheckBox()
        Me.chkCircolarePiena = New System.Windows.Forms.CheckBox()
        Me.chkCircolareCava = New System.Windows.Forms.CheckBox()
        Me.chkT = New System.Windows.Forms.CheckBox()
        Me.chkDegrado1 = New System.Windows.Forms.CheckBox()
        Me.chkDegrado2 = New System.Windows.Forms.CheckBox()
        Me.chkDegrado3 = New System.Windows.Forms.CheckBox()
        Me.chkDegrado4 = New System.Windows.Forms.CheckBox()
        Me.chkDegrado5 = New System.Windows.Forms.CheckBox()
        Me.chkIntervento1 = New System.Windows.Forms.CheckBox()
        Me.chkIntervento2 = New System.Windows.Forms.CheckBox()
        Me.chkIntervento3 = New System.Windows.Forms.CheckBox()
        Me.chkIntervento4 = New System.Windows.Forms.CheckBox()
        Me.chkIntervento5 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Pannello
        '
        Me.Pannello.Location = New System.Drawing.Point(16, 15)
        Me.Pannello.Margin = New System.Windows.Forms.Padding(4)
        Me.Pannello.Name = "Pannello"
        Me.Pannello.Size = New System.Drawing.Size(667, 615)
        Me.Pannello.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(545, 638)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkRettangolarePiena
        '
        Me.chkRettangolarePiena.AutoSize = True
        Me.chkRettangolarePiena.Location = New System.Drawing.Point(703, 25)
        Me.chkRettangolarePiena.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRettangolarePiena.Name = "chkRettangolarePiena"
        Me.chkRettangolarePiena.Size = New System.Drawing.Size(148, 21)
        Me.chkRettangolarePiena.TabIndex = 2
        Me.chkRettangolarePiena.Text = "RettangolarePiena"
        Me.chkRettangolarePiena.UseVisualStyleBackColor = True
        '
        'chkRettangolareCava
        '
        Me.chkRettangolareCava.AutoSize = True
        Me.chkRettangolareCava.Location = New System.Drawing.Point(703, 54)
        Me.chkRettangolareCava.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRettangolareCava.Name = "chkRettangolareCava"
        Me.chkRettangolareCava.Size = New System.Drawing.Size(144, 21)
        Me.chkRettangolareCava.TabIndex = 2
        Me.chkRettangolareCava.Text = "RettangolareCava"
        Me.chkRettangolareCava.UseVisualStyleBackColor = True
        '
        'chkCircolarePiena
        '
        Me.chkCircolarePiena.AutoSize = True
        Me.chkCircolarePiena.Location = New System.Drawing.Point(703, 82)
        Me.chkCircolarePiena.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCircolarePiena.Name = "chkCircolarePiena"
        Me.chkCircolarePiena.Size = New System.Drawing.Size(122, 21)
        Me.chkCircolarePiena.TabIndex = 2
        Me.chkCircolarePiena.Text = "CircolarePiena"
        Me.chkCircolarePiena.UseVisualStyleBackColor = True
        '
        'chkCircolareCava
        '
        Me.chkCircolareCava.AutoSize = True
        Me.chkCircolareCava.Location = New System.Drawing.Point(703, 111)
        Me.chkCircolareCava.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCircolareCava.Name = "chkCircolareCava"
        Me.chkCircolareCava.Size = New System.Drawing.Size(118, 21)
        Me.chkCircolareCava.TabIndex = 2
        Me.chkCircolareCava.Text = "CircolareCava"
        Me.chkCircolareCava.UseVisualStyleBackColor = True
        '
        'chkT
        '
        Me.chkT.AutoSize = True
        Me.chkT.Location = New System.Drawing.Point(703, 139)
        Me.chkT.Margin = New System.Windows.Forms.Padding(4)
        Me.chkT.Name = "chkT"
        Me.chkT.Size = New System.Drawing.Size(39, 21)
        Me.chkT.TabIndex = 2
        Me.chkT.Text = "T"
        Me.chkT.UseVisualStyleBackColor = True
        '
        'chkDegrado1
        '
        Me.chkDegrado1.AutoSize = True
        Me.chkDegrado1.Location = New System.Drawing.Point(703, 194)
        Me.chkDegrado1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDegrado1.Name = "chkDegrado1"
        Me.chkDegrado1.Size = New System.Drawing.Size(215, 21)
        Me.chkDegrado1.TabIndex = 2
        Me.chkDegrado1.Text = "RettangolarePiena (degrado)"
        Me.chkDegrado1.UseVisualStyleBackColor = True
        '
        'chkDegrado2
        '
        Me.chkDegrado2.AutoSize = True
        Me.chkDegrado2.Location = New System.Drawing.Point(703, 223)
        Me.chkDegrado2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDegrado2.Name = "chkDegrado2"
        Me.chkDegrado2.Size = New System.Drawing.Size(211, 21)
        Me.chkDegrado2.TabIndex = 2
        Me.chkDegrado2.Text = "RettangolareCava (degrado)"
        Me.chkDegrado2.UseVisualStyleBackColor = True
        '
        'chkDegrado3
        '
        Me.chkDegrado3.AutoSize = True
        Me.chkDegrado3.Location = New System.Drawing.Point(703, 252)
        Me.chkDegrado3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDegrado3.Name = "chkDegrado3"
        Me.chkDegrado3.Size = New System.Drawing.Size(189, 21)
        Me.chkDegrado3.TabIndex = 2
        Me.chkDegrado3.Text = "CircolarePiena (degrado)"
        Me.chkDegrado3.UseVisualStyleBackColor = True
        '
        'chkDegrado4
        '
        Me.chkDegrado4.AutoSize = True
        Me.chkDegrado4.Location = New System.Drawing.Point(703, 281)
        Me.chkDegrado4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDegrado4.Name = "chkDegrado4"
        Me.chkDegrado4.Size = New System.Drawing.Size(185, 21)
        Me.chkDegrado4.TabIndex = 2
        Me.chkDegrado4.Text = "CircolareCava (degrado)"
        Me.chkDegrado4.UseVisualStyleBackColor = True
        '
        'chkDegrado5
        '
        Me.chkDegrado5.AutoSize = True
        Me.chkDegrado5.Location = New System.Drawing.Point(703, 310)
        Me.chkDegrado5.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDegrado5.Name = "chkDegrado5"
        Me.chkDegrado5.Size = New System.Drawing.Size(106, 21)
        Me.chkDegrado5.TabIndex = 2
        Me.chkDegrado5.Text = "T (degrado)"
        Me.chkDegrado5.UseVisualStyleBackColor = True
        '
        'chkIntervento1
        '
        Me.chkIntervento1.AutoSize = True
        Me.chkIntervento1.Location = New System.Drawing.Point(703, 362)
        Me.chkIntervento1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntervento1.Name = "chkIntervento1"
        Me.chkIntervento1.Size = New System.Drawing.Size(225, 21)
        Me.chkIntervento1.TabIndex = 2
        Me.chkIntervento1.Text = "RettangolarePiena (intervento)"
        Me.chkIntervento1.UseVisualStyleBackColor = True
        '
        'chkIntervento2
        '
        Me.chkIntervento2.AutoSize = True
        Me.chkIntervento2.Location = New System.Drawing.Point(703, 391)
        Me.chkIntervento2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntervento2.Name = "chkIntervento2"
        Me.chkIntervento2.Size = New System.Drawing.Size(221, 21)
        Me.chkIntervento2.TabIndex = 2
        Me.chkIntervento2.Text = "RettangolareCava (intervento)"
        Me.chkIntervento2.UseVisualStyleBackColor = True
        '
        'chkIntervento3
        '
        Me.chkIntervento3.AutoSize = True
        Me.chkIntervento3.Location = New System.Drawing.Point(703, 420)
        Me.chkIntervento3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntervento3.Name = "chkIntervento3"
        Me.chkIntervento3.Size = New System.Drawing.Size(199, 21)
        Me.chkIntervento3.TabIndex = 2
        Me.chkIntervento3.Text = "CircolarePiena (intervento)"
        Me.chkIntervento3.UseVisualStyleBackColor = True
        '
        'chkIntervento4
        '
        Me.chkIntervento4.AutoSize = True
        Me.chkIntervento4.Location = New System.Drawing.Point(703, 449)
        Me.chkIntervento4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntervento4.Name = "chkIntervento4"
        Me.chkIntervento4.Size = New System.Drawing.Size(195, 21)
        Me.chkIntervento4.TabIndex = 2
        Me.chkIntervento4.Text = "CircolareCava (intervento)"
        Me.chkIntervento4.UseVisualStyleBackColor = True
        '
        'chkIntervento5
        '
        Me.chkIntervento5.AutoSize = True
        Me.chkIntervento5.Location = New System.Drawing.Point(703, 478)
        Me.chkIntervento5.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIntervento5.Name = "chkIntervento5"
        Me.chkIntervento5.Size = New System.Drawing.Size(116, 21)
        Me.chkIntervento5.TabIndex = 2
        Me.chkIntervento5.Text = "T (intervento)"
        Me.chkIntervento5.UseVisualStyleBackColor = True
        '
        'frmGeometriaSezione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 689)
        Me.Controls.Add(Me.chkT)
        Me.Controls.Add(Me.chkCircolareCava)
        Me.Controls.Add(Me.chkRettangolareCava)
        Me.Controls.Add(Me.chkCircolarePiena)
        Me.Controls.Add(Me.chkIntervento5)
        Me.Controls.Add(Me.chkDegrado5)
        Me.Controls.Add(Me.chkIntervento4)
        Me.Controls.Add(Me.chkDegrado4)
        Me.Controls.Add(Me.chkIntervento3)
        Me.Controls.Add(Me.chkDegrado3)
        Me.Controls.Add(Me.chkIntervento2)
        Me.Controls.Add(Me.chkDegrado2)
        Me.Controls.Add(Me.chkIntervento1)
        Me.Controls.Add(Me.chkDegrado1)
        Me.Controls.Add(Me.chkRettangolarePiena)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Pannello)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGeometriaSezione"
        Me.Text = "frmGeometriaSezione"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pannello As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents chkRettangolarePiena As CheckBox
    Friend WithEvents chkRettangolareCava As CheckBox
    Friend WithEvents chkCircolarePiena As CheckBox
    Friend WithEvents chkCircolareCava As CheckBox
    Friend WithEvents chkT As CheckBox
    Friend WithEvents chkDegrado1 As CheckBox
    Friend WithEvents chkDegrado2 As CheckBox
    Friend WithEvents chkDegrado3 As CheckBox
    Friend WithEvents chkDegrado4 As CheckBox
    Friend WithEvents chkDegrado5 As CheckBox
    Friend WithEvents chkIntervento1 As CheckBox
    Friend WithEvents chkIntervento2 As CheckBox
    Friend WithEvents chkIntervento3 As CheckBox
    Friend WithEvents chkIntervento4 As CheckBox
    Friend WithEvents chkIntervento5 As CheckBox
End Class
