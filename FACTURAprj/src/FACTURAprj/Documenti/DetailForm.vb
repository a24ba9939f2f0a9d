' Opens the document-details dialog. OpenDetailForm builds a fresh instance and applies the main
' form's style controller inside a layout suspension. ShowItemsForm sets the open mode, banded
' grid and document type on the default DocDetailsFRM instance, then shows it modally.
Imports System
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.BandedGrid
Namespace FACTURAprj.Documenti
Class DetailForm

    Public Shared Sub OpenDetailForm()
        Dim fDetailsDoc As System.Windows.Forms.Form = New DocDetailsFRM

        If Not IsNothing(fDetailsDoc) Then
            fDetailsDoc.SuspendLayout()
            Try
                Call MainFRM.SetStyleController(fDetailsDoc, MainFRM.DefStyleController)
            Catch myApEx As ApplicationException
                MsgHLP.MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Error)
            End Try
            fDetailsDoc.ResumeLayout()
        End If

    End Sub

    Public Shared Sub ShowItemsForm(ByVal _TipoDoc As Integer, ByVal OpenMode As Boolean, ByRef vBGV As BandedGridView)

        Dim f As DocDetailsFRM = DocDetailsFRM
        f.ToOpen = OpenMode
        ' Gestione Sconto Global per Gruppo
        f.DetGrid = vBGV
        f.TDoc = _TipoDoc
        f.ShowDialog()
        f = Nothing
    End Sub

End Class
End Namespace
