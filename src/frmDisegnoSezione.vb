Public Class frmDisegnoSezione

End Class
