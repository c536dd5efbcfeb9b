''' <summary>
''' Declares a public class with no members, fields or logic of its own.
''' </summary>
Public Class frmControllo

End Class
