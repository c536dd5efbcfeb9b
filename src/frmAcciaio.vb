Public Class frmAcciaio

End Class
