Imports DevExpress.XtraEditors.Controls

Namespace FACTURAprj
''' <summary>
''' Testi italiani di editor e navigatori DevExpress (reso attivo in Program.Main).
''' </summary>
Public Class ItLocal
    Inherits Localizer

    Public Overrides ReadOnly Property Language As String
        Get
            Return "Italiano"
        End Get
    End Property

    ''' <summary>
    ''' Only these navigator hints, date-edit buttons and dialog buttons get Italian text, matched
    ''' one id per Case; each match returns immediately.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As StringId) As String
        Select Case id
            Case StringId.NavigatorFirstButtonHint : Return "Primo"
            Case StringId.NavigatorPreviousButtonHint : Return "Precedente"
            Case StringId.NavigatorNextButtonHint : Return "Successivo"
            Case StringId.NavigatorLastButtonHint : Return "Ultimo"
            Case StringId.NavigatorAppendButtonHint : Return "Aggiungi"
            Case StringId.NavigatorRemoveButtonHint : Return "Elimina"
            Case StringId.NavigatorEndEditButtonHint : Return "Conferma"
            Case StringId.NavigatorCancelEditButtonHint : Return "Annulla modifiche"
            ' The two placeholders are the current record and the record count; a navigator given
            ' its own TextStringFormat, as the credit-note form does, shows that text instead.
            Case StringId.NavigatorTextStringFormat : Return "Record {0} di {1}"
            Case StringId.DateEditToday : Return "Oggi"
            Case StringId.DateEditClear : Return "Cancella"
            Case StringId.OK : Return "OK"
            Case StringId.Cancel : Return "Annulla"
        End Select
        ' Any id not listed above falls through to the base localizer's string.
        Return MyBase.GetLocalizedString(id)
    End Function

End Class
End Namespace
