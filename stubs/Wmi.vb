' Stand-in for the WMI moniker "WinMgmts:" that frmIntro reads the board serial from: Mono has no
' COM, so its GetObject can't reach WMI. This module, in the program's root namespace, shadows
' GetObject for the program and answers InstancesOf("Win32_BaseBoard") with this machine's board
' serial where Linux lets it be read, else with no item.
Imports System.IO

Public Module Wmi

    Public Function GetObject(ByVal PathName As String) As Object
        If String.Equals(PathName, "WinMgmts:", StringComparison.OrdinalIgnoreCase) Then Return New ServizioWmi
        Return Interaction.GetObject(PathName)
    End Function

    Public Class ServizioWmi
        Public Function InstancesOf(ByVal Classe As String) As List(Of SchedaMadre)
            Dim Elenco As New List(Of SchedaMadre)
            If Not String.Equals(Classe, "Win32_BaseBoard", StringComparison.OrdinalIgnoreCase) Then Return Elenco
            Try
                Dim Seriale As String = File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()
                If Seriale <> "" Then Elenco.Add(New SchedaMadre With {.SerialNumber = Seriale})
            Catch ex As Exception
                ' Not readable here (no DMI, or not allowed): the board has no item.
            End Try
            Return Elenco
        End Function
    End Class

    Public Class SchedaMadre
        Public Property SerialNumber As String
    End Class

End Module
