Public Class frmDiscretizzazione

End Class
