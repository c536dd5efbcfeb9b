' Exports the forces-and-checks results to an Excel workbook through COM automation. The export
' button's handler asks for a target path, starts Excel, points the class-level Scheda at the new
' workbook's active sheet and then calls SchedaSollecitazioni. SchedaSollecitazioni lays out a
' fixed heading and then three stacked tables across columns B to J. It places each table by
' advancing the class-level RigaAttuale, so every block starts from where the previous one ended.
' Scheda must be set before SchedaSollecitazioni runs, and NumeroSollecitazioni and the result
' arrays must already be filled.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmEsportaExcel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the forces-and-checks sheet as an EXCEL workbook where the user picks: Excel gets a new
    ''' workbook, its sheet becomes Scheda and SchedaSollecitazioni fills it.
    ''' </summary>
    Private Sub btnEsporta_Click(sender As Object, e As EventArgs) Handles btnEsporta.Click
        ' Cancelling the dialog leaves before Excel is started, so no workbook is created and the
        ' form stays open.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' CreateObject starts an Excel instance by its COM ProgID, so the export needs Excel
            ' on the machine; if it cannot start, control goes to the Catch below.
            Dim programma As Excel.Application = CreateObject("Excel.Application")
            Dim cartella As Excel.Workbook = programma.Workbooks.Add()
            ' Scheda is the class-level sheet that SchedaSollecitazioni writes through, so it must
            ' point at the new workbook's sheet before that call.
            Scheda = cartella.ActiveSheet
            ' The called method reads NumeroSollecitazioni, SollecitazioniProgetto and the
            ' per-section arrays from index 1 up to that count; an index beyond an array's bounds
            ' throws and ends in the Catch, before anything is saved.
            SchedaSollecitazioni()
            ' Saving comes only after the whole sheet is filled, so a failure while filling leaves
            ' no file at the chosen path.
            cartella.SaveAs(SaveFileDialog1.FileName)
            ' The workbook is closed before the application quits, releasing the Excel instance
            ' started above on the success path.
            cartella.Close()
            programma.Quit()
        Catch ex As Exception
            ' Any exception from starting Excel, filling cells or saving ends up here; Exit Sub
            ' skips the success message and Me.Close, so the form stays open for another attempt.
            MsgBox("Errore nell'esportazione dei dati EXCEL", MsgBoxStyle.Critical, "STRUCTURE.4R")
            Exit Sub
        End Try
        ' Reached only when every step in the Try block completed, so the message names a file
        ' that was actually saved.
        MsgBox("Dati salvati in " & SaveFileDialog1.FileName, MsgBoxStyle.Information, "STRUCTURE.4R")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the forces-and-checks sheet into Scheda: a heading, then three tables (original,
    ''' degraded and repaired section) with one row per load case. Each table holds a bold title
    ''' row, a label row, a unit row, then rows 1 to NumeroSollecitazioni. The arrays are read from
    ''' index 1, so they must hold at least NumeroSollecitazioni entries. On exit RigaAttuale is the
    ''' last data row of the repaired-section table.
    ''' </summary>
    Private Sub SchedaSollecitazioni()

#Region "Intestazione"

        ' Column A is narrowed to a margin because every heading and table starts at column B (2)
        ' and ends at column J (10).
        Scheda.Columns(1).ColumnWidth = 3
        ' The three heading lines share colour, size and left alignment; only the first line is
        ' then made bold.
        Scheda.Range("B1:B3").HorizontalAlignment = Excel.Constants.xlLeft
        Scheda.Range("B1:B3").font.Color = Color.Brown
        Scheda.Range("B1:B3").font.Size = 12
        Scheda.Range("B1").HorizontalAlignment = Excel.Constants.xlLeft
        Scheda.Range("B1").font.Bold = True
        Scheda.Range("B1").value = "Esempio Costruzioni S.r.l."

        Scheda.Range("B2").HorizontalAlignment = Excel.Constants.xlLeft
        Scheda.Range("B2").value = "Via Esempio 1"
        Scheda.Range("B3").HorizontalAlignment = Excel.Constants.xlLeft
        Scheda.Range("B3").value = "00000 - Esempio (XX)"


#Region "Creazione Blocco Dettagli"

        ' Row 5 is a title band merged across B to J, the same width as the tables below.
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).Mergecells = True
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).Font.Color = Color.Black
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).Font.Bold = True
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).Font.Size = 10
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).Interior.Color = Color.LightGreen
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).value = "RIPRISTINO E RINFORZO DELLE SEZIONI IN CALCESTRUZZO ARMATO"
        Scheda.Range(Scheda.Cells(5, 2), Scheda.Cells(5, 10)).HorizontalAlignment = Excel.Constants.xlCenter

        ' Row 7 is merged across B to I, one column narrower than the title band and the tables.
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).Mergecells = True
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).Font.Color = Color.Black
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).Font.Bold = True
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).Font.Size = 10
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).value = "S O L L E C I T A Z I O N I    E    V E R I F I C H E"
        Scheda.Range(Scheda.Cells(7, 2), Scheda.Cells(7, 9)).HorizontalAlignment = Excel.Constants.xlCenter

#End Region

        ' The first table uses fixed rows: title on row 9, labels on row 10, units on row 11. The
        ' later tables compute their rows from RigaAttuale instead.
        Scheda.Range(Scheda.Cells(9, 2), Scheda.Cells(9, 4)).Mergecells = True
        Scheda.Range(Scheda.Cells(9, 2), Scheda.Cells(9, 4)).value = "Sezione Originaria:"
        Scheda.Range(Scheda.Cells(9, 2), Scheda.Cells(9, 4)).Font.Bold = True
        Scheda.Range(Scheda.Cells(9, 2), Scheda.Cells(9, 4)).HorizontalAlignment = Excel.Constants.xlLeft
        ' Grey fill covers both header rows, B10 to J11, across all nine table columns.
        Scheda.Range(Scheda.Cells(10, 2), Scheda.Cells(11, 10)).Interior.Color = Color.LightGray

        ' Each column gets a bold label in row 10 and its unit in row 11, in the order B Nsd, C
        ' MXsd, D MXrd,S, E MXrd,I, F MYsd, G MYrd,S, H MYrd,I, I Alfa, J Verifica. The data loop
        ' writes values in this same column order.
        Scheda.Cells(10, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 2).Font.Bold = True
        Scheda.Cells(10, 2).value = "Nsd"
        Scheda.Cells(11, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 2).Font.Bold = True
        Scheda.Cells(11, 2).value = "[ kN ]"

        Scheda.Cells(10, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 3).Font.Bold = True
        Scheda.Cells(10, 3).value = "MXsd"
        Scheda.Cells(11, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 3).Font.Bold = True
        Scheda.Cells(11, 3).value = "[ kNm ]"

        Scheda.Cells(10, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 4).Font.Bold = True
        Scheda.Cells(10, 4).value = "MXrd,S"
        Scheda.Cells(11, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 4).Font.Bold = True
        Scheda.Cells(11, 4).value = "[ kNm ]"

        Scheda.Cells(10, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 5).Font.Bold = True
        Scheda.Cells(10, 5).value = "MXrd,I"
        Scheda.Cells(11, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 5).Font.Bold = True
        Scheda.Cells(11, 5).value = "[ kNm ]"

        Scheda.Cells(10, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 6).Font.Bold = True
        Scheda.Cells(10, 6).value = "MYsd"
        Scheda.Cells(11, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 6).Font.Bold = True
        Scheda.Cells(11, 6).value = "[ kNm ]"

        Scheda.Cells(10, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 7).Font.Bold = True
        Scheda.Cells(10, 7).value = "MYrd,S"
        Scheda.Cells(11, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 7).Font.Bold = True
        Scheda.Cells(11, 7).value = "[ kNm ]"

        Scheda.Cells(10, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 8).Font.Bold = True
        Scheda.Cells(10, 8).value = "MYrd,I"
        Scheda.Cells(11, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 8).Font.Bold = True
        Scheda.Cells(11, 8).value = "[ kNm ]"

        Scheda.Cells(10, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 9).Font.Bold = True
        Scheda.Cells(10, 9).value = "Alfa"
        Scheda.Cells(11, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 9).Font.Bold = True
        Scheda.Cells(11, 9).value = "[ - ]"

        Scheda.Cells(10, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(10, 10).Font.Bold = True
        Scheda.Cells(10, 10).value = "Verifica"
        Scheda.Cells(11, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(11, 10).Font.Bold = True
        Scheda.Cells(11, 10).value = "[ - ]"

        ' RigaAttuale is set to the unit row, so data row i sits at RigaAttuale + i; with i
        ' starting at 1, the first load case lands on row 12.
        RigaAttuale = 11

        ' With NumeroSollecitazioni at zero the loop body never runs and the table keeps only its
        ' two header rows.
        For i = 1 To NumeroSollecitazioni
            ' N, MX and MY come from the design load set and are repeated unchanged in all three
            ' tables; only the resistance, Alfa and check columns differ from section to section.
            Scheda.Cells(RigaAttuale + i, 2).value = SollecitazioniProgetto(i).N
            Scheda.Cells(RigaAttuale + i, 3).value = SollecitazioniProgetto(i).MX
            Scheda.Cells(RigaAttuale + i, 4).value = ORI_MXrdS(i)
            Scheda.Cells(RigaAttuale + i, 5).value = ORI_MXrdI(i)
            Scheda.Cells(RigaAttuale + i, 6).value = SollecitazioniProgetto(i).MY
            Scheda.Cells(RigaAttuale + i, 7).value = ORI_MYrdS(i)
            Scheda.Cells(RigaAttuale + i, 8).value = ORI_MYrdI(i)
            Scheda.Cells(RigaAttuale + i, 9).value = Alfa_ORI(i)
            ' A check value above 1 is shown as the text "> 1" on a salmon fill instead of the
            ' number, while 1 or less is written as the number on a green fill, so exactly 1
            ' counts as passing. For example, 1.02 shows "> 1" and 0.87 shows 0.87.
            If ORI_Verifica(i) > 1 Then
                Scheda.Cells(RigaAttuale + i, 10).value = "> 1"
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightSalmon
            Else
                Scheda.Cells(RigaAttuale + i, 10).value = ORI_Verifica(i)
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightGreen
            End If
            Scheda.Cells(RigaAttuale + i, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Next

        ' The border grid runs from label row 10 down to the last data row, 11 +
        ' NumeroSollecitazioni; the title on row 9 stays unbordered.
        With Scheda.Range(Scheda.Cells(10, 2), Scheda.Cells(11 + NumeroSollecitazioni, 10)).Borders
            .LineStyle = Excel.XlLineStyle.xlContinuous
        End With

        ' Moves to the last data row and then two rows further, leaving one blank row before the
        ' next title. With 3 load cases the first table ends on row 14 and the degraded-section
        ' title goes on row 16.
        RigaAttuale = 11 + NumeroSollecitazioni
        RigaAttuale += 2

        ' The degraded-section title is merged over B to D, like the first table's title on row 9.
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).Mergecells = True
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).value = "Sezione Degrado:"
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).Font.Bold = True
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).HorizontalAlignment = Excel.Constants.xlLeft
        ' The label row follows the title directly, and the grey fill covers it and the unit row
        ' beneath; with 3 load cases these are rows 17 and 18.
        RigaAttuale += 1
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale + 1, 10)).Interior.Color = Color.LightGray

        ' These are the same labels and units as in the first table, placed at offsets from
        ' RigaAttuale instead of at fixed rows.
        Scheda.Cells(RigaAttuale, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 2).Font.Bold = True
        Scheda.Cells(RigaAttuale, 2).value = "Nsd"
        Scheda.Cells(RigaAttuale + 1, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 2).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 2).value = "[ kN ]"

        Scheda.Cells(RigaAttuale, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 3).Font.Bold = True
        Scheda.Cells(RigaAttuale, 3).value = "MXsd"
        Scheda.Cells(RigaAttuale + 1, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 3).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 3).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 4).Font.Bold = True
        Scheda.Cells(RigaAttuale, 4).value = "MXrd,S"
        Scheda.Cells(RigaAttuale + 1, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 4).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 4).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 5).Font.Bold = True
        Scheda.Cells(RigaAttuale, 5).value = "MXrd,I"
        Scheda.Cells(RigaAttuale + 1, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 5).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 5).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 6).Font.Bold = True
        Scheda.Cells(RigaAttuale, 6).value = "MYsd"
        Scheda.Cells(RigaAttuale + 1, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 6).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 6).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 7).Font.Bold = True
        Scheda.Cells(RigaAttuale, 7).value = "MYrd,S"
        Scheda.Cells(RigaAttuale + 1, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 7).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 7).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 8).Font.Bold = True
        Scheda.Cells(RigaAttuale, 8).value = "MYrd,I"
        Scheda.Cells(RigaAttuale + 1, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 8).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 8).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 9).Font.Bold = True
        Scheda.Cells(RigaAttuale, 9).value = "Alfa"
        Scheda.Cells(RigaAttuale + 1, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 9).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 9).value = "[ - ]"

        Scheda.Cells(RigaAttuale, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 10).Font.Bold = True
        Scheda.Cells(RigaAttuale, 10).value = "Verifica"
        Scheda.Cells(RigaAttuale + 1, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 10).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 10).value = "[ - ]"


        ' Stepping onto the unit row restores the first table's rule that data row i sits at
        ' RigaAttuale + i. With 3 load cases RigaAttuale becomes 18 and the data fills rows 19 to
        ' 21.
        RigaAttuale += 1

        For i = 1 To NumeroSollecitazioni
            Scheda.Cells(RigaAttuale + i, 2).value = SollecitazioniProgetto(i).N
            Scheda.Cells(RigaAttuale + i, 3).value = SollecitazioniProgetto(i).MX
            ' Resistances, Alfa and the check for this table come from the DEG arrays, each entry
            ' at the same index as its load case in SollecitazioniProgetto.
            Scheda.Cells(RigaAttuale + i, 4).value = DEG_MXrdS(i)
            Scheda.Cells(RigaAttuale + i, 5).value = DEG_MXrdI(i)
            Scheda.Cells(RigaAttuale + i, 6).value = SollecitazioniProgetto(i).MY
            Scheda.Cells(RigaAttuale + i, 7).value = DEG_MYrdS(i)
            Scheda.Cells(RigaAttuale + i, 8).value = DEG_MYrdI(i)
            Scheda.Cells(RigaAttuale + i, 9).value = Alfa_DEG(i)
            Scheda.Cells(RigaAttuale + i, 10).value = DEG_Verifica(i)
            ' The threshold and colours match the original-section table: a value above 1 becomes
            ' the text "> 1" on salmon, otherwise the number is shown on green.
            If DEG_Verifica(i) > 1 Then
                Scheda.Cells(RigaAttuale + i, 10).value = "> 1"
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightSalmon
            Else
                Scheda.Cells(RigaAttuale + i, 10).value = DEG_Verifica(i)
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightGreen
            End If
            Scheda.Cells(RigaAttuale + i, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Next

        ' RigaAttuale sits on the unit row here, so RigaAttuale - 1 is the label row; with 3 load
        ' cases the bordered block covers rows 17 to 21.
        With Scheda.Range(Scheda.Cells(RigaAttuale - 1, 2), Scheda.Cells(RigaAttuale + NumeroSollecitazioni, 10)).Borders
            .LineStyle = Excel.XlLineStyle.xlContinuous
        End With

        ' The same advance as after the first table: last data row plus two, with one blank row
        ' between the tables. With 3 load cases the repaired-section title goes on row 23.
        RigaAttuale = RigaAttuale + NumeroSollecitazioni
        RigaAttuale += 2

        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).Mergecells = True
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).value = "Sezione Intervento:"
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).Font.Bold = True
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale, 4)).HorizontalAlignment = Excel.Constants.xlLeft
        ' This is the label row of the repaired-section table; with 3 load cases it is row 24 and
        ' the unit row is 25.
        RigaAttuale += 1
        Scheda.Range(Scheda.Cells(RigaAttuale, 2), Scheda.Cells(RigaAttuale + 1, 10)).Interior.Color = Color.LightGray

        Scheda.Cells(RigaAttuale, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 2).Font.Bold = True
        Scheda.Cells(RigaAttuale, 2).value = "Nsd"
        Scheda.Cells(RigaAttuale + 1, 2).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 2).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 2).value = "[ kN ]"

        Scheda.Cells(RigaAttuale, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 3).Font.Bold = True
        Scheda.Cells(RigaAttuale, 3).value = "MXsd"
        Scheda.Cells(RigaAttuale + 1, 3).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 3).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 3).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 4).Font.Bold = True
        Scheda.Cells(RigaAttuale, 4).value = "MXrd,S"
        Scheda.Cells(RigaAttuale + 1, 4).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 4).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 4).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 5).Font.Bold = True
        Scheda.Cells(RigaAttuale, 5).value = "MXrd,I"
        Scheda.Cells(RigaAttuale + 1, 5).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 5).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 5).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 6).Font.Bold = True
        Scheda.Cells(RigaAttuale, 6).value = "MYsd"
        Scheda.Cells(RigaAttuale + 1, 6).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 6).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 6).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 7).Font.Bold = True
        Scheda.Cells(RigaAttuale, 7).value = "MYrd,S"
        Scheda.Cells(RigaAttuale + 1, 7).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 7).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 7).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 8).Font.Bold = True
        Scheda.Cells(RigaAttuale, 8).value = "MYrd,I"
        Scheda.Cells(RigaAttuale + 1, 8).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 8).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 8).value = "[ kNm ]"

        Scheda.Cells(RigaAttuale, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 9).Font.Bold = True
        Scheda.Cells(RigaAttuale, 9).value = "Alfa"
        Scheda.Cells(RigaAttuale + 1, 9).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 9).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 9).value = "[ - ]"

        Scheda.Cells(RigaAttuale, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale, 10).Font.Bold = True
        Scheda.Cells(RigaAttuale, 10).value = "Verifica"
        Scheda.Cells(RigaAttuale + 1, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Scheda.Cells(RigaAttuale + 1, 10).Font.Bold = True
        Scheda.Cells(RigaAttuale + 1, 10).value = "[ - ]"


        ' Steps onto the unit row again so that data row i is at RigaAttuale + i; with 3 load
        ' cases the data fills rows 26 to 28.
        RigaAttuale += 1

        For i = 1 To NumeroSollecitazioni
            Scheda.Cells(RigaAttuale + i, 2).value = SollecitazioniProgetto(i).N
            Scheda.Cells(RigaAttuale + i, 3).value = SollecitazioniProgetto(i).MX
            ' The values for this table come from the INT arrays, indexed in the same way as
            ' SollecitazioniProgetto.
            Scheda.Cells(RigaAttuale + i, 4).value = INT_MXrdS(i)
            Scheda.Cells(RigaAttuale + i, 5).value = INT_MXrdI(i)
            Scheda.Cells(RigaAttuale + i, 6).value = SollecitazioniProgetto(i).MY
            Scheda.Cells(RigaAttuale + i, 7).value = INT_MYrdS(i)
            Scheda.Cells(RigaAttuale + i, 8).value = INT_MYrdI(i)
            Scheda.Cells(RigaAttuale + i, 9).value = Alfa_INT(i)
            Scheda.Cells(RigaAttuale + i, 10).value = INT_Verifica(i)
            ' The same rule applies: a value above 1 shows "> 1" on salmon, and 1 or less shows
            ' the number on green.
            If INT_Verifica(i) > 1 Then
                Scheda.Cells(RigaAttuale + i, 10).value = "> 1"
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightSalmon
            Else
                Scheda.Cells(RigaAttuale + i, 10).value = INT_Verifica(i)
                Scheda.Cells(RigaAttuale + i, 10).Interior.Color = Color.LightGreen
            End If
            Scheda.Cells(RigaAttuale + i, 10).HorizontalAlignment = Excel.Constants.xlCenter
        Next

        ' The borders cover the label row through the last data row, which is rows 24 to 28 with 3
        ' load cases.
        With Scheda.Range(Scheda.Cells(RigaAttuale - 1, 2), Scheda.Cells(RigaAttuale + NumeroSollecitazioni, 10)).Borders
            .LineStyle = Excel.XlLineStyle.xlContinuous
        End With

        ' With 3 load cases RigaAttuale ends at 28. With no load cases it ends at 19, the repaired
        ' table's unit row, because the blocks then start on rows 9, 13 and 17 and hold no data
        ' rows.
        RigaAttuale = RigaAttuale + NumeroSollecitazioni

#End Region

    End Sub


End Class
