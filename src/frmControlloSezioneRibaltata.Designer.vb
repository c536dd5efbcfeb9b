<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControlloSezioneRibaltata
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumeroVertici = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNumeroVerticiDegrado = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgwVertici = New System.Windows.Forms.DataGridView()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwVerticiDegrado = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNumeroArmatureEsistenti = New System.Windows.Forms.TextBox()
        Me.dgwArmatureEsistenti = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNumeroArmatureIntegrative = New System.Windows.Forms.TextBox()
        Me.dgwArmatureIntegrative = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtYClsmax = New System.Windows.Forms.TextBox()
        Me.txtYPmax = New System.Windows.Forms.TextBox()
        Me.txtYsmax = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtYClsmin = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtYPmin = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtYsmin = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtYmax = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtXmax = New System.Windows.Forms.TextBox()
        Me.txtYmin = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtXmin = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtH = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtAel = New System.Windows.Forms.TextBox()
        Me.txtYel = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtXel = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtNy = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtNx = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEtULimite = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtec2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtecU = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtYminLimite = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtYmaxLimite = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtYmaxLimiteRIB = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtYminLimiteRIB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtecURIB = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtec2RIB = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtEtULimiteRIB = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNyRIB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNxRIB = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtHRIB = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBRIB = New System.Windows.Forms.TextBox()
        Me.txtAelRIB = New System.Windows.Forms.TextBox()
        Me.txtYelRIB = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtXelRIB = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtYClsmaxRIB = New System.Windows.Forms.TextBox()
        Me.txtYPmaxRIB = New System.Windows.Forms.TextBox()
        Me.txtYsmaxRIB = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtYClsminRIB = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtYPminRIB = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtYsminRIB = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtYmaxRIB = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtXmaxRIB = New System.Windows.Forms.TextBox()
        Me.txtYminRIB = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtXminRIB = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.dgwArmatureIntegrativeRIB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwArmatureEsistentiRIB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwVerticiDegradoRIB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgwVerticiRIB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNumeroArmatureIntegrativeRIB = New System.Windows.Forms.TextBox()
        Me.txtNumeroArmatureEsistentiRIB = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtNumeroVerticiDegradoRIB = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtNumeroVerticiRIB = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgwVertici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwVerticiDegrado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwArmatureEsistenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwArmatureIntegrative, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgwArmatureIntegrativeRIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwArmatureEsistentiRIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwVerticiDegradoRIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwVerticiRIB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtYmaxLimite)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtYminLimite)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtecU)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtec2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtEtULimite)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtNy)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.txtNx)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtH)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.txtB)
        Me.GroupBox1.Controls.Add(Me.txtAel)
        Me.GroupBox1.Controls.Add(Me.txtYel)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtXel)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtYClsmax)
        Me.GroupBox1.Controls.Add(Me.txtYPmax)
        Me.GroupBox1.Controls.Add(Me.txtYsmax)
        Me.GroupBox1.Controls.Add(Me.Label95)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.txtYClsmin)
        Me.GroupBox1.Controls.Add(Me.Label94)
        Me.GroupBox1.Controls.Add(Me.txtYPmin)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.txtYsmin)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.txtYmax)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtXmax)
        Me.GroupBox1.Controls.Add(Me.txtYmin)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.txtXmin)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.dgwArmatureIntegrative)
        Me.GroupBox1.Controls.Add(Me.dgwArmatureEsistenti)
        Me.GroupBox1.Controls.Add(Me.dgwVerticiDegrado)
        Me.GroupBox1.Controls.Add(Me.dgwVertici)
        Me.GroupBox1.Controls.Add(Me.txtNumeroArmatureIntegrative)
        Me.GroupBox1.Controls.Add(Me.txtNumeroArmatureEsistenti)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtNumeroVerticiDegrado)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtNumeroVertici)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 737)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "\"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NumeroVertici"
        '
        'txtNumeroVertici
        '
        Me.txtNumeroVertici.Location = New System.Drawing.Point(170, 23)
        Me.txtNumeroVertici.Name = "txtNumeroVertici"
        Me.txtNumeroVertici.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroVertici.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "NumeroVertici Degrado"
        '
        'txtNumeroVerticiDegrado
        '
        Me.txtNumeroVerticiDegrado.Location = New System.Drawing.Point(170, 125)
        Me.txtNumeroVerticiDegrado.Name = "txtNumeroVerticiDegrado"
        Me.txtNumeroVerticiDegrado.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroVerticiDegrado.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Numero Armature Esistenti"
        '
        'dgwVertici
        '
        Me.dgwVertici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwVertici.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.X, Me.Y})
        Me.dgwVertici.Location = New System.Drawing.Point(22, 47)
        Me.dgwVertici.Name = "dgwVertici"
        Me.dgwVertici.Size = New System.Drawing.Size(249, 61)
        Me.dgwVertici.TabIndex = 2
        '
        'X
        '
        Me.X.HeaderText = "X"
        Me.X.Name = "X"
        Me.X.ReadOnly = True
        '
        'Y
        '
        Me.Y.HeaderText = "Y"
        Me.Y.Name = "Y"
        Me.Y.ReadOnly = True
        '
        'dgwVerticiDegrado
        '
        Me.dgwVerticiDegrado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwVerticiDegrado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgwVerticiDegrado.Location = New System.Drawing.Point(22, 148)
        Me.dgwVerticiDegrado.Name = "dgwVerticiDegrado"
        Me.dgwVerticiDegrado.Size = New System.Drawing.Size(249, 61)
        Me.dgwVerticiDegrado.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "X"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'txtNumeroArmatureEsistenti
        '
        Me.txtNumeroArmatureEsistenti.Location = New System.Drawing.Point(170, 225)
        Me.txtNumeroArmatureEsistenti.Name = "txtNumeroArmatureEsistenti"
        Me.txtNumeroArmatureEsistenti.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroArmatureEsistenti.TabIndex = 1
        '
        'dgwArmatureEsistenti
        '
        Me.dgwArmatureEsistenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwArmatureEsistenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Diametro, Me.Area})
        Me.dgwArmatureEsistenti.Location = New System.Drawing.Point(22, 251)
        Me.dgwArmatureEsistenti.Name = "dgwArmatureEsistenti"
        Me.dgwArmatureEsistenti.Size = New System.Drawing.Size(458, 61)
        Me.dgwArmatureEsistenti.TabIndex = 2
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "X"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Diametro
        '
        Me.Diametro.HeaderText = "Diametro"
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        '
        'Area
        '
        Me.Area.HeaderText = "Area"
        Me.Area.Name = "Area"
        Me.Area.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 331)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Numero Armature Integrative"
        '
        'txtNumeroArmatureIntegrative
        '
        Me.txtNumeroArmatureIntegrative.Location = New System.Drawing.Point(170, 328)
        Me.txtNumeroArmatureIntegrative.Name = "txtNumeroArmatureIntegrative"
        Me.txtNumeroArmatureIntegrative.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroArmatureIntegrative.TabIndex = 1
        '
        'dgwArmatureIntegrative
        '
        Me.dgwArmatureIntegrative.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwArmatureIntegrative.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgwArmatureIntegrative.Location = New System.Drawing.Point(22, 354)
        Me.dgwArmatureIntegrative.Name = "dgwArmatureIntegrative"
        Me.dgwArmatureIntegrative.Size = New System.Drawing.Size(458, 61)
        Me.dgwArmatureIntegrative.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "X"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Diametro"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Area"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'txtYClsmax
        '
        Me.txtYClsmax.Location = New System.Drawing.Point(65, 665)
        Me.txtYClsmax.Name = "txtYClsmax"
        Me.txtYClsmax.ReadOnly = True
        Me.txtYClsmax.Size = New System.Drawing.Size(96, 20)
        Me.txtYClsmax.TabIndex = 26
        Me.txtYClsmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYPmax
        '
        Me.txtYPmax.Location = New System.Drawing.Point(65, 613)
        Me.txtYPmax.Name = "txtYPmax"
        Me.txtYPmax.ReadOnly = True
        Me.txtYPmax.Size = New System.Drawing.Size(96, 20)
        Me.txtYPmax.TabIndex = 24
        Me.txtYPmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYsmax
        '
        Me.txtYsmax.Location = New System.Drawing.Point(65, 561)
        Me.txtYsmax.Name = "txtYsmax"
        Me.txtYsmax.ReadOnly = True
        Me.txtYsmax.Size = New System.Drawing.Size(96, 20)
        Me.txtYsmax.TabIndex = 23
        Me.txtYsmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(15, 668)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(47, 13)
        Me.Label95.TabIndex = 16
        Me.Label95.Text = "YClsmax"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(23, 616)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(40, 13)
        Me.Label91.TabIndex = 15
        Me.Label91.Text = "YPmax"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(23, 564)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "Ysmax"
        '
        'txtYClsmin
        '
        Me.txtYClsmin.Location = New System.Drawing.Point(65, 639)
        Me.txtYClsmin.Name = "txtYClsmin"
        Me.txtYClsmin.ReadOnly = True
        Me.txtYClsmin.Size = New System.Drawing.Size(96, 20)
        Me.txtYClsmin.TabIndex = 25
        Me.txtYClsmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(16, 642)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(44, 13)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "YClsmin"
        '
        'txtYPmin
        '
        Me.txtYPmin.Location = New System.Drawing.Point(65, 587)
        Me.txtYPmin.Name = "txtYPmin"
        Me.txtYPmin.ReadOnly = True
        Me.txtYPmin.Size = New System.Drawing.Size(96, 20)
        Me.txtYPmin.TabIndex = 17
        Me.txtYPmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(23, 590)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(37, 13)
        Me.Label90.TabIndex = 7
        Me.Label90.Text = "YPmin"
        '
        'txtYsmin
        '
        Me.txtYsmin.Location = New System.Drawing.Point(65, 535)
        Me.txtYsmin.Name = "txtYsmin"
        Me.txtYsmin.ReadOnly = True
        Me.txtYsmin.Size = New System.Drawing.Size(96, 20)
        Me.txtYsmin.TabIndex = 19
        Me.txtYsmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(23, 538)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 13)
        Me.Label54.TabIndex = 11
        Me.Label54.Text = "Ysmin"
        '
        'txtYmax
        '
        Me.txtYmax.Location = New System.Drawing.Point(65, 509)
        Me.txtYmax.Name = "txtYmax"
        Me.txtYmax.ReadOnly = True
        Me.txtYmax.Size = New System.Drawing.Size(96, 20)
        Me.txtYmax.TabIndex = 20
        Me.txtYmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(23, 512)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Ymax"
        '
        'txtXmax
        '
        Me.txtXmax.Location = New System.Drawing.Point(65, 457)
        Me.txtXmax.Name = "txtXmax"
        Me.txtXmax.ReadOnly = True
        Me.txtXmax.Size = New System.Drawing.Size(96, 20)
        Me.txtXmax.TabIndex = 21
        Me.txtXmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYmin
        '
        Me.txtYmin.Location = New System.Drawing.Point(65, 483)
        Me.txtYmin.Name = "txtYmin"
        Me.txtYmin.ReadOnly = True
        Me.txtYmin.Size = New System.Drawing.Size(96, 20)
        Me.txtYmin.TabIndex = 22
        Me.txtYmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(23, 460)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Xmax"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(23, 486)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Ymin"
        '
        'txtXmin
        '
        Me.txtXmin.Location = New System.Drawing.Point(65, 431)
        Me.txtXmin.Name = "txtXmin"
        Me.txtXmin.ReadOnly = True
        Me.txtXmin.Size = New System.Drawing.Size(96, 20)
        Me.txtXmin.TabIndex = 18
        Me.txtXmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(23, 434)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Xmin"
        '
        'txtH
        '
        Me.txtH.Location = New System.Drawing.Point(234, 535)
        Me.txtH.Name = "txtH"
        Me.txtH.ReadOnly = True
        Me.txtH.Size = New System.Drawing.Size(96, 20)
        Me.txtH.TabIndex = 32
        Me.txtH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(206, 538)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 13)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "H"
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(234, 509)
        Me.txtB.Name = "txtB"
        Me.txtB.ReadOnly = True
        Me.txtB.Size = New System.Drawing.Size(96, 20)
        Me.txtB.TabIndex = 33
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAel
        '
        Me.txtAel.Location = New System.Drawing.Point(234, 483)
        Me.txtAel.Name = "txtAel"
        Me.txtAel.ReadOnly = True
        Me.txtAel.Size = New System.Drawing.Size(96, 20)
        Me.txtAel.TabIndex = 34
        Me.txtAel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYel
        '
        Me.txtYel.Location = New System.Drawing.Point(234, 457)
        Me.txtYel.Name = "txtYel"
        Me.txtYel.ReadOnly = True
        Me.txtYel.Size = New System.Drawing.Size(96, 20)
        Me.txtYel.TabIndex = 35
        Me.txtYel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(195, 487)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 13)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "Ael"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(195, 461)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "Yel"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(207, 515)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 13)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "B"
        '
        'txtXel
        '
        Me.txtXel.Location = New System.Drawing.Point(234, 431)
        Me.txtXel.Name = "txtXel"
        Me.txtXel.ReadOnly = True
        Me.txtXel.Size = New System.Drawing.Size(96, 20)
        Me.txtXel.TabIndex = 36
        Me.txtXel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(195, 435)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Xel"
        '
        'txtNy
        '
        Me.txtNy.Location = New System.Drawing.Point(234, 587)
        Me.txtNy.Name = "txtNy"
        Me.txtNy.ReadOnly = True
        Me.txtNy.Size = New System.Drawing.Size(96, 20)
        Me.txtNy.TabIndex = 39
        Me.txtNy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(200, 591)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Ny"
        '
        'txtNx
        '
        Me.txtNx.Location = New System.Drawing.Point(234, 561)
        Me.txtNx.Name = "txtNx"
        Me.txtNx.ReadOnly = True
        Me.txtNx.Size = New System.Drawing.Size(96, 20)
        Me.txtNx.TabIndex = 40
        Me.txtNx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(200, 565)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Nx"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(362, 435)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "EtU"
        '
        'txtEtULimite
        '
        Me.txtEtULimite.Location = New System.Drawing.Point(423, 431)
        Me.txtEtULimite.Name = "txtEtULimite"
        Me.txtEtULimite.ReadOnly = True
        Me.txtEtULimite.Size = New System.Drawing.Size(96, 20)
        Me.txtEtULimite.TabIndex = 39
        Me.txtEtULimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(362, 461)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Ec2"
        '
        'txtec2
        '
        Me.txtec2.Location = New System.Drawing.Point(423, 457)
        Me.txtec2.Name = "txtec2"
        Me.txtec2.ReadOnly = True
        Me.txtec2.Size = New System.Drawing.Size(96, 20)
        Me.txtec2.TabIndex = 39
        Me.txtec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(362, 487)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "EcU"
        '
        'txtecU
        '
        Me.txtecU.Location = New System.Drawing.Point(423, 483)
        Me.txtecU.Name = "txtecU"
        Me.txtecU.ReadOnly = True
        Me.txtecU.Size = New System.Drawing.Size(96, 20)
        Me.txtecU.TabIndex = 39
        Me.txtecU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(362, 513)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "yminLimite"
        '
        'txtYminLimite
        '
        Me.txtYminLimite.Location = New System.Drawing.Point(423, 509)
        Me.txtYminLimite.Name = "txtYminLimite"
        Me.txtYminLimite.ReadOnly = True
        Me.txtYminLimite.Size = New System.Drawing.Size(96, 20)
        Me.txtYminLimite.TabIndex = 39
        Me.txtYminLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(362, 539)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "ymaxLimite"
        '
        'txtYmaxLimite
        '
        Me.txtYmaxLimite.Location = New System.Drawing.Point(423, 535)
        Me.txtYmaxLimite.Name = "txtYmaxLimite"
        Me.txtYmaxLimite.ReadOnly = True
        Me.txtYmaxLimite.Size = New System.Drawing.Size(96, 20)
        Me.txtYmaxLimite.TabIndex = 39
        Me.txtYmaxLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtYmaxLimiteRIB)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtYminLimiteRIB)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtecURIB)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtec2RIB)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtEtULimiteRIB)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtNyRIB)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtNxRIB)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtHRIB)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtBRIB)
        Me.GroupBox2.Controls.Add(Me.txtAelRIB)
        Me.GroupBox2.Controls.Add(Me.txtYelRIB)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtXelRIB)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtYClsmaxRIB)
        Me.GroupBox2.Controls.Add(Me.txtYPmaxRIB)
        Me.GroupBox2.Controls.Add(Me.txtYsmaxRIB)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtYClsminRIB)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.txtYPminRIB)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.txtYsminRIB)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.txtYmaxRIB)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.txtXmaxRIB)
        Me.GroupBox2.Controls.Add(Me.txtYminRIB)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.txtXminRIB)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.dgwArmatureIntegrativeRIB)
        Me.GroupBox2.Controls.Add(Me.dgwArmatureEsistentiRIB)
        Me.GroupBox2.Controls.Add(Me.dgwVerticiDegradoRIB)
        Me.GroupBox2.Controls.Add(Me.dgwVerticiRIB)
        Me.GroupBox2.Controls.Add(Me.txtNumeroArmatureIntegrativeRIB)
        Me.GroupBox2.Controls.Add(Me.txtNumeroArmatureEsistentiRIB)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.txtNumeroVerticiDegradoRIB)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.txtNumeroVerticiRIB)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Location = New System.Drawing.Point(572, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(536, 737)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "\"
        '
        'txtYmaxLimiteRIB
        '
        Me.txtYmaxLimiteRIB.Location = New System.Drawing.Point(423, 535)
        Me.txtYmaxLimiteRIB.Name = "txtYmaxLimiteRIB"
        Me.txtYmaxLimiteRIB.ReadOnly = True
        Me.txtYmaxLimiteRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYmaxLimiteRIB.TabIndex = 39
        Me.txtYmaxLimiteRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(362, 539)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "ymaxLimite"
        '
        'txtYminLimiteRIB
        '
        Me.txtYminLimiteRIB.Location = New System.Drawing.Point(423, 509)
        Me.txtYminLimiteRIB.Name = "txtYminLimiteRIB"
        Me.txtYminLimiteRIB.ReadOnly = True
        Me.txtYminLimiteRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYminLimiteRIB.TabIndex = 39
        Me.txtYminLimiteRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(362, 513)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "yminLimite"
        '
        'txtecURIB
        '
        Me.txtecURIB.Location = New System.Drawing.Point(423, 483)
        Me.txtecURIB.Name = "txtecURIB"
        Me.txtecURIB.ReadOnly = True
        Me.txtecURIB.Size = New System.Drawing.Size(96, 20)
        Me.txtecURIB.TabIndex = 39
        Me.txtecURIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(362, 487)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "EcU"
        '
        'txtec2RIB
        '
        Me.txtec2RIB.Location = New System.Drawing.Point(423, 457)
        Me.txtec2RIB.Name = "txtec2RIB"
        Me.txtec2RIB.ReadOnly = True
        Me.txtec2RIB.Size = New System.Drawing.Size(96, 20)
        Me.txtec2RIB.TabIndex = 39
        Me.txtec2RIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(362, 461)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Ec2"
        '
        'txtEtULimiteRIB
        '
        Me.txtEtULimiteRIB.Location = New System.Drawing.Point(423, 431)
        Me.txtEtULimiteRIB.Name = "txtEtULimiteRIB"
        Me.txtEtULimiteRIB.ReadOnly = True
        Me.txtEtULimiteRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtEtULimiteRIB.TabIndex = 39
        Me.txtEtULimiteRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(362, 435)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "EtU"
        '
        'txtNyRIB
        '
        Me.txtNyRIB.Location = New System.Drawing.Point(234, 587)
        Me.txtNyRIB.Name = "txtNyRIB"
        Me.txtNyRIB.ReadOnly = True
        Me.txtNyRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtNyRIB.TabIndex = 39
        Me.txtNyRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(200, 591)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Ny"
        '
        'txtNxRIB
        '
        Me.txtNxRIB.Location = New System.Drawing.Point(234, 561)
        Me.txtNxRIB.Name = "txtNxRIB"
        Me.txtNxRIB.ReadOnly = True
        Me.txtNxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtNxRIB.TabIndex = 40
        Me.txtNxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(200, 565)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Nx"
        '
        'txtHRIB
        '
        Me.txtHRIB.Location = New System.Drawing.Point(234, 535)
        Me.txtHRIB.Name = "txtHRIB"
        Me.txtHRIB.ReadOnly = True
        Me.txtHRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtHRIB.TabIndex = 32
        Me.txtHRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(206, 538)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "H"
        '
        'txtBRIB
        '
        Me.txtBRIB.Location = New System.Drawing.Point(234, 509)
        Me.txtBRIB.Name = "txtBRIB"
        Me.txtBRIB.ReadOnly = True
        Me.txtBRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtBRIB.TabIndex = 33
        Me.txtBRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAelRIB
        '
        Me.txtAelRIB.Location = New System.Drawing.Point(234, 483)
        Me.txtAelRIB.Name = "txtAelRIB"
        Me.txtAelRIB.ReadOnly = True
        Me.txtAelRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtAelRIB.TabIndex = 34
        Me.txtAelRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYelRIB
        '
        Me.txtYelRIB.Location = New System.Drawing.Point(234, 457)
        Me.txtYelRIB.Name = "txtYelRIB"
        Me.txtYelRIB.ReadOnly = True
        Me.txtYelRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYelRIB.TabIndex = 35
        Me.txtYelRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(195, 487)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Ael"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(195, 461)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "Yel"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(207, 515)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "B"
        '
        'txtXelRIB
        '
        Me.txtXelRIB.Location = New System.Drawing.Point(234, 431)
        Me.txtXelRIB.Name = "txtXelRIB"
        Me.txtXelRIB.ReadOnly = True
        Me.txtXelRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtXelRIB.TabIndex = 36
        Me.txtXelRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(195, 435)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Xel"
        '
        'txtYClsmaxRIB
        '
        Me.txtYClsmaxRIB.Location = New System.Drawing.Point(65, 665)
        Me.txtYClsmaxRIB.Name = "txtYClsmaxRIB"
        Me.txtYClsmaxRIB.ReadOnly = True
        Me.txtYClsmaxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYClsmaxRIB.TabIndex = 26
        Me.txtYClsmaxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYPmaxRIB
        '
        Me.txtYPmaxRIB.Location = New System.Drawing.Point(65, 613)
        Me.txtYPmaxRIB.Name = "txtYPmaxRIB"
        Me.txtYPmaxRIB.ReadOnly = True
        Me.txtYPmaxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYPmaxRIB.TabIndex = 24
        Me.txtYPmaxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYsmaxRIB
        '
        Me.txtYsmaxRIB.Location = New System.Drawing.Point(65, 561)
        Me.txtYsmaxRIB.Name = "txtYsmaxRIB"
        Me.txtYsmaxRIB.ReadOnly = True
        Me.txtYsmaxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYsmaxRIB.TabIndex = 23
        Me.txtYsmaxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 668)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "YClsmax"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 616)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "YPmax"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(23, 564)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Ysmax"
        '
        'txtYClsminRIB
        '
        Me.txtYClsminRIB.Location = New System.Drawing.Point(65, 639)
        Me.txtYClsminRIB.Name = "txtYClsminRIB"
        Me.txtYClsminRIB.ReadOnly = True
        Me.txtYClsminRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYClsminRIB.TabIndex = 25
        Me.txtYClsminRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 642)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "YClsmin"
        '
        'txtYPminRIB
        '
        Me.txtYPminRIB.Location = New System.Drawing.Point(65, 587)
        Me.txtYPminRIB.Name = "txtYPminRIB"
        Me.txtYPminRIB.ReadOnly = True
        Me.txtYPminRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYPminRIB.TabIndex = 17
        Me.txtYPminRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 590)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "YPmin"
        '
        'txtYsminRIB
        '
        Me.txtYsminRIB.Location = New System.Drawing.Point(65, 535)
        Me.txtYsminRIB.Name = "txtYsminRIB"
        Me.txtYsminRIB.ReadOnly = True
        Me.txtYsminRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYsminRIB.TabIndex = 19
        Me.txtYsminRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(23, 538)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 13)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Ysmin"
        '
        'txtYmaxRIB
        '
        Me.txtYmaxRIB.Location = New System.Drawing.Point(65, 509)
        Me.txtYmaxRIB.Name = "txtYmaxRIB"
        Me.txtYmaxRIB.ReadOnly = True
        Me.txtYmaxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYmaxRIB.TabIndex = 20
        Me.txtYmaxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(23, 512)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 13)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Ymax"
        '
        'txtXmaxRIB
        '
        Me.txtXmaxRIB.Location = New System.Drawing.Point(65, 457)
        Me.txtXmaxRIB.Name = "txtXmaxRIB"
        Me.txtXmaxRIB.ReadOnly = True
        Me.txtXmaxRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtXmaxRIB.TabIndex = 21
        Me.txtXmaxRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYminRIB
        '
        Me.txtYminRIB.Location = New System.Drawing.Point(65, 483)
        Me.txtYminRIB.Name = "txtYminRIB"
        Me.txtYminRIB.ReadOnly = True
        Me.txtYminRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtYminRIB.TabIndex = 22
        Me.txtYminRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(23, 460)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 13)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Xmax"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(23, 486)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(30, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "Ymin"
        '
        'txtXminRIB
        '
        Me.txtXminRIB.Location = New System.Drawing.Point(65, 431)
        Me.txtXminRIB.Name = "txtXminRIB"
        Me.txtXminRIB.ReadOnly = True
        Me.txtXminRIB.Size = New System.Drawing.Size(96, 20)
        Me.txtXminRIB.TabIndex = 18
        Me.txtXminRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(23, 434)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Xmin"
        '
        'dgwArmatureIntegrativeRIB
        '
        Me.dgwArmatureIntegrativeRIB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwArmatureIntegrativeRIB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgwArmatureIntegrativeRIB.Location = New System.Drawing.Point(22, 354)
        Me.dgwArmatureIntegrativeRIB.Name = "dgwArmatureIntegrativeRIB"
        Me.dgwArmatureIntegrativeRIB.Size = New System.Drawing.Size(458, 61)
        Me.dgwArmatureIntegrativeRIB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "X"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Diametro"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Area"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'dgwArmatureEsistentiRIB
        '
        Me.dgwArmatureEsistentiRIB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwArmatureEsistentiRIB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgwArmatureEsistentiRIB.Location = New System.Drawing.Point(22, 251)
        Me.dgwArmatureEsistentiRIB.Name = "dgwArmatureEsistentiRIB"
        Me.dgwArmatureEsistentiRIB.Size = New System.Drawing.Size(458, 61)
        Me.dgwArmatureEsistentiRIB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "X"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Diametro"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Area"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'dgwVerticiDegradoRIB
        '
        Me.dgwVerticiDegradoRIB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwVerticiDegradoRIB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.dgwVerticiDegradoRIB.Location = New System.Drawing.Point(22, 148)
        Me.dgwVerticiDegradoRIB.Name = "dgwVerticiDegradoRIB"
        Me.dgwVerticiDegradoRIB.Size = New System.Drawing.Size(249, 61)
        Me.dgwVerticiDegradoRIB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "X"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'dgwVerticiRIB
        '
        Me.dgwVerticiRIB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwVerticiRIB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.dgwVerticiRIB.Location = New System.Drawing.Point(22, 47)
        Me.dgwVerticiRIB.Name = "dgwVerticiRIB"
        Me.dgwVerticiRIB.Size = New System.Drawing.Size(249, 61)
        Me.dgwVerticiRIB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "X"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'txtNumeroArmatureIntegrativeRIB
        '
        Me.txtNumeroArmatureIntegrativeRIB.Location = New System.Drawing.Point(170, 328)
        Me.txtNumeroArmatureIntegrativeRIB.Name = "txtNumeroArmatureIntegrativeRIB"
        Me.txtNumeroArmatureIntegrativeRIB.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroArmatureIntegrativeRIB.TabIndex = 1
        '
        'txtNumeroArmatureEsistentiRIB
        '
        Me.txtNumeroArmatureEsistentiRIB.Location = New System.Drawing.Point(170, 225)
        Me.txtNumeroArmatureEsistentiRIB.Name = "txtNumeroArmatureEsistentiRIB"
        Me.txtNumeroArmatureEsistentiRIB.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroArmatureEsistentiRIB.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(19, 331)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(142, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Numero Armature Integrative"
        '
        'txtNumeroVerticiDegradoRIB
        '
        Me.txtNumeroVerticiDegradoRIB.Location = New System.Drawing.Point(170, 125)
        Me.txtNumeroVerticiDegradoRIB.Name = "txtNumeroVerticiDegradoRIB"
        Me.txtNumeroVerticiDegradoRIB.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroVerticiDegradoRIB.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(19, 228)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(131, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Numero Armature Esistenti"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(19, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(117, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "NumeroVertici Degrado"
        '
        'txtNumeroVerticiRIB
        '
        Me.txtNumeroVerticiRIB.Location = New System.Drawing.Point(170, 23)
        Me.txtNumeroVerticiRIB.Name = "txtNumeroVerticiRIB"
        Me.txtNumeroVerticiRIB.Size = New System.Drawing.Size(74, 20)
        Me.txtNumeroVerticiRIB.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(19, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 13)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "NumeroVertici"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(344, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(117, 24)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "ORIGINARIA"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(345, 30)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(112, 24)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "RIBALTATA"
        '
        'frmControlloSezioneRibaltata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1527, 786)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmControlloSezioneRibaltata"
        Me.Text = "ControlloSezioneRibaltata"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgwVertici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwVerticiDegrado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwArmatureEsistenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwArmatureIntegrative, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgwArmatureIntegrativeRIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwArmatureEsistentiRIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwVerticiDegradoRIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwVerticiRIB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents dgwVerticiDegrado As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents dgwVertici As DataGridView
    Friend WithEvents X As DataGridViewTextBoxColumn
    Friend WithEvents Y As DataGridViewTextBoxColumn
    Friend WithEvents txtNumeroVerticiDegrado As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNumeroVertici As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents dgwArmatureEsistenti As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Diametro As DataGridViewTextBoxColumn
    Friend WithEvents Area As DataGridViewTextBoxColumn
    Friend WithEvents txtNumeroArmatureEsistenti As TextBox
    Friend WithEvents dgwArmatureIntegrative As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents txtNumeroArmatureIntegrative As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtYClsmax As TextBox
    Friend WithEvents txtYPmax As TextBox
    Friend WithEvents txtYsmax As TextBox
    Friend WithEvents Label95 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents txtYClsmin As TextBox
    Friend WithEvents Label94 As Label
    Friend WithEvents txtYPmin As TextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents txtYsmin As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents txtYmax As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txtXmax As TextBox
    Friend WithEvents txtYmin As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents txtXmin As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txtH As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents txtB As TextBox
    Friend WithEvents txtAel As TextBox
    Friend WithEvents txtYel As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents txtXel As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents txtNy As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txtNx As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtecU As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtec2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtEtULimite As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtYmaxLimite As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtYminLimite As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txtYmaxLimiteRIB As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtYminLimiteRIB As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtecURIB As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtec2RIB As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtEtULimiteRIB As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtNyRIB As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtNxRIB As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtHRIB As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtBRIB As TextBox
    Friend WithEvents txtAelRIB As TextBox
    Friend WithEvents txtYelRIB As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtXelRIB As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txtYClsmaxRIB As TextBox
    Friend WithEvents txtYPmaxRIB As TextBox
    Friend WithEvents txtYsmaxRIB As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents txtYClsminRIB As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents txtYPminRIB As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents txtYsminRIB As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents txtYmaxRIB As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents txtXmaxRIB As TextBox
    Friend WithEvents txtYminRIB As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents txtXminRIB As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents dgwArmatureIntegrativeRIB As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents dgwArmatureEsistentiRIB As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents dgwVerticiDegradoRIB As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents dgwVerticiRIB As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents txtNumeroArmatureIntegrativeRIB As TextBox
    Friend WithEvents txtNumeroArmatureEsistentiRIB As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents txtNumeroVerticiDegradoRIB As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents txtNumeroVerticiRIB As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label46 As Label
End Class
