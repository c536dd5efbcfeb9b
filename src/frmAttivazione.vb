Public Class frmAttivazione

End Class
