' Stand-in for Microsoft Excel's object model (Microsoft.Office.Interop.Excel), which can't be had here:
' only the members the program calls. Mono's CreateObject("Excel.Application") makes the Application
' class by its ProgId. A sheet keeps each cell's value and format, and Workbook.SaveAs writes them
' as a real .xlsx through DocumentFormat.OpenXml.
Imports System.Globalization
Imports DocumentFormat.OpenXml.Packaging
Imports S = DocumentFormat.OpenXml.Spreadsheet

Namespace Global.Microsoft.Office.Interop.Excel
    Public Enum Constants
        xlCenter = -4108
        xlLeft = -4131
    End Enum
    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>Ends Excel: the workbooks still open are dropped unsaved.</summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        ''' <summary>A new workbook with one empty sheet.</summary>
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly Foglio As New Worksheet

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return Foglio
            End Get
        End Property

        ''' <summary>Writes the workbook to Filename as an .xlsx.</summary>
        Public Sub SaveAs(ByVal Filename As Object)
            ' Writes to Filename exactly as given and overwrites any file already there; Excel
            ' adds .xlsx to a name with no extension and, by default, asks before replacing an
            ' existing file.
            Using Pacchetto As SpreadsheetDocument = SpreadsheetDocument.Create(CStr(Filename), DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
                Dim Libro As WorkbookPart = Pacchetto.AddWorkbookPart()
                Dim Stili As WorkbookStylesPart = Libro.AddNewPart(Of WorkbookStylesPart)()
                Dim Parte As WorksheetPart = Libro.AddNewPart(Of WorksheetPart)()
                Parte.Worksheet = Foglio.InXml(Stili)
                ' The single sheet is always named "Foglio1" here, whatever the language; Excel
                ' names new sheets by its own locale.
                Libro.Workbook = New S.Workbook(New S.Sheets(New S.Sheet With {.Id = Libro.GetIdOfPart(Parte), .SheetId = 1UI, .Name = "Foglio1"}))
            End Using
        End Sub

        ''' <summary>Closes the workbook: what was not saved is lost.</summary>
        Public Sub Close()
        End Sub
    End Class

    ' Valore e formato di una cella
    Friend Class Cella
        Public Valore As Object
        Public Grassetto As Boolean
        Public Dimensione As Double
        Public ColoreCarattere As Color = Color.Empty
        Public Sfondo As Color = Color.Empty
        Public Allineamento As Integer
        Public Bordo As Boolean
    End Class

    Public Class Worksheet
        Friend ReadOnly Celle As New Dictionary(Of (Riga As Integer, Colonna As Integer), Cella)
        Friend ReadOnly Unioni As New List(Of Range)
        Friend ReadOnly Larghezze As New SortedDictionary(Of Integer, Double)

        ''' <summary>The cell at Row, Column, both counted from 1.</summary>
        Public Function Cells(ByVal Row As Integer, ByVal Column As Integer) As Range
            Return New Range(Me, Row, Column, Row, Column)
        End Function

        ''' <summary>The range named by an address ("B1", "B1:B3"), or spanning two cells.</summary>
        Public Function Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            ' When Cell1 is an address string, any Cell2 passed is ignored here, while Excel also
            ' accepts an address string as Cell2 and spans both.
            If TypeOf Cell1 Is String Then
                Dim Estremi() As String = CStr(Cell1).Split(":"c)
                Cell1 = Indirizzo(Estremi(0))
                Cell2 = Indirizzo(Estremi(Estremi.Length - 1))
            ElseIf Cell2 Is Nothing Then
                Cell2 = Cell1
            End If
            Dim Primo As Range = Cell1, Ultimo As Range = Cell2
            Return New Range(Me, Math.Min(Primo.Riga1, Ultimo.Riga1), Math.Min(Primo.Colonna1, Ultimo.Colonna1),
                             Math.Max(Primo.Riga2, Ultimo.Riga2), Math.Max(Primo.Colonna2, Ultimo.Colonna2))
        End Function

        ''' <summary>The whole column Index, counted from 1.</summary>
        Public Function Columns(ByVal Index As Integer) As Range
            Return New Range(Me, 1, Index, 1048576, Index)
        End Function

        ' La cella di riga r e colonna c, creata alla prima scrittura
        Friend Function Cella(ByVal r As Integer, ByVal c As Integer) As Cella
            Dim Trovata As Cella = Nothing
            If Not Celle.TryGetValue((r, c), Trovata) Then
                Trovata = New Cella
                Celle((r, c)) = Trovata
            End If
            Return Trovata
        End Function

        ' "B12" -> la cella di riga 12, colonna 2
        Private Function Indirizzo(ByVal Testo As String) As Range
            Dim Colonna As Integer = 0, i As Integer = 0
            Testo = Testo.Trim().ToUpperInvariant()
            ' Only plain addresses such as "B12" are read here: a "$" sign, a whole column like
            ' "A:A" or a defined name gives no valid cell, though Excel accepts all of them.
            While Char.IsLetter(Testo(i))
                Colonna = Colonna * 26 + (AscW(Testo(i)) - 64)
                i += 1
            End While
            Return Cells(CInt(Testo.Substring(i)), Colonna)
        End Function

        Friend Shared Function NomeColonna(ByVal Colonna As Integer) As String
            Dim Nome As String = ""
            While Colonna > 0
                Nome = ChrW(65 + (Colonna - 1) Mod 26) & Nome
                Colonna = (Colonna - 1) \ 26
            End While
            Return Nome
        End Function

        ' Il foglio come SpreadsheetML; i formati delle celle vanno nel foglio di stile della cartella
        Friend Function InXml(ByVal Stili As WorkbookStylesPart) As S.Worksheet
            Dim Caratteri As New List(Of String) From {"False|0|"}
            Dim Riempimenti As New List(Of String) From {"none", "gray125"}
            Dim Formati As New List(Of String) From {"0|0|0|0"}
            Dim Dati As New S.SheetData()
            For Each Riga In Celle.OrderBy(Function(c) c.Key.Riga).ThenBy(Function(c) c.Key.Colonna).GroupBy(Function(c) c.Key.Riga)
                Dim RigaXml As New S.Row With {.RowIndex = CUInt(Riga.Key)}
                For Each Voce In Riga
                    Dim C As Cella = Voce.Value
                    Dim Carattere As String = C.Grassetto & "|" & C.Dimensione & "|" & If(C.ColoreCarattere.IsEmpty, "", Argb(C.ColoreCarattere))
                    Dim Riempimento As String = If(C.Sfondo.IsEmpty, "none", Argb(C.Sfondo))
                    If Not Caratteri.Contains(Carattere) Then Caratteri.Add(Carattere)
                    If Not Riempimenti.Contains(Riempimento) Then Riempimenti.Add(Riempimento)
                    Dim Formato As String = Caratteri.IndexOf(Carattere) & "|" & Riempimenti.IndexOf(Riempimento) & "|" & If(C.Bordo, 1, 0) & "|" & C.Allineamento
                    If Not Formati.Contains(Formato) Then Formati.Add(Formato)
                    Dim CellaXml As New S.Cell With {.CellReference = NomeColonna(Voce.Key.Colonna) & Voce.Key.Riga, .StyleIndex = CUInt(Formati.IndexOf(Formato))}
                    ' Un numero finito resta numero; ogni altro valore si scrive come testo
                    If C.Valore IsNot Nothing AndAlso Not TypeOf C.Valore Is String AndAlso IsNumeric(C.Valore) AndAlso Not Double.IsNaN(CDbl(C.Valore)) AndAlso Not Double.IsInfinity(CDbl(C.Valore)) Then
                        CellaXml.CellValue = New S.CellValue(CDbl(C.Valore).ToString("R", CultureInfo.InvariantCulture))
                    ElseIf C.Valore IsNot Nothing Then
                        CellaXml.DataType = S.CellValues.InlineString
                        CellaXml.InlineString = New S.InlineString(New S.Text(CStr(C.Valore)))
                    End If
                    RigaXml.Append(CellaXml)
                Next
                Dati.Append(RigaXml)
            Next
            Stili.Stylesheet = FoglioStile(Caratteri, Riempimenti, Formati)
            Dim Risultato As New S.Worksheet()
            If Larghezze.Count > 0 Then
                Risultato.Append(New S.Columns(Larghezze.Select(Function(l) New S.Column With {.Min = CUInt(l.Key), .Max = CUInt(l.Key), .Width = l.Value, .CustomWidth = True})))
            End If
            Risultato.Append(Dati)
            If Unioni.Count > 0 Then
                Risultato.Append(New S.MergeCells(Unioni.Select(Function(u) New S.MergeCell With {.Reference = u.Indirizzo})))
            End If
            Return Risultato
        End Function

        Private Shared Function Argb(ByVal Colore As Color) As String
            Return Colore.ToArgb().ToString("X8")
        End Function

        Private Shared Function FoglioStile(ByVal Caratteri As List(Of String), ByVal Riempimenti As List(Of String), ByVal Formati As List(Of String)) As S.Stylesheet
            Dim Fonts As New S.Fonts()
            For Each Carattere As String In Caratteri
                Dim Parti() As String = Carattere.Split("|"c)
                Dim Font As New S.Font()
                If CBool(Parti(0)) Then Font.Append(New S.Bold())
                Font.Append(New S.FontSize With {.Val = If(CDbl(Parti(1)) > 0, CDbl(Parti(1)), 11)})
                If Parti(2) <> "" Then Font.Append(New S.Color With {.Rgb = Parti(2)})
                Font.Append(New S.FontName With {.Val = "Calibri"})
                Fonts.Append(Font)
            Next
            Dim Fills As New S.Fills()
            For Each Riempimento As String In Riempimenti
                If Riempimento = "none" Or Riempimento = "gray125" Then
                    Fills.Append(New S.Fill(New S.PatternFill With {.PatternType = If(Riempimento = "none", S.PatternValues.None, S.PatternValues.Gray125)}))
                Else
                    Fills.Append(New S.Fill(New S.PatternFill(New S.ForegroundColor With {.Rgb = Riempimento}) With {.PatternType = S.PatternValues.Solid}))
                End If
            Next
            Dim Borders As New S.Borders(New S.Border(New S.LeftBorder(), New S.RightBorder(), New S.TopBorder(), New S.BottomBorder(), New S.DiagonalBorder()),
                                         New S.Border(New S.LeftBorder With {.Style = S.BorderStyleValues.Thin}, New S.RightBorder With {.Style = S.BorderStyleValues.Thin},
                                                      New S.TopBorder With {.Style = S.BorderStyleValues.Thin}, New S.BottomBorder With {.Style = S.BorderStyleValues.Thin}, New S.DiagonalBorder()))
            Dim CellFormats As New S.CellFormats()
            For Each Formato As String In Formati
                Dim Parti() As String = Formato.Split("|"c)
                Dim Xf As New S.CellFormat With {.FontId = CUInt(Parti(0)), .FillId = CUInt(Parti(1)), .BorderId = CUInt(Parti(2)), .FormatId = 0UI, .NumberFormatId = 0UI}
                ' Only xlCenter and xlLeft reach the file; any other alignment, such as right, is
                ' dropped here, unlike Excel.
                If CInt(Parti(3)) = Constants.xlCenter Then Xf.Append(New S.Alignment With {.Horizontal = S.HorizontalAlignmentValues.Center})
                If CInt(Parti(3)) = Constants.xlLeft Then Xf.Append(New S.Alignment With {.Horizontal = S.HorizontalAlignmentValues.Left})
                CellFormats.Append(Xf)
            Next
            Return New S.Stylesheet(Fonts, Fills, Borders, New S.CellStyleFormats(New S.CellFormat()), CellFormats)
        End Function
    End Class

    Public Class Range
        Friend ReadOnly Foglio As Worksheet
        Friend ReadOnly Riga1, Colonna1, Riga2, Colonna2 As Integer

        Friend Sub New(ByVal Foglio As Worksheet, ByVal Riga1 As Integer, ByVal Colonna1 As Integer, ByVal Riga2 As Integer, ByVal Colonna2 As Integer)
            Me.Foglio = Foglio
            Me.Riga1 = Riga1
            Me.Colonna1 = Colonna1
            Me.Riga2 = Riga2
            Me.Colonna2 = Colonna2
        End Sub

        Friend ReadOnly Property Indirizzo As String
            Get
                Return Worksheet.NomeColonna(Colonna1) & Riga1 & ":" & Worksheet.NomeColonna(Colonna2) & Riga2
            End Get
        End Property

        ' Ogni cella del range
        Friend Iterator Function Celle() As IEnumerable(Of Cella)
            For r As Integer = Riga1 To Riga2
                For c As Integer = Colonna1 To Colonna2
                    Yield Foglio.Cella(r, c)
                Next
            Next
        End Function

        ''' <summary>
        ''' Sets every cell of the range; a cell of a merged area other than its top left one keeps
        ''' no value, as in Excel.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(ByVal Valore As Object)
                For r As Integer = Riga1 To Riga2
                    For c As Integer = Colonna1 To Colonna2
                        Dim Riga As Integer = r, Colonna As Integer = c
                        If Foglio.Unioni.Any(Function(u) u.Contiene(Riga, Colonna) AndAlso Not (u.Riga1 = Riga And u.Colonna1 = Colonna)) Then Continue For
                        Foglio.Cella(r, c).Valore = Valore
                    Next
                Next
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As Object
            Set(ByVal Allineamento As Object)
                For Each C As Cella In Celle()
                    C.Allineamento = CInt(Allineamento)
                Next
            End Set
        End Property

        ''' <summary>Merges the range into one cell (True); Excel keeps the top left value.</summary>
        Public WriteOnly Property MergeCells As Object
            Set(ByVal Unisci As Object)
                Foglio.Unioni.RemoveAll(Function(u) u.Indirizzo = Indirizzo)
                If CBool(Unisci) Then
                    Foglio.Unioni.Add(Me)
                    For Each C As Cella In Celle().Skip(1)
                        C.Valore = Nothing
                    Next
                End If
            End Set
        End Property

        Public WriteOnly Property ColumnWidth As Object
            Set(ByVal Larghezza As Object)
                For c As Integer = Colonna1 To Colonna2
                    Foglio.Larghezze(c) = CDbl(Larghezza)
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Me)
            End Get
        End Property

        Friend Function Contiene(ByVal Riga As Integer, ByVal Colonna As Integer) As Boolean
            Return Riga >= Riga1 And Riga <= Riga2 And Colonna >= Colonna1 And Colonna <= Colonna2
        End Function

        ' Un colore come lo dà il programma (System.Drawing.Color) o come numero OLE di Excel
        Friend Shared Function Colore(ByVal Valore As Object) As Color
            If TypeOf Valore Is Color Then Return CType(Valore, Color)
            Return ColorTranslator.FromOle(CInt(Valore))
        End Function
    End Class

    Public Class Font
        Private ReadOnly Intervallo As Range

        Friend Sub New(ByVal Intervallo As Range)
            Me.Intervallo = Intervallo
        End Sub

        Public WriteOnly Property Bold As Object
            Set(ByVal Grassetto As Object)
                For Each C As Cella In Intervallo.Celle()
                    C.Grassetto = CBool(Grassetto)
                Next
            End Set
        End Property

        Public WriteOnly Property Size As Object
            Set(ByVal Dimensione As Object)
                For Each C As Cella In Intervallo.Celle()
                    C.Dimensione = CDbl(Dimensione)
                Next
            End Set
        End Property

        Public WriteOnly Property Color As Object
            Set(ByVal Colore As Object)
                For Each C As Cella In Intervallo.Celle()
                    C.ColoreCarattere = Range.Colore(Colore)
                Next
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly Intervallo As Range

        Friend Sub New(ByVal Intervallo As Range)
            Me.Intervallo = Intervallo
        End Sub

        Public WriteOnly Property Color As Object
            Set(ByVal Colore As Object)
                For Each C As Cella In Intervallo.Celle()
                    C.Sfondo = Range.Colore(Colore)
                Next
            End Set
        End Property
    End Class

    Public Class Borders
        Private ReadOnly Intervallo As Range

        Friend Sub New(ByVal Intervallo As Range)
            Me.Intervallo = Intervallo
        End Sub

        ''' <summary>xlContinuous draws a thin line round every cell of the range.</summary>
        Public WriteOnly Property LineStyle As Object
            Set(ByVal Stile As Object)
                For Each C As Cella In Intervallo.Celle()
                    ' Any line style other than xlContinuous, such as a dashed one, removes the
                    ' border here, whereas Excel draws it.
                    C.Bordo = (CInt(Stile) = XlLineStyle.xlContinuous)
                Next
            End Set
        End Property
    End Class

End Namespace
