Public Class frmRidimensionaFinestre

End Class
