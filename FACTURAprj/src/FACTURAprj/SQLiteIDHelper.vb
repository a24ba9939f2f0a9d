Imports System.Data.Common
Imports System.Data.SQLite

Namespace FACTURAprj
''' <summary>
''' Dopo l'INSERT di una riga scrive nella sua chiave primaria l'ID assegnato dalla base dati,
''' letto sulla stessa connessione (e transazione) della TableAdapter.
''' </summary>
Public Class SQLiteIDHelper

    Public Shared Sub SetPrimaryKey(ByVal _Trans As SQLiteTransaction, ByVal e As RowUpdatedEventArgs)
        If e.StatementType <> StatementType.Insert OrElse e.Status <> UpdateStatus.Continue OrElse e.Row Is Nothing Then Exit Sub
        Dim Pk() As DataColumn = e.Row.Table.PrimaryKey
        If Pk.Length <> 1 Then Exit Sub
        Using Cmd As New SQLiteCommand("SELECT last_insert_rowid()", CType(e.Command.Connection, SQLiteConnection), _Trans)
            Dim Col As DataColumn = Pk(0), RO As Boolean = Col.ReadOnly
            Col.ReadOnly = False
            e.Row(Col) = Cmd.ExecuteScalar()
            Col.ReadOnly = RO
        End Using
    End Sub

End Class
End Namespace
