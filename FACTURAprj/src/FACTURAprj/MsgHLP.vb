Namespace FACTURAprj
''' <summary>
''' Messaggi all'utente. E' un Module, cosi' MakeMessage si chiama anche senza qualificarlo.
''' </summary>
Module MsgHLP

    Public Sub MakeMessage(ByVal _Msg As String, ByVal _Icon As MessageBoxIcon)
        MessageBox.Show(_Msg, Application.ProductName, MessageBoxButtons.OK, _Icon)
    End Sub

    ' Domanda Si / No: il chiamante confronta il risultato con DialogResult.Yes / No
    Public Function RespQuestion(ByVal _Msg As String, ByVal _Icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(_Msg, Application.ProductName, MessageBoxButtons.YesNo, _Icon)
    End Function

    ' Errore della base dati (messaggio dell'eccezione)
    Public Sub DbErr(ByVal _Msg As String)
        MessageBox.Show("Errore nell'accesso alla base dati:" & vbNewLine & vbNewLine & _Msg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ' Errore generico bloccante
    Public Sub GenErr(ByVal _Msg As String)
        MessageBox.Show(_Msg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Sub

End Module
End Namespace
