Public Class frmRiepilogoAttivazione

End Class
