Public Class frmDominiMNGriglia

End Class
