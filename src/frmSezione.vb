Public Class frmSezione

End Class
