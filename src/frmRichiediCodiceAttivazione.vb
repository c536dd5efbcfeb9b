Public Class frmRichiediCodiceAttivazione

End Class
