' Part of a Windows form class that releases the designer's component container when the form is
' disposed and declares two helper fields for use elsewhere in the class.
Imports DevExpress.Printing.Core
Imports DevExpress.XtraReports.UI
Imports SearchHelper
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing

Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RicevuteFRM
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose and only if the container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing the components throws, so the base form is still disposed.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim fields in a class are Private and stay Nothing until assigned.
    ''' </summary>
    Dim CH As CommonHLP
    Dim DH As DataCommonHLP

End Class
End Namespace
