' Partial Windows form that declares a button, a panel, two checkboxes and two labels as
' WithEvents fields, plus form-level Word interop handles for an application, a document and a
' paragraph. The constructor builds the controls, and Dispose releases the designer's component
' container before base disposal.
Imports System
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmVociCapitolato
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnBetoncini As System.Windows.Forms.Button
    Friend WithEvents pnlBetoncini As System.Windows.Forms.Panel
    Friend WithEvents chkBET_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkTIXO_02 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Word handles are held at form level and stay Nothing until assigned.
    ''' </summary>
    Dim programma As Microsoft.Office.Interop.Word.Application
    Dim report As Microsoft.Office.Interop.Word.Document
    Dim paragrafo As Microsoft.Office.Interop.Word.Paragraph

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base Form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
