' Stand-in for Microsoft Word's object model (Microsoft.Office.Interop.Word), which can't be had here:
' only the members the program calls. Mono's CreateObject("Word.Application") makes the Application
' class by its ProgId. A document keeps its paragraphs, tables and pictures in order, and SaveAs2
' writes them as a real .docx through DocumentFormat.OpenXml.
Imports System.Drawing.Imaging
Imports System.IO
Imports DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing
Imports DW = DocumentFormat.OpenXml.Drawing.Wordprocessing
Imports A = DocumentFormat.OpenXml.Drawing
Imports PIC = DocumentFormat.OpenXml.Drawing.Pictures

Namespace Global.Microsoft.Office.Interop.Word

    <System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Public ReadOnly Property Documents As New Documents

        ''' <summary>Ends Word: the documents still open are dropped unsaved.</summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Documents
        ''' <summary>A new, empty document.</summary>
        Public Function Add() As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        ' Paragrafi e tabelle nell'ordine del documento
        Friend ReadOnly Blocchi As New List(Of Object)

        Friend Sub New()
            Paragraphs = New Paragraphs(Me)
            Tables = New Tables(Me)
        End Sub

        Public ReadOnly Property Paragraphs As Paragraphs
        Public ReadOnly Property Tables As Tables

        ''' <summary>
        ''' Writes the document to FileName as a .docx: each paragraph with its font, each table with
        ''' single borders (Word's default table), each picture inline in its paragraph.
        ''' </summary>
        Public Sub SaveAs2(ByVal FileName As Object)
            Using Pacchetto As WordprocessingDocument = WordprocessingDocument.Create(CStr(FileName), DocumentFormat.OpenXml.WordprocessingDocumentType.Document)
                Dim Principale As MainDocumentPart = Pacchetto.AddMainDocumentPart()
                Dim Corpo As New W.Body()
                For Each Blocco As Object In Blocchi
                    If TypeOf Blocco Is Table Then
                        Corpo.Append(CType(Blocco, Table).InXml(Principale))
                    Else
                        Corpo.Append(CType(Blocco, Paragraph).Range.InXml(Principale))
                    End If
                Next
                ' Pagina A4 con margini di 2 cm
                Corpo.Append(New W.SectionProperties(New W.PageSize With {.Width = 11906UI, .Height = 16838UI},
                                                     New W.PageMargin With {.Top = 1134, .Bottom = 1134, .Left = 1134UI, .Right = 1134UI}))
                Principale.Document = New W.Document(Corpo)
            End Using
        End Sub

        ''' <summary>Closes the document: what was not saved is lost.</summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Paragraphs
        Private ReadOnly Documento As Document

        Friend Sub New(ByVal Documento As Document)
            Me.Documento = Documento
        End Sub

        ''' <summary>A new, blank paragraph at the end of the document.</summary>
        Public Function Add() As Paragraph
            Dim Nuovo As New Paragraph
            Documento.Blocchi.Add(Nuovo)
            Return Nuovo
        End Function
    End Class

    Public Class Paragraph
        Public ReadOnly Property Range As New Range(Me)
    End Class

    Public Class Range
        Friend ReadOnly Paragrafo As Paragraph
        Friend ReadOnly Immagini As New List(Of String)

        Friend Sub New(ByVal Paragrafo As Paragraph)
            Me.Paragrafo = Paragrafo
            InlineShapes = New InlineShapes(Me)
        End Sub

        Public Property Text As String = ""
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property InlineShapes As InlineShapes

        ' Il paragrafo come WordprocessingML: il testo con il suo carattere, poi le immagini
        Friend Function InXml(ByVal Principale As MainDocumentPart) As W.Paragraph
            Dim Risultato As New W.Paragraph()
            If Text <> "" Then
                Dim Carattere As New W.RunProperties()
                If Font.Bold <> 0 Then Carattere.Append(New W.Bold())
                If Font.Size > 0 Then Carattere.Append(New W.FontSize With {.Val = CStr(Math.Round(Font.Size * 2))})
                Risultato.Append(New W.Run(Carattere, New W.Text(Text) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve}))
            End If
            For Each Percorso As String In Immagini
                Risultato.Append(Immagine(Principale, Percorso))
            Next
            Return Risultato
        End Function

        ' Un'immagine in linea, alla sua grandezza a 96 dpi ma non più larga della colonna di testo
        Private Shared Function Immagine(ByVal Principale As MainDocumentPart, ByVal Percorso As String) As W.Run
            Dim Dati() As Byte = File.ReadAllBytes(Percorso)
            Dim Tipo As String
            Dim Larghezza, Altezza As Long
            Using Figura As System.Drawing.Image = System.Drawing.Image.FromStream(New MemoryStream(Dati))
                Tipo = ImageCodecInfo.GetImageDecoders().First(Function(c) c.FormatID = Figura.RawFormat.Guid).MimeType
                Larghezza = Figura.Width * 9525L
                Altezza = Figura.Height * 9525L
            End Using
            Const Colonna As Long = 6120000
            If Larghezza > Colonna Then
                Altezza = Altezza * Colonna \ Larghezza
                Larghezza = Colonna
            End If
            Dim Parte As ImagePart = Principale.AddImagePart(Tipo)
            Parte.FeedData(New MemoryStream(Dati))
            Dim Numero As UInteger = CUInt(Principale.ImageParts.Count())
            Dim Nome As String = Path.GetFileName(Percorso)
            Dim Grafico As New A.Graphic(New A.GraphicData(
                New PIC.Picture(
                    New PIC.NonVisualPictureProperties(New PIC.NonVisualDrawingProperties With {.Id = Numero, .Name = Nome},
                                                       New PIC.NonVisualPictureDrawingProperties()),
                    New PIC.BlipFill(New A.Blip With {.Embed = Principale.GetIdOfPart(Parte)}, New A.Stretch(New A.FillRectangle())),
                    New PIC.ShapeProperties(New A.Transform2D(New A.Offset With {.X = 0L, .Y = 0L}, New A.Extents With {.Cx = Larghezza, .Cy = Altezza}),
                                            New A.PresetGeometry(New A.AdjustValueList()) With {.Preset = A.ShapeTypeValues.Rectangle}))
                ) With {.Uri = "http://schemas.openxmlformats.org/drawingml/2006/picture"})
            Return New W.Run(New W.Drawing(New DW.Inline(
                New DW.Extent With {.Cx = Larghezza, .Cy = Altezza},
                New DW.DocProperties With {.Id = Numero, .Name = Nome},
                New DW.NonVisualGraphicFrameDrawingProperties(New A.GraphicFrameLocks With {.NoChangeAspect = True}),
                Grafico) With {.DistanceFromTop = 0UI, .DistanceFromBottom = 0UI, .DistanceFromLeft = 0UI, .DistanceFromRight = 0UI}))
        End Function
    End Class

    Public Class Font
        ''' <summary>Nonzero for bold (Word's True is -1).</summary>
        Public Property Bold As Integer
        ''' <summary>Points; 0 keeps the document's default size.</summary>
        Public Property Size As Single
    End Class

    Public Class InlineShapes
        Private ReadOnly Intervallo As Range

        Friend Sub New(ByVal Intervallo As Range)
            Me.Intervallo = Intervallo
        End Sub

        ''' <summary>Puts the picture in FileName in the range, after its text.</summary>
        Public Sub AddPicture(ByVal FileName As String)
            Intervallo.Immagini.Add(FileName)
        End Sub
    End Class

    Public Class Tables
        Private ReadOnly Documento As Document

        Friend Sub New(ByVal Documento As Document)
            Me.Documento = Documento
        End Sub

        ''' <summary>
        ''' A table of NumRows x NumColumns empty cells in place of Range's text: it stands before
        ''' Range's paragraph, which is left empty.
        ''' </summary>
        Public Function Add(ByVal Range As Range, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
            Dim Nuova As New Table(NumRows, NumColumns)
            Range.Text = ""
            Documento.Blocchi.Insert(Documento.Blocchi.IndexOf(Range.Paragrafo), Nuova)
            Return Nuova
        End Function
    End Class

    Public Class Table
        Private ReadOnly Celle(,) As Cell

        Friend Sub New(ByVal Righe As Integer, ByVal Colonne As Integer)
            ReDim Celle(Righe - 1, Colonne - 1)
            For r As Integer = 0 To Righe - 1
                For c As Integer = 0 To Colonne - 1
                    Celle(r, c) = New Cell
                Next
            Next
        End Sub

        ''' <summary>The cell at Row, Column, both counted from 1.</summary>
        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            Return Celle(Row - 1, Column - 1)
        End Function

        Friend Function InXml(ByVal Principale As MainDocumentPart) As W.Table
            Dim Risultato As New W.Table(New W.TableProperties(
                New W.TableWidth With {.Width = "5000", .Type = W.TableWidthUnitValues.Pct},
                New W.TableBorders(New W.TopBorder With {.Val = W.BorderValues.Single, .Size = 4UI},
                                   New W.LeftBorder With {.Val = W.BorderValues.Single, .Size = 4UI},
                                   New W.BottomBorder With {.Val = W.BorderValues.Single, .Size = 4UI},
                                   New W.RightBorder With {.Val = W.BorderValues.Single, .Size = 4UI},
                                   New W.InsideHorizontalBorder With {.Val = W.BorderValues.Single, .Size = 4UI},
                                   New W.InsideVerticalBorder With {.Val = W.BorderValues.Single, .Size = 4UI})))
            Dim Griglia As New W.TableGrid()
            For c As Integer = 0 To Celle.GetUpperBound(1)
                Griglia.Append(New W.GridColumn())
            Next
            Risultato.Append(Griglia)
            For r As Integer = 0 To Celle.GetUpperBound(0)
                Dim Riga As New W.TableRow()
                For c As Integer = 0 To Celle.GetUpperBound(1)
                    Riga.Append(New W.TableCell(Celle(r, c).Range.InXml(Principale)))
                Next
                Risultato.Append(Riga)
            Next
            Return Risultato
        End Function
    End Class

    Public Class Cell
        Public ReadOnly Property Range As New Range(Nothing)
    End Class

End Namespace
