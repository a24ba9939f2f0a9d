' Declares the designer-held controls of a form that shows documents in a banded grid with lookup
' and check editors inside a tab control, plus the state used to build a row filter. The filter
' fields hold text fragments that are joined in order: the document-type clause first, then year
' and site clauses. Dispose releases the designer's component container before the base form.
Imports FACTURAprj.CurrentData
Imports DevExpress.XtraGrid.Views.BandedGrid


Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FattMasterFRM
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataList As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTipoDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRifCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ColRifSede As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colDataDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents TabDataPanel As DevExpress.XtraTab.XtraTabControl

    Private CH As CommonHLP
    Private DH As DataCommonHLP
    ''' <summary>
    ''' Dim at class level is Private, so these flags are visible only inside this form.
    ''' </summary>
    Dim PagamModified As Boolean
    Dim pScadDs As Boolean
    Private pIsNew As Boolean
    Private pAnnoF As String
    ''' <summary>
    ''' pTipoDoc is 1, the invoices; pSede starts at 0 until assigned.
    ''' </summary>
    Private pTipoDoc As Integer = 1
    Private pSede As Integer
    ''' <summary>
    ''' Each clause reads as a column-comparison filter expression, with the type value fixed in the
    ''' text.
    ''' </summary>
    Private pFiltTipoDoc As String = "TipoDoc =1"
    ''' <summary>
    ''' Both fragments start with " AND " so they append to the type clause, and each ends at "= "
    ''' waiting for its value.
    ''' </summary>
    Private pFiltAnno As String = " AND AnnoDoc = "
    Private pFiltSede As String = " AND RifSede = "
    Private pFilterString As String

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, only the base class runs and the components container is
            ' left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
