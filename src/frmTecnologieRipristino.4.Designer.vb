Partial Class frmTecnologieRipristino
    Inherits System.Windows.Forms.Form

End Class
