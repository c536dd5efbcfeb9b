Public Class frmInserisciArmatureEsistenti

End Class
