Public Class frmDominiMN

End Class
