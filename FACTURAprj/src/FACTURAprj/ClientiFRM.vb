' Designer-managed part of a Windows form holding a DevExpress date editor, a CommonHLP helper and
' a CalcCF string shared by every instance; Dispose frees the designer's component container, then
' the base form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Drawing.Text
Imports System.Data.SqlClient

Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClientiFRM
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BrthDate As DevExpress.XtraEditors.DateEdit

    Private CH As CommonHLP
    ''' <summary>
    ''' Shared, so every instance of the form reads and writes one value.
    ''' </summary>
    Public Shared CalcCF As String

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
