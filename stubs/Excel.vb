' Stand-in for Microsoft Excel's object model (Microsoft.Office.Interop.Excel), which can't be had here.
Namespace Global.Microsoft.Office.Interop.Excel
    Public Enum Constants
        xlCenter = -4108
        xlLeft = -4131
    End Enum
    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum
End Namespace
