Partial Class frmPrincipale
    Inherits System.Windows.Forms.Form

    Friend WithEvents DiagrammiMomentoCurvaturaToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DominiDiResistenzaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents STRUCTURE4RToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LicenzaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents RidimensionaFinestreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GeometriaSezioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ArmatureEsistentiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DegradoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DegradoArmatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RipristinoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ArmatureIntegrativeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SollecitazioniNMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscretizzazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripSeparator
    Friend WithEvents ChiudiToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RelazioneWORDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
