' Draws one cross-section diagram onto an off-screen bitmap the size of Pannello's client area and
' saves it as a JPEG built from PercorsoDirectory and SoloNomeFile. The first checked checkbox in
' a fixed chain of fifteen picks the diagram. Only that branch draws and saves, so if none is
' checked no file is written. All shapes, axes, dimension ticks and labels use hard-coded pixel
' coordinates, and the pens, fonts and brushes are form fields reused on every call. Button1 is
' the only caller shown.
Imports System.Drawing.Drawing2D

Public Class frmGeometriaSezione
    ''' <summary>
    ''' A 3-pixel solid pen used for every section outline drawn as a full line.
    ''' </summary>
    Dim NeraGrossa As Pen = New Pen(Color.Black, 3)
    Dim NeraSottile As Pen = New Pen(Color.Black, 1)
    ''' <summary>
    ''' The dash style of this 2-pixel pen is set to Dash in SalvaImmagine. It draws the dashed
    ''' outer contour in the chkDegrado branches.
    ''' </summary>
    Dim NeraTratteggio As Pen = New Pen(Color.Black, 2)
    ''' <summary>
    ''' A thin red pen for the x and y reference axes.
    ''' </summary>
    Dim RossaSottile As Pen = New Pen(Color.Red, 1)
    ''' <summary>
    ''' Declared without an As clause, so this field and carattereAssi are typed Object, and the
    ''' DrawString calls that pass them are bound at run time.
    ''' </summary>
    Dim carattere = New Font("Arial", 16)
    Dim carattereAssi = New Font("Arial", 14)
    ''' <summary>
    ''' Gray fills the material of the section, maroon fills the outer band in the chkIntervento
    ''' branches, and white is painted over gray to show a hole.
    ''' </summary>
    Dim pennelloGrigio As SolidBrush = New SolidBrush(Color.LightGray)
    Dim pennelloBordeau As SolidBrush = New SolidBrush(Color.Maroon)
    Dim pennelloBianco As SolidBrush = New SolidBrush(Color.White)

    ''' <summary>
    ''' Builds a new bitmap and Graphics on every call, draws the branch chosen by the checkboxes,
    ''' saves it with a branch-specific suffix, then disposes both.
    ''' </summary>
    Public Sub SalvaImmagine()

        ' The dash styles are set on every call so the shared pens have these styles whatever
        ' state they were left in.
        NeraGrossa.DashStyle = Drawing2D.DashStyle.Solid
        NeraSottile.DashStyle = Drawing2D.DashStyle.Solid
        NeraTratteggio.DashStyle = Drawing2D.DashStyle.Dash

        ' The bitmap takes the panel's current size, but drawing goes up to y = 485 and x = 450
        ' plus text. A smaller panel crops the picture rather than scaling it.
        Dim bm As Bitmap = New Bitmap(Pannello.ClientSize.Width,
            Pannello.ClientSize.Height)

        Dim g As Graphics = Graphics.FromImage(bm)
        Dim poligono As Point()
        Dim poligono1 As Point()

        ' The ElseIf chain means that when several boxes are checked, the one tested earliest
        ' wins. For example, chkT beats chkDegrado1.
        If chkRettangolarePiena.Checked Then
            ' New Point(3) has upper bound 3, so it holds four corners. They form a 260 × 300
            ' rectangle from (120,100) to (380,400), with the axes meeting at its bottom-left
            ' corner.
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            g.DrawLine(RossaSottile, 120, 400, 450, 400)
            g.DrawLine(RossaSottile, 120, 40, 120, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 130, 50)
            ' The fill is drawn before the outline so the 3-pixel border stays on top of the gray.
            g.FillRectangle(pennelloGrigio, 120, 100, 260, 300)
            g.DrawPolygon(NeraGrossa, poligono)
            g.DrawString("B1", carattere, Brushes.Black, 242, 420)
            g.DrawString("H1", carattere, Brushes.Black, 78, 250)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_GeometriaSezione.jpg")
        ElseIf chkRettangolareCava.Checked Then
            ' The outer rectangle matches the solid case. A white 100 × 140 hole is then punched
            ' from (200,180) to (300,320), leaving an 80-pixel wall on every side.
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            g.DrawLine(RossaSottile, 120, 400, 450, 400)
            g.DrawLine(RossaSottile, 120, 40, 120, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 130, 50)
            g.FillRectangle(pennelloGrigio, 120, 100, 260, 300)
            g.DrawPolygon(NeraGrossa, poligono)
            ' The same four-element array is reused for the hole's corners, which overwrites the
            ' outer rectangle's points that were already drawn.
            poligono(0) = New Point(200, 180)
            poligono(1) = New Point(300, 180)
            poligono(2) = New Point(300, 320)
            poligono(3) = New Point(200, 320)
            g.FillRectangle(pennelloBianco, 200, 180, 100, 140)
            g.DrawPolygon(NeraGrossa, poligono)

            ' Tick pairs mark the dimensions. The first row at x 120, 200 and 300 bounds B2 (wall,
            ' 80 px) and B3 (hole, 100 px). The lower row at 120 and 380 bounds B1 (260 px). The
            ' vertical ticks at y 180, 320 and 400 bound H3 and H2, and the far-left pair at 100
            ' and 400 bounds H1.
            g.DrawLine(NeraSottile, 120, 415, 120, 440)
            g.DrawLine(NeraSottile, 200, 415, 200, 440)
            g.DrawLine(NeraSottile, 300, 415, 300, 440)
            g.DrawLine(NeraSottile, 120, 460, 120, 485)
            g.DrawLine(NeraSottile, 380, 460, 380, 485)
            g.DrawLine(NeraSottile, 75, 180, 105, 180)
            g.DrawLine(NeraSottile, 75, 320, 105, 320)
            g.DrawLine(NeraSottile, 75, 400, 105, 400)
            g.DrawLine(NeraSottile, 25, 100, 55, 100)
            g.DrawLine(NeraSottile, 25, 400, 55, 400)
            ' Each label sits between the tick pair it names. For example, H2 at y 348 lies
            ' between 320 and 400.
            g.DrawString("B2", carattere, Brushes.Black, 145, 420)
            g.DrawString("B3", carattere, Brushes.Black, 240, 420)
            g.DrawString("B1", carattere, Brushes.Black, 240, 465)
            g.DrawString("H1", carattere, Brushes.Black, 28, 245)
            g.DrawString("H2", carattere, Brushes.Black, 78, 348)
            g.DrawString("H3", carattere, Brushes.Black, 78, 245)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_GeometriaSezione.jpg")
        ElseIf chkCircolarePiena.Checked Then
            ' The bounding box 100..400 gives a circle of diameter 300 centred at (250,250). The
            ' axes drawn next cross at that centre. The circular branches draw no dimension
            ' labels.
            g.FillEllipse(pennelloGrigio, 100, 100, 300, 300)
            g.DrawEllipse(NeraGrossa, 100, 100, 300, 300)
            g.DrawLine(RossaSottile, 50, 250, 450, 250)
            g.DrawLine(RossaSottile, 250, 50, 250, 420)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 220)
            g.DrawString("y", carattereAssi, Brushes.Red, 260, 50)

            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_GeometriaSezione.jpg")
        ElseIf chkCircolareCava.Checked Then
            g.FillEllipse(pennelloGrigio, 100, 100, 300, 300)
            g.DrawEllipse(NeraGrossa, 100, 100, 300, 300)
            ' The hole's box 200..300 makes it concentric with the outer circle, with diameter
            ' 100.
            g.FillEllipse(pennelloBianco, 200, 200, 100, 100)
            g.DrawEllipse(NeraGrossa, 200, 200, 100, 100)
            g.DrawLine(RossaSottile, 50, 250, 450, 250)
            g.DrawLine(RossaSottile, 250, 50, 250, 420)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 220)
            g.DrawString("y", carattereAssi, Brushes.Red, 260, 50)

            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_GeometriaSezione.jpg")
        ElseIf chkT.Checked Then
            ' New Point(8) holds nine points. The last repeats the first, which DrawPolygon would
            ' close to anyway. The flange runs from x 100 to 400 and y 50 to 200, and the web runs
            ' from x 180 to 320 down to y 400.
            poligono = New Point(8) {}
            poligono(0) = New Point(100, 50)
            poligono(1) = New Point(400, 50)
            poligono(2) = New Point(400, 200)
            poligono(3) = New Point(320, 200)
            poligono(4) = New Point(320, 400)
            poligono(5) = New Point(180, 400)
            poligono(6) = New Point(180, 200)
            poligono(7) = New Point(100, 200)
            poligono(8) = New Point(100, 50)

            ' The axes meet at (100,400), the bottom-left corner of the bounding box, which is
            ' outside the filled shape.
            g.DrawLine(RossaSottile, 100, 400, 450, 400)
            g.DrawLine(RossaSottile, 100, 10, 100, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 110, 10)
            g.FillPolygon(pennelloGrigio, poligono)
            g.DrawPolygon(NeraGrossa, poligono)

            ' Ticks at x 100, 180, 320 and 400 split the flange width into B1 = 80, B2 = 140 (web)
            ' and B3 = 80.
            g.DrawLine(NeraSottile, 100, 420, 100, 445)
            g.DrawLine(NeraSottile, 180, 420, 180, 445)
            g.DrawLine(NeraSottile, 320, 420, 320, 445)
            g.DrawLine(NeraSottile, 400, 420, 400, 445)
            g.DrawString("B1", carattere, Brushes.Black, 130, 420)
            g.DrawString("B2", carattere, Brushes.Black, 235, 420)
            g.DrawString("B3", carattere, Brushes.Black, 345, 420)

            ' Ticks at y 50, 200 and 400 bound H2 (flange, 150 px) and H1 (web, 200 px). The
            ' labels are placed halfway between them.
            g.DrawLine(NeraSottile, 25, 50, 55, 50)
            g.DrawLine(NeraSottile, 25, 200, 55, 200)
            g.DrawLine(NeraSottile, 25, 400, 55, 400)
            g.DrawString("H1", carattere, Brushes.Black, 25, 290)
            g.DrawString("H2", carattere, Brushes.Black, 25, 120)

            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_GeometriaSezione.jpg")
        ElseIf chkDegrado1.Checked Then
            ' Two rectangles are drawn: the full outline from the solid case, and a copy inset by
            ' 20 px on every side (140..360 × 120..380). Only the inset one is filled.
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            poligono1 = New Point(3) {}
            poligono1(0) = New Point(140, 120)
            poligono1(1) = New Point(360, 120)
            poligono1(2) = New Point(360, 380)
            poligono1(3) = New Point(140, 380)
            g.FillRectangle(pennelloGrigio, 140, 120, 220, 260)
            ' The outer contour is dashed and the inset contour solid, so the 20-pixel strip
            ' between them stays unfilled. No axes are drawn in the chkDegrado branches.
            g.DrawPolygon(NeraTratteggio, poligono)
            g.DrawPolygon(NeraGrossa, poligono1)
            ' T1 to T4 go clockwise around the sides: bottom, right, top and left.
            g.DrawString("T1", carattere, Brushes.Black, 240, 410)
            g.DrawString("T2", carattere, Brushes.Black, 390, 240)
            g.DrawString("T3", carattere, Brushes.Black, 240, 70)
            g.DrawString("T4", carattere, Brushes.Black, 80, 240)
            ' The chkDegrado branches save with the _DegradoSezione suffix instead of
            ' _GeometriaSezione.
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_DegradoSezione.jpg")
        ElseIf chkDegrado2.Checked Then
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            poligono1 = New Point(3) {}
            poligono1(0) = New Point(140, 120)
            poligono1(1) = New Point(360, 120)
            poligono1(2) = New Point(360, 380)
            poligono1(3) = New Point(140, 380)
            g.FillRectangle(pennelloGrigio, 140, 120, 220, 260)
            g.DrawPolygon(NeraTratteggio, poligono)
            g.DrawPolygon(NeraGrossa, poligono1)
            ' The same 100 × 140 hole as the hollow rectangle is added. It lies wholly inside the
            ' inset rectangle, so the white covers only gray.
            poligono(0) = New Point(200, 180)
            poligono(1) = New Point(300, 180)
            poligono(2) = New Point(300, 320)
            poligono(3) = New Point(200, 320)
            g.FillRectangle(pennelloBianco, 200, 180, 100, 140)
            g.DrawPolygon(NeraGrossa, poligono)
            g.DrawString("T1", carattere, Brushes.Black, 240, 410)
            g.DrawString("T2", carattere, Brushes.Black, 390, 240)
            g.DrawString("T3", carattere, Brushes.Black, 240, 70)
            g.DrawString("T4", carattere, Brushes.Black, 80, 240)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_DegradoSezione.jpg")
        ElseIf chkDegrado3.Checked Then
            ' The circle of diameter 260 and the dashed circle of diameter 300 are both centred at
            ' (250,250), leaving a 20-pixel ring between them.
            g.FillEllipse(pennelloGrigio, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 120, 120, 260, 260)
            g.DrawEllipse(NeraTratteggio, 100, 100, 300, 300)
            g.DrawString("T1", carattere, Brushes.Black, 240, 410)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_DegradoSezione.jpg")
        ElseIf chkDegrado4.Checked Then
            g.FillEllipse(pennelloGrigio, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 120, 120, 260, 260)
            g.DrawEllipse(NeraTratteggio, 100, 100, 300, 300)
            ' The hole is painted after both outer circles so its white stays on top.
            g.FillEllipse(pennelloBianco, 200, 200, 100, 100)
            g.DrawEllipse(NeraGrossa, 200, 200, 100, 100)
            g.DrawString("T1", carattere, Brushes.Black, 240, 410)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_DegradoSezione.jpg")
        ElseIf chkDegrado5.Checked Then
            ' The dashed outer T uses the same nine points as the chkT branch.
            poligono = New Point(8) {}
            poligono(0) = New Point(100, 50)
            poligono(1) = New Point(400, 50)
            poligono(2) = New Point(400, 200)
            poligono(3) = New Point(320, 200)
            poligono(4) = New Point(320, 400)
            poligono(5) = New Point(180, 400)
            poligono(6) = New Point(180, 200)
            poligono(7) = New Point(100, 200)
            poligono(8) = New Point(100, 50)
            g.DrawPolygon(NeraTratteggio, poligono)
            ' The inner T is inset by 20 px on each side. The flange is 120..380 × 70..180, and
            ' the web is 200..300 down to y 380.
            poligono1 = New Point(8) {}
            poligono1(0) = New Point(120, 70)
            poligono1(1) = New Point(380, 70)
            poligono1(2) = New Point(380, 180)
            poligono1(3) = New Point(300, 180)
            poligono1(4) = New Point(300, 380)
            poligono1(5) = New Point(200, 380)
            poligono1(6) = New Point(200, 180)
            poligono1(7) = New Point(120, 180)
            poligono1(8) = New Point(120, 70)
            g.FillPolygon(pennelloGrigio, poligono1)
            g.DrawPolygon(NeraGrossa, poligono1)
            ' T1 to T8 name the eight sides of the T, going counter-clockwise from the bottom of
            ' the web: web right, right flange underside, flange right end, top, flange left end,
            ' left flange underside, then web left.
            g.DrawString("T1", carattere, Brushes.Black, 235, 410)
            g.DrawString("T2", carattere, Brushes.Black, 330, 300)
            g.DrawString("T3", carattere, Brushes.Black, 345, 210)
            g.DrawString("T4", carattere, Brushes.Black, 410, 120)
            g.DrawString("T5", carattere, Brushes.Black, 235, 20)
            g.DrawString("T6", carattere, Brushes.Black, 55, 120)
            g.DrawString("T7", carattere, Brushes.Black, 120, 210)
            g.DrawString("T8", carattere, Brushes.Black, 135, 300)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_DegradoSezione.jpg")
        ElseIf chkIntervento1.Checked Then
            ' Both rectangles are the same as in chkDegrado1, but here both are solid and both are
            ' filled.
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            poligono1 = New Point(3) {}
            poligono1(0) = New Point(140, 120)
            poligono1(1) = New Point(360, 120)
            poligono1(2) = New Point(360, 380)
            poligono1(3) = New Point(140, 380)
            g.DrawLine(RossaSottile, 120, 400, 450, 400)
            g.DrawLine(RossaSottile, 120, 40, 120, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 130, 50)
            ' Maroon fills the whole outer rectangle first and gray then covers the inset one, so
            ' only a 20-pixel maroon band shows. Reversing the order would hide the gray.
            g.FillRectangle(pennelloBordeau, 120, 100, 260, 300)
            g.FillRectangle(pennelloGrigio, 140, 120, 220, 260)
            g.DrawPolygon(NeraGrossa, poligono)
            g.DrawPolygon(NeraGrossa, poligono1)
            g.DrawString("R1", carattere, Brushes.Black, 240, 410)
            g.DrawString("R2", carattere, Brushes.Black, 390, 240)
            g.DrawString("R3", carattere, Brushes.Black, 240, 70)
            g.DrawString("R4", carattere, Brushes.Black, 80, 240)
            ' The chkIntervento branches save with the _InterventoSezione suffix.
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_InterventoSezione.jpg")
        ElseIf chkIntervento2.Checked Then
            poligono = New Point(3) {}
            poligono(0) = New Point(120, 100)
            poligono(1) = New Point(380, 100)
            poligono(2) = New Point(380, 400)
            poligono(3) = New Point(120, 400)
            poligono1 = New Point(3) {}
            poligono1(0) = New Point(140, 120)
            poligono1(1) = New Point(360, 120)
            poligono1(2) = New Point(360, 380)
            poligono1(3) = New Point(140, 380)
            g.DrawLine(RossaSottile, 120, 400, 450, 400)
            g.DrawLine(RossaSottile, 120, 40, 120, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 130, 50)
            g.FillRectangle(pennelloBordeau, 120, 100, 260, 300)
            g.FillRectangle(pennelloGrigio, 140, 120, 220, 260)
            g.DrawPolygon(NeraGrossa, poligono)
            g.DrawPolygon(NeraGrossa, poligono1)
            ' The array is overwritten with the hole's corners after both rectangles are drawn.
            ' The white fill then cuts through the gray only.
            poligono(0) = New Point(200, 180)
            poligono(1) = New Point(300, 180)
            poligono(2) = New Point(300, 320)
            poligono(3) = New Point(200, 320)
            g.FillRectangle(pennelloBianco, 200, 180, 100, 140)
            g.DrawPolygon(NeraGrossa, poligono)
            g.DrawString("R1", carattere, Brushes.Black, 240, 410)
            g.DrawString("R2", carattere, Brushes.Black, 390, 240)
            g.DrawString("R3", carattere, Brushes.Black, 240, 70)
            g.DrawString("R4", carattere, Brushes.Black, 80, 240)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_InterventoSezione.jpg")
        ElseIf chkIntervento3.Checked Then
            ' The maroon disc of diameter 300 and the gray disc of diameter 260 share the centre
            ' (250,250), leaving a 20-pixel maroon ring.
            g.FillEllipse(pennelloBordeau, 100, 100, 300, 300)
            g.FillEllipse(pennelloGrigio, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 100, 100, 300, 300)
            g.DrawString("R1", carattere, Brushes.Black, 240, 410)
            ' Here the axes are drawn after the fills, so they cross over the section. In the
            ' rectangular and T branches they are drawn first and the fill paints over them.
            g.DrawLine(RossaSottile, 50, 250, 450, 250)
            g.DrawLine(RossaSottile, 250, 50, 250, 420)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 220)
            g.DrawString("y", carattereAssi, Brushes.Red, 260, 50)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_InterventoSezione.jpg")
        ElseIf chkIntervento4.Checked Then
            g.FillEllipse(pennelloBordeau, 100, 100, 300, 300)
            g.FillEllipse(pennelloGrigio, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 120, 120, 260, 260)
            g.DrawEllipse(NeraGrossa, 100, 100, 300, 300)
            ' The white hole of diameter 100 is painted after both rings.
            g.FillEllipse(pennelloBianco, 200, 200, 100, 100)
            g.DrawEllipse(NeraGrossa, 200, 200, 100, 100)
            g.DrawString("R1", carattere, Brushes.Black, 240, 410)
            g.DrawLine(RossaSottile, 50, 250, 450, 250)
            g.DrawLine(RossaSottile, 250, 50, 250, 420)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 220)
            g.DrawString("y", carattereAssi, Brushes.Red, 260, 50)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_InterventoSezione.jpg")
        ElseIf chkIntervento5.Checked Then
            poligono = New Point(8) {}
            poligono(0) = New Point(100, 50)
            poligono(1) = New Point(400, 50)
            poligono(2) = New Point(400, 200)
            poligono(3) = New Point(320, 200)
            poligono(4) = New Point(320, 400)
            poligono(5) = New Point(180, 400)
            poligono(6) = New Point(180, 200)
            poligono(7) = New Point(100, 200)
            poligono(8) = New Point(100, 50)
            g.DrawLine(RossaSottile, 100, 400, 450, 400)
            g.DrawLine(RossaSottile, 100, 10, 100, 400)
            g.DrawString("x", carattereAssi, Brushes.Red, 430, 370)
            g.DrawString("y", carattereAssi, Brushes.Red, 110, 10)
            ' The maroon outer T is filled and outlined before the gray inner T, so the 20-pixel
            ' band is all that remains maroon.
            g.FillPolygon(pennelloBordeau, poligono)
            g.DrawPolygon(NeraGrossa, poligono)
            poligono1 = New Point(8) {}
            poligono1(0) = New Point(120, 70)
            poligono1(1) = New Point(380, 70)
            poligono1(2) = New Point(380, 180)
            poligono1(3) = New Point(300, 180)
            poligono1(4) = New Point(300, 380)
            poligono1(5) = New Point(200, 380)
            poligono1(6) = New Point(200, 180)
            poligono1(7) = New Point(120, 180)
            poligono1(8) = New Point(120, 70)
            g.FillPolygon(pennelloGrigio, poligono1)
            g.DrawPolygon(NeraGrossa, poligono1)
            ' R1 to R8 use the same side order and positions as T1 to T8 in chkDegrado5.
            g.DrawString("R1", carattere, Brushes.Black, 235, 410)
            g.DrawString("R2", carattere, Brushes.Black, 330, 300)
            g.DrawString("R3", carattere, Brushes.Black, 345, 210)
            g.DrawString("R4", carattere, Brushes.Black, 410, 120)
            g.DrawString("R5", carattere, Brushes.Black, 235, 20)
            g.DrawString("R6", carattere, Brushes.Black, 55, 120)
            g.DrawString("R7", carattere, Brushes.Black, 120, 210)
            g.DrawString("R8", carattere, Brushes.Black, 135, 300)
            bm.Save(PercorsoDirectory & IO.Path.DirectorySeparatorChar & SoloNomeFile & "_InterventoSezione.jpg")

        End If
        ' The Graphics is released before the bitmap it draws on, and both are freed whether or
        ' not any branch ran.
        g.Dispose()
        bm.Dispose()

    End Sub

    ''' <summary>
    ''' Runs SalvaImmagine with whatever checkbox state and panel size the form has at the time of
    ''' the click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SalvaImmagine()
    End Sub
End Class
