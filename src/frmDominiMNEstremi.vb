Public Class frmDominiMNEstremi

End Class
