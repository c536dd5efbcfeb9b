' Stand-in for Microsoft Word's object model (Microsoft.Office.Interop.Word), which can't be had here.
Namespace Global.Microsoft.Office.Interop.Word
    Public Class Application
    End Class
    Public Class Document
    End Class
    Public Class Paragraph
    End Class
End Namespace
