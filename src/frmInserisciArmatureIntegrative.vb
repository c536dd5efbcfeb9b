Public Class frmInserisciArmatureIntegrative

End Class
