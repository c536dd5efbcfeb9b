Public Class frmMomentoCurvaturaValoriLimite

End Class
