Public Class frmDominiMNLimitiAssi

End Class
