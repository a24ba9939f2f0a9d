Imports System.IO
Imports System.Reflection
Imports System.Configuration
Imports System.Data.SQLite

Namespace FACTURAprj
Public Class BkRstFrm

    Private DBfname As String = ConfigurationManager.AppSettings("FacturaDbName") 'Nome File
    Private DBpos As String = "" 'Posizione del DB
    Private DBBKfolder As String = "" 'Cartella DB_BACKUP

    Private Sub BkRstFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form has no control box, so this button is the only close control. It is kept 20
        ' pixels from the right edge.
        BtnClose.Left = Me.Width - BtnClose.Width - 20

        'Piazzamento DB
        DBpos = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location) + "\" + ConfigurationManager.AppSettings("FacturaDbPath") 'cartella DB
        ' Default backups go to a DB_BACKUP subfolder of the database folder. That folder is the
        ' executable's folder plus the FacturaDbPath setting.
        DBBKfolder = Path.Combine(DBpos, "DB_BACKUP") 'cartella dei backup

        'Crea la cartella Backup.
        If TestBkFolder() = False Then
            ' Without the backup folder the default backup cannot be saved, so the form closes
            ' once the error has been shown.
            Me.Close()
        End If

    End Sub


    'Crea la cartella dove saranno salvati i Backup
    Private Function TestBkFolder() As Boolean
        Dim _Ok As Boolean = True

        Try
            If Directory.Exists(DBBKfolder) = False Then
                Directory.CreateDirectory(DBBKfolder)
            End If

        Catch ex As Exception
            MsgHLP.MakeMessage("Errore nella creazione della cartella di backup.", MessageBoxIcon.Error)
            _Ok = False
        End Try

        Return _Ok
    End Function

    'Salvataggio Backup
    Private Sub BarManager1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarManager1.ItemClick
        Dim _btnName As String = e.Item.Name

        Select Case _btnName
            Case "BkDefBtn"
                SaveDef()
            Case "BkCustBtn"
                SaveCustom()
        End Select

    End Sub

    'Ripristino Backup
    Private Sub BarManager2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarManager2.ItemClick
        Dim _btnName As String = e.Item.Name

        Select Case _btnName
            Case "RstDefBtn"
                RestDb(False)
            Case "RstCustBtn"
                RestDb(True)
        End Select

    End Sub

    'Backup Nella posizione di default
    Private Sub SaveDef()
        CloseConn()

        Dim DBname As String 'Nome del file del DB
        Dim BackupName As String 'nome del file + oggi
        Dim bkName As String 'nome della cartella dei backup
        Dim savePos As String 'Posizione dove salvare il backup
        Dim DBcurPos As String 'Posizione del DB

        ' The folder name ends with day_month_year (two digits, two digits, four digits), so a
        ' second backup on the same day goes into the same folder and replaces the earlier copy,
        ' because File.Copy is called with overwrite.
        bkName = "Copia Db del " & Today.Day.ToString("00_") & Today.Month.ToString("00_") & Today.Year.ToString("0000")
        savePos = Path.Combine(DBBKfolder, bkName)
        If Directory.Exists(savePos) = False Then
            Directory.CreateDirectory(savePos)
        End If

        DBcurPos = Path.Combine(DBpos, DBfname)
        DBname = Path.Combine(savePos, DBfname)

        'Salva il file
        File.Copy(DBcurPos, DBname, True)
        MsgHLP.MakeMessage("Salvataggio effettuato correttamente", MessageBoxIcon.Information)
    End Sub

    'Backup altra posizione
    Private Sub SaveCustom()
        Dim DBcurPos As String 'Posizione del DB
        Dim DBname As String 'Nome del file del DB
        Dim folderDlg As FolderBrowserDialog

        CloseConn()

        DBcurPos = Path.Combine(DBpos, DBfname)

        folderDlg = New FolderBrowserDialog
        folderDlg.ShowNewFolderButton = True
        If (folderDlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            DBname = Path.Combine(folderDlg.SelectedPath, DBfname)

            'Salva il file
            File.Copy(DBcurPos, DBname, True)
            MsgHLP.MakeMessage("Salvataggio effettuato correttamente in " & vbCrLf & vbCrLf & DBname, MessageBoxIcon.Information)
        End If
    End Sub

    'Ripristino Backup
    Private Sub RestDb(_Custom As Boolean)
        CloseConn()

        If _Custom = False Then
            OpenFileDialog1.InitialDirectory = DBBKfolder
        Else
            OpenFileDialog1.InitialDirectory = "C:\"
        End If


        If (OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            Dim DBdir As String 'Percorso del File
            Dim DBname As String 'Nome del File
            Dim DbTarget As String 'Posizione del DB

            DBdir = OpenFileDialog1.FileName
            DBname = OpenFileDialog1.SafeFileName

            ' Only a file named exactly like the FacturaDbName setting is restored. The comparison
            ' is case-sensitive, and any other file is ignored without a message.
            If DBname = DBfname Then
                DbTarget = Path.Combine(DBpos, DBfname)
                ' This overwrites the live database file in place. Its previous contents are kept
                ' only if a backup was taken first.
                File.Copy(DBdir, DbTarget, True)
                MsgHLP.MakeMessage("Ripristino effettuato correttamente", MessageBoxIcon.Information)
            End If

        End If

    End Sub

    'Pulsante chiudi
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    'Pulisci la connessione al DB
    Private Sub CloseConn()
        Dim Conn As New SQLiteConnection(DataCommonHLP.GetConnStr)
        Conn.Close()
    End Sub
End Class
End Namespace
