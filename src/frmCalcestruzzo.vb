Public Class frmCalcestruzzo

End Class
