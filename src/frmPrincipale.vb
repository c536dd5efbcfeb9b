' Main form whose constructor only builds the designer controls; it also holds Word interop
' references, one Deformata plus four independent Sollecitazione instances created with the form,
' and a file name and number.
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Imports System.Globalization.CultureInfo

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Dim programma As Word.Application
    Dim report As Word.Document
    Dim paragrafo As Word.Paragraph

    Dim DeformataProva As New Deformata
    ''' <summary>
    ''' Each of the four fields gets its own New instance, so changes to one never show through
    ''' another.
    ''' </summary>
    Dim Soll_CLS As New Sollecitazione
    Dim Soll_ACCES As New Sollecitazione
    Dim Soll_ACCIN As New Sollecitazione
    Dim Soll_RINF As New Sollecitazione


    Dim NomeFile As String
    Dim NumeroFile As Int32

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose, and skipped when none were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
