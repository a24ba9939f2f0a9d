Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrevProFormFRM
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched. components stays Nothing when the designer added no non-visual
            ' component, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still releases its window handle and child controls
            ' even if disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form

#Region "Dichiarazioni"


    ''' <summary>
    ''' Neither field is created here and both stay Nothing until assigned. Any member call through
    ''' them before then raises NullReferenceException.
    ''' </summary>
    Private CH As CommonHLP
    Private DH As DataCommonHLP

#End Region
End Class
End Namespace
