Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotaCredFRM
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws. Without it, the form's own handle and base resources would not be released on
        ' that path.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects may already be finalized, so the container is left alone. The Nothing check
            ' covers a form whose designer never created a container, and avoids a
            ' NullReferenceException there.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so only code inside this form can read
    ''' or set these values. Each open form keeps its own copy.
    ''' </summary>
    Dim CH As CommonHLP
    Dim DH As DataCommonHLP

End Class
End Namespace
