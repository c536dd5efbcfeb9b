Public Class frmIntro

    Dim CodiceScheda As String
    Dim Password As String
    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click
        Cursor.Current = Cursors.WaitCursor
        CodiceScheda = SystemSerialNumber()
        Password = PW(CodiceScheda)
        Dim strinpt As String
        Dim FNum As Integer
        Dim Path As String = "c4R.S4R"
        FNum = FreeFile()
        Try
            FileOpen(FNum, Path, OpenMode.Input)
            strinpt = LineInput(FNum)
            If strinpt = Password Then
                SoftwareAttivo = True
            End If
        Catch ex As Exception
            MsgBox("Copia software non attivata. Fare richiesta del CODICE DI ATTIVAZIONE alla Esempio Materiali S.r.l. cliccando sulla voce 'Info' e poi su 'Attivazione Software'", MsgBoxStyle.Exclamation, "Registrazione STRUCTURE.4R")
            SoftwareAttivo = False
        End Try

        frmPrincipale.ShowDialog()
        ' The main window has closed: the program ends with this window. frmPrincipale's
        ' FormClosing closes it too, but Mono ignores that Close while this window is disabled
        ' under the dialog.
        ' Mono leaves dialogs opened from dialogs undisposed and owned: disposed here, not by the finalizer after their owners' fonts.
        For Each Campo As Reflection.FieldInfo In My.Forms.GetType().GetFields()
            Dim Finestra As Form = TryCast(Campo.GetValue(My.Forms), Form)
            If Finestra IsNot Nothing AndAlso Finestra IsNot Me Then Finestra.Dispose()
        Next
        Me.Close()

    End Sub

    Function PW(ByVal SN As String) As String
        Dim i As Integer
        Dim eval As Integer
        Dim A() As Char
        Dim B() As Integer
        Dim C() As Integer, pwb As String, k As Integer

        eval = SN.Length

        ReDim A(0 To eval - 1)
        ReDim B(0 To eval - 1)
        ReDim C(0 To eval + 1)

        For i = 0 To eval - 1
            A(i) = SN.Substring(i, 1)
            B(i) = Asc(A(i))
        Next
        C(0) = eval * 4
        For i = 1 To eval
            C(i) = CInt(B(i - 1) + ((-1) ^ (i - 1)))
        Next i
        C(eval + 1) = eval * 2

        pwb = ""

        For k = 0 To eval + 1
            pwb = pwb & C(k)
        Next
        If pwb.Length > 16 Then
            pwb = pwb.Substring(0, 16)
        End If
        PW = pwb
    End Function

    Friend Function SystemSerialNumber() As String
        Dim wmi As Object
        Dim serials As Object

        ' Retrieve System Serial Number.
        wmi = GetObject("WinMgmts:")
        SystemSerialNumber = ""
        serials = wmi.InstancesOf("Win32_BaseBoard")
        For Each serial In serials
            SystemSerialNumber = SystemSerialNumber & (", " & serial.SerialNumber)
        Next
        If SystemSerialNumber.Length > 0 Then SystemSerialNumber = SystemSerialNumber.Substring(2)

    End Function
End Class
