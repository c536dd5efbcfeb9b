<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsportaExcel
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private scheda6 As Object

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "frmEsportaExcel"
        Me.Text = "STRUCTURE.4R"
        Me.ResumeLayout(False)
    End Sub
End Class
