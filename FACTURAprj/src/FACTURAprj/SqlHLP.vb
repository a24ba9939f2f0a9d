Imports System.Data.SQLite

Namespace FACTURAprj
''' <summary>
''' Comandi SQLite singoli: ognuno apre e chiude la propria connessione (DataCommonHLP.GetConnStr).
''' </summary>
Public Class SqlHLP

    ' Restituisce il valore grezzo di ExecuteScalar (Nothing se nessuna riga, DBNull se NULL)
    Public Shared Function ScalarCmd(ByVal _Sql As String) As Object
        Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr()), Cmd As New SQLiteCommand(_Sql, Cn)
            Cn.Open()
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ' Esegue uno o piu' comandi separati da ";"; False se la base dati segnala un errore
    Public Shared Function NqueryCmd(ByVal _Sql As String) As Boolean
        Try
            Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr()), Cmd As New SQLiteCommand(_Sql, Cn)
                Cn.Open()
                Cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Return False
        End Try
    End Function

    ' Ultimo ID autoincrementale della tabella (la TableAdapter usa una sua connessione,
    ' quindi si legge sqlite_sequence e non last_insert_rowid())
    Public Shared Function GetLastIncr(ByVal _Table As String) As Integer
        Using Cn As New SQLiteConnection(DataCommonHLP.GetConnStr()), Cmd As New SQLiteCommand("SELECT seq FROM sqlite_sequence WHERE name = @Tab", Cn)
            Cmd.Parameters.AddWithValue("@Tab", _Table)
            Cn.Open()
            Dim Res As Object = Cmd.ExecuteScalar()
            If Res Is Nothing OrElse IsDBNull(Res) Then Return 0
            Return CInt(Res)
        End Using
    End Function

End Class
End Namespace
