Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's code on one UI thread (the default form instances belong to the thread that
''' makes them) and answers the modal windows it opens, so that no test leaves one waiting.
''' </summary>
Public Module Ui

    ''' <summary>The texts of the message boxes shown during the last Esegui.</summary>
    Public ReadOnly Messaggi As New List(Of String)
    ''' <summary>The answer each message box gets; OK answers a box that has only OK.</summary>
    Public RispostaMessaggi As DialogResult = DialogResult.OK
    ''' <summary>The path a file or folder dialog is answered with; Nothing cancels it.</summary>
    Public RispostaFile As String

    ''' <summary>The program's default form instances (frmPrincipale, frmSezione, ...).</summary>
    Friend ReadOnly Property Finestre As STRUCTURE4R.My.MyProject.MyForms
        Get
            Return STRUCTURE4R.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly Coda As New BlockingCollection(Of Action)
    Private ReadOnly CampoDialogo As FieldInfo = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic).GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly CampoTesto As FieldInfo = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private Gestore As Action(Of Form)
    Private ReadOnly Viste As New HashSet(Of Form)
    Private ReadOnly Risposte As New List(Of Form)

    Sub New()
        ' The program reads c4R.S4R from the working directory: the tests run in an empty one.
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "s4r-test-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Cartella)
        Directory.SetCurrentDirectory(Cartella)
        Dim Filo As New Thread(Sub()
                                   For Each Lavoro As Action In Coda.GetConsumingEnumerable()
                                       Lavoro()
                                   Next
                               End Sub)
        Filo.IsBackground = True
        Filo.SetApartmentState(ApartmentState.STA)
        Filo.Start()
    End Sub

    ''' <summary>
    ''' Runs azione on the UI thread. Every modal window that opens meanwhile goes to finestra (which
    ''' must close it), or is closed; message boxes are recorded in Messaggi and answered.
    ''' </summary>
    Public Sub Esegui(ByVal azione As Action, Optional ByVal finestra As Action(Of Form) = Nothing)
        Dim Errore As Exception = Nothing
        Using Fatto As New ManualResetEventSlim
            Coda.Add(Sub()
                         Messaggi.Clear()
                         Viste.Clear()
                         Gestore = finestra
                         Using Controllo As New Windows.Forms.Timer With {.Interval = 20}
                             AddHandler Controllo.Tick, AddressOf Rispondi
                             Controllo.Start()
                             Try
                                 azione()
                             Catch ex As Exception
                                 Errore = ex
                             End Try
                             Controllo.Stop()
                         End Using
                         ' Mono leaves an answered message box undisposed and owned by its window; if
                         ' the finalizer disposes it at exit, that window's fonts may already be gone.
                         For Each Risposta As Form In Risposte
                             Risposta.Dispose()
                         Next
                         Risposte.Clear()
                         RispostaMessaggi = DialogResult.OK
                         RispostaFile = Nothing
                         Fatto.Set()
                     End Sub)
            Fatto.Wait()
        End Using
        If Errore IsNot Nothing Then ExceptionDispatchInfo.Capture(Errore).Throw()
    End Sub

    ' A window that closes may open again within the same Esegui: it is answered anew then.
    Private Sub Nascosta(sender As Object, e As EventArgs)
        Dim Finestra As Form = DirectCast(sender, Form)
        If Finestra.Visible Then Exit Sub
        RemoveHandler Finestra.VisibleChanged, AddressOf Nascosta
        Viste.Remove(Finestra)
    End Sub

    Private Sub Gestisci(ByVal Aperta As Form)
        If Not CampoDialogo.DeclaringType.IsInstanceOfType(Aperta) Then
            If Gestore Is Nothing Then Aperta.Close() Else Gestore(Aperta)
            Exit Sub
        End If
        Dim Dialogo As Object = CampoDialogo.GetValue(Aperta)
        If RispostaFile Is Nothing Then
            Aperta.Close()
        ElseIf TypeOf Dialogo Is FileDialog Then
            ' As a user would: the name typed in its box, then Open or Save.
            Campo(Of ComboBox)(Dialogo, "fileNameComboBox").Text = RispostaFile
            Campo(Of Button)(Dialogo, "openSaveButton").PerformClick()
        Else
            Dialogo.SelectedPath = RispostaFile
            Aperta.AcceptButton.PerformClick()
        End If
    End Sub

    ''' <summary>A key typed in a box, as its KeyPress handlers see it; returns the key they let in.</summary>
    Public Function Tasto(ByVal Casella As TextBox, ByVal Carattere As Char) As Char
        Dim Evento As New KeyPressEventArgs(Carattere)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Casella, {Evento})
        Return Evento.KeyChar
    End Function

    ''' <summary>A mouse click on a grid's cell, as the grid sees it: down, then up, at its middle.</summary>
    Public Sub Clic(ByVal Griglia As DataGridView, ByVal Riga As Integer, ByVal Colonna As Integer)
        Dim Cella As Rectangle = Griglia.GetCellDisplayRectangle(Colonna, Riga, False)
        Dim Evento As New MouseEventArgs(MouseButtons.Left, 1, Cella.X + Cella.Width \ 2, Cella.Y + Cella.Height \ 2, 0)
        For Each Metodo As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Griglia, {Evento})
        Next
    End Sub

    Private Function Campo(Of T)(ByVal Dialogo As Object, ByVal Nome As String) As T
        Return CType(GetType(FileDialog).GetField(Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo), T)
    End Function

    Private Sub Rispondi(sender As Object, e As EventArgs)
        For Each Aperta As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Aperta.Visible OrElse Not Aperta.Modal OrElse Viste.Contains(Aperta) Then Continue For
            Viste.Add(Aperta)
            AddHandler Aperta.VisibleChanged, AddressOf Nascosta
            If CampoTesto.DeclaringType.IsInstanceOfType(Aperta) Then
                Messaggi.Add(CStr(CampoTesto.GetValue(Aperta)))
                Risposte.Add(Aperta)
                Aperta.DialogResult = RispostaMessaggi
            Else
                ' Posted, so that this tick ends before the window's own modal windows open.
                Aperta.BeginInvoke(New Action(Of Form)(AddressOf Gestisci), Aperta)
            End If
        Next
        Viste.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
    End Sub

    ''' <summary>
    ''' Existing bars as the bar window stores them, in SezioneBaseInput: rows of X, Y, diameter.
    ''' </summary>
    Public Sub BarreEsistenti(ByVal Barre(,) As Double)
        With SezioneBaseInput
            .NumeroArmatureEsistenti = Barre.GetLength(0)
            For i As Integer = 1 To .NumeroArmatureEsistenti
                .X_ArmatureEsistenti(i) = Barre(i - 1, 0)
                .Y_ArmatureEsistenti(i) = Barre(i - 1, 1)
                .Diametro_ArmatureEsistenti(i) = Barre(i - 1, 2)
                .DiametroDegradato_ArmatureEsistenti(i) = Barre(i - 1, 2)
                .Area_ArmatureEsistenti(i) = Math.Round(Math.PI * Barre(i - 1, 2) ^ 2 / 4, 2)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Input > Degrado calcestruzzo and Input > Soluzione di Intervento as a user fills them: the
    ''' depths of faces 1 to 8 separated by commas (faces left out are 0), then Conferma in each.
    ''' </summary>
    Public Sub DegradoEIntervento(ByVal Degrado As String, ByVal Ripristino As String)
        Finestre.frmPrincipale.DegradoToolStripMenuItem.PerformClick()
        With Finestre.frmDegrado
            Spessori({ .txtT1, .txtT2, .txtT3, .txtT4, .txtT5, .txtT6, .txtT7, .txtT8}, Degrado)
            .btnConferma.PerformClick()
        End With
        Finestre.frmPrincipale.RipristinoToolStripMenuItem.PerformClick()
        With Finestre.frmIntervento
            Spessori({ .txtR1, .txtR2, .txtR3, .txtR4, .txtR5, .txtR6, .txtR7, .txtR8}, Ripristino)
            .btnConferma.PerformClick()
        End With
    End Sub

    ''' <summary>Values separated by commas typed into the boxes in order; boxes left out get 0.</summary>
    Public Sub Spessori(ByVal Caselle As TextBox(), ByVal Valori As String)
        Dim Valore() As String = Valori.Split(","c)
        For i As Integer = 0 To Caselle.Length - 1
            Caselle(i).Text = If(i < Valore.Length, Valore(i), "0")
        Next
    End Sub

    ''' <summary>Analisi > Elabora, then Analisi > Domini di Resistenza, from the menu as a user runs them.</summary>
    Public Sub ElaboraDomini()
        Esegui(Sub()
                   Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick()
                   Finestre.frmPrincipale.DominiDiResistenzaToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    ''' <summary>The pixels of a picture where the given channel (0 red, 1 green, 2 blue) prevails.</summary>
    Public Function Pixel(ByVal Immagine As Bitmap, ByVal Canale As Integer) As Integer
        Dim Conta As Integer = 0
        For x As Integer = 0 To Immagine.Width - 1
            For y As Integer = 0 To Immagine.Height - 1
                Dim c As Color = Immagine.GetPixel(x, y)
                Dim Valori As Integer() = {c.R, c.G, c.B}
                If Valori(Canale) > 100 And Valori.Sum() - Valori(Canale) < 100 Then Conta += 1
            Next
        Next
        Return Conta
    End Function

    ''' <summary>
    ''' A fresh main window behind the licence check, as after activation: Load sets the program's
    ''' defaults, then AttivaMenuStepIniziale opens the input step.
    ''' </summary>
    Public Sub NuovoProgetto()
        Esegui(Sub()
                   Finestre.frmPrincipale.Dispose()
                   Finestre.frmPrincipale.Show()
                   AttivaMenuStepIniziale()
               End Sub)
    End Sub

End Module
