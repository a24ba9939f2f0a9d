' Lets the user choose and print reports. A tile click prints a fixed list report. The other tabs
' print document listings filtered by period, customer and branch, cash or bank journal entries
' for a period, and a customer payment-due schedule. Each print path follows the same steps:
' validate the inputs, create a DevExpress report, fill its parameters and labels, call
' CreateDocument, then open PreviewFRM modally only when RowCount is above zero, otherwise show
' "Nulla da stampare". The fDate field supplies the default start date both at load and whenever a
' tab is reselected. The two radio groups decide whether the customer and branch lookups are used.
Namespace FACTURAprj
Public Class SelRepFRM

    Private CH As New CommonHLP
    ''' <summary>
    ''' Evaluated once, when the form is built, as the first of January of that year. A form left
    ''' open across year end keeps the old start date.
    ''' </summary>
    Private fDate As Date = New Date(Today.Year, 1, 1)              'data iniziale asse x stampa per anno

    Private Sub RepSelectionFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens the form on the first tab before the editors are given their default values.
        BackstageViewControl1.SelectedTabIndex = 0

        CH.SetTitleBar(Me.Width, Me.BtnClose, Me.BtnMin)

        ' Fills the customer and branch tables read by the lookups. The rows must exist here,
        ' because the print paths fetch IDCliente, Descr1, IDsede and SedeComp from the selected
        ' lookup row.
        Me.ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)

        Me.SediTableAdapter.FillBy(Me.SediDS.Sedi)

        ' Centres the panel inside the client area, leaving out Panel4's height vertically.
        ' Example: client width 800 and panel width 400 give Left + 200; client height 600, panel
        ' 300 and Panel4 100 give Top + 100.
        Me.SrepPanel1.Location = New Point(Me.BackstageViewControl1.Left + CInt((Me.BackstageViewClientControl1.Width - Me.SrepPanel1.Width) / 2), Me.BackstageViewClientControl1.Top + CInt((Me.BackstageViewClientControl1.Height - Me.SrepPanel1.Height - Me.Panel4.Height) / 2))
        ' All three selection panels take the same position, so they sit stacked on the same spot.
        Me.SrepPanel2.Location = Me.SrepPanel1.Location
        Me.SrepPanel3.Location = Me.SrepPanel1.Location

        ' Default period runs from the first of January to today.
        DataIn.EditValue = fDate
        DataFi.EditValue = Today

        ' Both lookups start disabled. The RadioGroup2 and RadioGroup3 handlers enable them only
        ' when the choice is not 1.
        LookUpEdit1.Enabled = False
        LookUpEdit2.Enabled = False

    End Sub

#Region "Button"

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

#End Region

#Region "Tile"
    ''' <summary>
    ''' The tile's Tag string picks the report class. A tile without a Tag does nothing. The same
    ''' Tag text also starts the default export file name.
    ''' </summary>
    Private Sub TileControl1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.ItemClick

        Dim wF As New PreviewFRM
        Dim stitoloRep As String = ""
        Dim rep As DevExpress.XtraReports.UI.XtraReport = Nothing

        If IsNothing(e.Item.Tag) Then Return

        Select Case e.Item.Tag.ToString
            Case "IVA"
                rep = New IvaREP()
            Case "BANCHE"
                rep = New BancheREP()
            Case "VOCIDOC"
                rep = New VociDocREP()
            Case "CLIENTI"
                rep = New ClientiREP()
            Case "TIPOPAGAM"
                rep = New TipiPagamREP()
            Case "SEDI"
                rep = New SediREP()
        End Select

        ' Export goes straight to file with no options dialog, and the exported file is opened
        ' afterwards.
        rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        rep.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
        ' Example: Tag "IVA" gives "IVA del " followed by the current day, month and year joined
        ' with dashes.
        rep.ExportOptions.PrintPreview.DefaultFileName = e.Item.Tag.ToString & " del " & Format(Now, "dd-MM-yyyy")
        wF.DocView.DocumentSource = rep

        ' ShowDialog blocks until the preview window is closed.
        wF.ShowDialog()

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "Fatture"
    ''' <summary>
    ''' Prints the document listing. Both dates and the customer/branch choices are checked first.
    ''' Choices 5 and 6 of RadioGroup1 are receipts, which use a different report, so they are sent
    ''' to RfisRepCreate.
    ''' </summary>
    Private Sub FattBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattBtn.Click

        Dim riga As DataRowView
        Dim sDate, RepTitle As String
        Dim tDate As Date
        RepTitle = ""

        'Test date
        If Not TestDate(DataIn, DataFi) Then Return
        'Test selezioni
        If Not TestSelFatt() Then Return

        ' RfisRepCreate does not validate anything itself. It relies on having been reached only
        ' after both tests here have passed.
        If RadioGroup1.EditValue > 4 Then
            RfisRepCreate()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim rep As New DocumentiRPT
        Dim wF As New PreviewFRM

        ' The period label uses the editors' displayed text, while the parameters use the edit
        ' values.
        sDate = DataIn.Text & " - " & DataFi.Text
        rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        rep.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
        ' Dates are passed as yyyy-MM-dd strings rather than Date values.
        rep.Parameters("DATAIN").Value = Format(DataIn.EditValue, "yyyy-MM-dd")
        ' The end parameter holds the day after the chosen end date. Example: choosing the 31st of
        ' a month passes the 1st of the next month.
        tDate = DataFi.EditValue.AddDays(1)
        rep.Parameters("DATAFI").Value = Format(tDate, "yyyy-MM-dd")
        rep.lblPeriodo.Text = sDate

        ' Each listing passes two document type codes, so a single listing can cover two types.
        ' Choice 1 sends 1 and 3; choices 2 and 3 send the same code twice (2 and 2, 4 and 4).
        Select Case RadioGroup1.EditValue
            Case 1
                rep.XrLabel23.Text = "ELENCO FATTURE CLIENTI"
                rep.Parameters("ParmTrep1").Value = 1
                rep.Parameters("ParmTrep2").Value = 3
                RepTitle = "Fatture"
            Case 2
                rep.XrLabel23.Text = "ELENCO FATTURE PROFORMA"
                rep.Parameters("ParmTrep1").Value = 2
                rep.Parameters("ParmTrep2").Value = 2
                RepTitle = "Fatture Prof"
            Case 3
                rep.XrLabel23.Text = "ELENCO PREVENTIVI"
                rep.Parameters("ParmTrep1").Value = 4
                rep.Parameters("ParmTrep2").Value = 4
                RepTitle = "Preventivi"
        End Select

        'cliente
        If RadioGroup2.EditValue = 2 Then
            ' TestSelFatt has already made sure a customer key is selected, so the row lookup here
            ' has a key to work with.
            riga = LookUpEdit1.Properties.GetDataSourceRowByKeyValue(LookUpEdit1.EditValue)
            rep.Parameters("ParmCli").Value = riga.Item("IDCliente")
            rep.lblConto.Text = riga.Item("Descr1")
        Else
            ' For all customers, "%" is passed in place of a customer id, the heading label is
            ' blanked and the lookup is cleared.
            rep.Parameters("ParmCli").Value = "%"
            rep.XrLabel6.Text = ""
            LookUpEdit1.EditValue = Nothing
        End If

        'Sede
        If RadioGroup3.EditValue = 2 Then
            ' Same pattern as the customer filter, using IDsede as the parameter and SedeComp as
            ' the label text.
            riga = LookUpEdit2.Properties.GetDataSourceRowByKeyValue(LookUpEdit2.EditValue)
            rep.Parameters("ParmSede").Value = riga.Item("IDsede")
            rep.lblSede.Text = riga.Item("SedeComp")
        Else
            rep.Parameters("ParmSede").Value = "%"
            rep.XrLabel2.Text = ""
            LookUpEdit2.EditValue = Nothing
        End If

        rep.ExportOptions.PrintPreview.DefaultFileName = RepTitle & " del " & Format(Now, "dd-MM-yyyy")

        ' The document must be built before RowCount is read, because the row count is what
        ' decides between preview and message.
        rep.CreateDocument()

        If rep.RowCount > 0 Then
            wF.DocView.DocumentSource = rep
            wF.ShowDialog()
        Else
            MsgHLP.MakeMessage("Nulla da stampare", MessageBoxIcon.Information)
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Prints fiscal or health receipts. It sets parameters like the document listing, but passes a
    ''' single type code, 5 or 6, taken straight from RadioGroup1.
    ''' </summary>
    Private Sub RfisRepCreate()
        Dim riga As DataRowView
        Dim sDate, RepTitle As String
        Dim tDate As Date

        Me.Cursor = Cursors.WaitCursor

        RepTitle = ""
        Dim rep As New RfisiRPT
        Dim wF As New PreviewFRM

        sDate = DataIn.Text & " - " & DataFi.Text
        rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        rep.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
        rep.Parameters("DATAIN").Value = Format(DataIn.EditValue, "yyyy-MM-dd")
        ' As in the document listing, the day after the chosen end date is passed.
        tDate = DataFi.EditValue.AddDays(1)
        rep.Parameters("DATAFI").Value = Format(tDate, "yyyy-MM-dd")
        rep.lblPeriodo.Text = sDate

        Select Case RadioGroup1.EditValue
            Case 5
                rep.XrLabel23.Text = "RICEVUTE FISCALI"
                rep.Parameters("ParmTrep1").Value = 5
                RepTitle = "Ricevute Fiscali"
            Case 6
                rep.XrLabel23.Text = "RICEVUTE SANITARIE"
                rep.Parameters("ParmTrep1").Value = 6
                RepTitle = "Ricevute Sanitarie"
        End Select

        'cliente
        If RadioGroup2.EditValue = 2 Then
            riga = LookUpEdit1.Properties.GetDataSourceRowByKeyValue(LookUpEdit1.EditValue)
            rep.Parameters("ParmCli").Value = riga.Item("IDCliente")
            rep.lblConto.Text = riga.Item("Descr1")
        Else
            rep.Parameters("ParmCli").Value = "%"
            rep.XrLabel6.Text = ""
            LookUpEdit1.EditValue = Nothing
        End If

        'Sede
        If RadioGroup3.EditValue = 2 Then
            riga = LookUpEdit2.Properties.GetDataSourceRowByKeyValue(LookUpEdit2.EditValue)
            rep.Parameters("ParmSede").Value = riga.Item("IDsede")
            rep.lblSede.Text = riga.Item("SedeComp")
        Else
            rep.Parameters("ParmSede").Value = "%"
            rep.XrLabel2.Text = ""
            LookUpEdit2.EditValue = Nothing
        End If

        rep.ExportOptions.PrintPreview.DefaultFileName = RepTitle & " del " & Format(Now, "dd-MM-yyyy")

        rep.CreateDocument()

        If rep.RowCount > 0 Then
            wF.DocView.DocumentSource = rep
            wF.ShowDialog()
        Else
            MsgHLP.MakeMessage("Nulla da stampare", MessageBoxIcon.Information)
        End If

        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Prime Note"
    ''' <summary>
    ''' Prints journal entries. DateEdit2 is the start date and DateEdit1 the end date. Unlike the
    ''' document listing, the raw edit values are passed, without formatting and without adding a
    ''' day.
    ''' </summary>
    Private Sub PrNoteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrNoteBtn.Click
        Dim sDate As String

        If Not TestDate(DateEdit2, DateEdit1) Then Return

        Me.Cursor = Cursors.WaitCursor
        Dim wF As New PreviewFRM

        sDate = DateEdit2.Text & " - " & DateEdit1.Text

        ' SelTipoNota "0" means all accounts, "C" the cash account, "B" the banks. Cash and
        ' all-accounts share PrimaNotaRPT; banks use PrimaNotaRPTB.
        Select Case CStr(SelTipoNota.EditValue)
            Case "0", "C"
                Dim rep As New PrimaNotaRPT

                rep.lblPeriodo.Text = sDate

                ' "0" sends "%" as the account type in place of a code and blanks the heading
                ' label. "C" passes the code itself.
                If SelTipoNota.EditValue = "0" Then
                    rep.XrLabel6.Text = ""
                    rep.Parameters("TPCONTO").Value = "%"
                ElseIf SelTipoNota.EditValue = "C" Then
                    rep.lblConto.Text = "CASSA"
                    rep.Parameters("TPCONTO").Value = SelTipoNota.EditValue
                End If


                rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
                rep.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
                rep.Parameters("DATAIN").Value = DateEdit2.EditValue
                rep.Parameters("DATAFI").Value = DateEdit1.EditValue

                rep.ExportOptions.PrintPreview.DefaultFileName = "Prime note del " & Format(Now, "dd-MM-yyyy")

                rep.CreateDocument()

                If rep.RowCount > 0 Then
                    wF.DocView.DocumentSource = rep
                    wF.ShowDialog()
                Else
                    MsgHLP.MakeMessage("Nulla da stampare", MessageBoxIcon.Information)
                End If

            'se estrema banca
            Case "B"
                ' The bank report always gets "B" as TPCONTO, because it is only reached when that
                ' is the selection.
                Dim rep2 As New PrimaNotaRPTB

                rep2.lblPeriodo.Text = sDate
                rep2.lblConto.Text = "BANCHE"

                rep2.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
                rep2.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
                rep2.Parameters("DATAIN").Value = DateEdit2.EditValue
                rep2.Parameters("DATAFI").Value = DateEdit1.EditValue
                rep2.Parameters("TPCONTO").Value = SelTipoNota.EditValue
                rep2.ExportOptions.PrintPreview.DefaultFileName = "Prime note del " & Format(Now, "dd-MM-yyyy")

                rep2.CreateDocument()

                If rep2.RowCount > 0 Then
                    wF.DocView.DocumentSource = rep2
                    wF.ShowDialog()
                Else
                    MsgHLP.MakeMessage("Nulla da stampare", MessageBoxIcon.Information)
                End If
        End Select

        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "Scadenzario"
    ''' <summary>
    ''' Builds the payment-due schedule as of the date in DateEdit3. RepHLP.CreateTabScadenzario
    ''' prepares the Scadenzario table. Every open instalment of type-1 documents is then written
    ''' into it as one row, with its amount placed in a single ageing column. After that,
    ''' ScadenzeRPT is created and shown.
    ''' </summary>
    Private Sub btnScad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScad.Click

        Dim dRif As Date = DateEdit3.EditValue
        Dim sqlT, tDoc As String
        Dim idDoc As Integer
        Dim sqlT1, tCli, tCod As String
        Dim datDoc, datScad As Date
        Dim impR, imp30, imp60, imp90, imp120, impS As Decimal
        ' Reset for each document and set for each instalment read. It gates the insert below.
        Dim pInsoluto As Short = 0
        Dim imp0, imp31 As String
        Dim imp61 As String
        Dim imp91 As String
        Dim imp121 As String
        Dim impOltre As String
        Dim diff As Integer
        Dim impRR As Decimal

        Dim cmd As New SQLite.SQLiteCommand
        Dim cmd1 As New SQLite.SQLiteCommand
        Dim ins_cmd As New SQLite.SQLiteCommand

        Dim conn As SQLite.SQLiteConnection = Nothing
        Dim rdr As SQLite.SQLiteDataReader = Nothing, rdr1 As SQLite.SQLiteDataReader = Nothing

        Me.Cursor = Cursors.WaitCursor

        Dim rep As New ScadenzeRPT
        Dim wF As New PreviewFRM

        tDoc = ""

        ' preparazione tabella temporanea
        RepHLP.CreateTabScadenzario()

        '*** Lettura tabella
        Try
        conn = New SQLite.SQLiteConnection(DataCommonHLP.GetConnStr())
        conn.Open()

        ' Reads type-1 documents with the customer name made from Descr1, a space and Descr2.
        ' COALESCE turns a null Descr2 into an empty string. Rows are ordered by customer and then
        ' by document date.
        sqlT = "SELECT DocTestata.IDdoc, (Clienti.Descr1 || ' ' || COALESCE(Clienti.Descr2,'')) AS Descr1," & _
            "DocTestata.NrDocExt, DocTestata.DataDoc FROM DocTestata INNER JOIN Clienti ON DocTestata.RifCliente = Clienti.IDCliente " & _
            "WHERE(DocTestata.TipoDoc = 1)	ORDER BY Clienti.Descr1, DocTestata.DataDoc"

        cmd.CommandText = sqlT
        cmd.Connection = conn

        ' With SequentialAccess, columns should be read in select order. The reads below follow
        ' that order, so keep it if the query changes.
        rdr = cmd.ExecuteReader(CommandBehavior.SequentialAccess)

        If rdr.HasRows Then
            While rdr.Read()
                idDoc = rdr("IDdoc")
                tCli = rdr("Descr1")
                tCod = rdr("NrDocExt")
                datDoc = rdr("DataDoc")

                pInsoluto = 0

                ' Only instalments with a residual above zero are read, ordered by due date. A
                ' null residual counts as 0, so those instalments are skipped.
                sqlT1 = "SELECT DataScad,ImpResiduo FROM Pagamenti WHERE (RifDoc=@RifDoc) AND (COALESCE(ImpResiduo,0) > 0) ORDER BY DataScad"

                cmd1.CommandText = sqlT1
                cmd1.Connection = conn
                ' cmd1 is reused for every document, so its old parameter must be cleared before
                ' the new document id is added.
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@RifDoc", idDoc)

                ' This reader is opened on the same connection while the outer reader is still
                ' open.
                rdr1 = cmd1.ExecuteReader(CommandBehavior.SequentialAccess)

                If rdr1.HasRows Then
                    While rdr1.Read()
                        ' Every bucket is reset for each instalment, so each inserted row carries
                        ' exactly one non-zero amount.
                        impR = 0 : imp30 = 0 : imp60 = 0 : imp90 = 0 : imp120 = 0 : impRR = 0

                        pInsoluto = 1
                        datScad = rdr1("DataScad")                              'data scadenza
                        impS = rdr1("ImpResiduo")                               'residuo

                        ' An instalment due before the reference date goes to the overdue column.
                        ' Otherwise diff is the number of days from the reference date to the due
                        ' date. Example: a due date 45 days later fails diff <= 30, passes 45 >=
                        ' 30 and < 60, and goes to imp60. A diff of exactly 30 lands in imp30,
                        ' because that test comes first. A due date equal to the reference date
                        ' gives diff 0, which also lands in imp30.
                        If datScad < dRif Then
                            impR = impS
                        Else
                            diff = DateDiff("d", dRif, datScad)
                            If diff <= 30 Then
                                imp30 = impS
                            ElseIf diff >= 30 And diff < 60 Then
                                imp60 = impS
                            ElseIf diff >= 60 And diff < 90 Then
                                imp90 = impS
                            ElseIf diff >= 90 And diff < 120 Then
                                imp120 = impS
                            ElseIf diff >= 120 Then
                                ' impRR was just reset to 0, so this sum equals impS.
                                impRR = impRR + impS
                            End If
                        End If

                        ' The date and amounts are turned into database text and written straight
                        ' into the SQL. Each amount falls back to "0" as its default.
                        Dim sDataDoc As String = CommonHLP.cvDateToDB(datDoc)              'converte data in formato per db 
                        imp0 = CommonHLP.cvNumToDB(impR, "0")             'comverte numeri in format inglese con eventuale default
                        imp31 = CommonHLP.cvNumToDB(imp30, "0")               'comverte numeri in format inglese con eventuale default
                        imp61 = CommonHLP.cvNumToDB(imp60, "0")               'comverte numeri in format inglese con eventuale default
                        imp91 = CommonHLP.cvNumToDB(imp90, "0")               'comverte numeri in format inglese con eventuale default
                        imp121 = CommonHLP.cvNumToDB(imp120, "0")               'comverte numeri in format inglese con eventuale default
                        impOltre = CommonHLP.cvNumToDB(impRR, "0")                 'comverte numeri in format inglese con eventuale default

                        If pInsoluto = 1 Then
                            ' Column layout: C1 customer name, C2 external document number, C3
                            ' document date, RS overdue, R1 to R5 the ageing buckets in order, CID
                            ' document id. Name, number and id are bound as parameters.
                            tDoc = "INSERT INTO Scadenzario " & _
                                            "(C1,C2,C3,RS,R1,R2,R3,R4,R5,CID) " & _
                                            "VALUES(@C1,@C2," & sDataDoc & "," & _
                                            imp0 & "," & imp31 & "," & imp61 & "," & imp91 & "," & _
                                            imp121 & "," & impOltre & ",@CID)"

                            ins_cmd.CommandText = tDoc
                            ins_cmd.Connection = conn
                            ins_cmd.Parameters.Clear()
                            ins_cmd.Parameters.AddWithValue("@C1", tCli)
                            ins_cmd.Parameters.AddWithValue("@C2", tCod)
                            ins_cmd.Parameters.AddWithValue("@CID", idDoc)
                            ins_cmd.ExecuteNonQuery()
                        End If

                    End While
                End If

                ' The instalment reader must be closed before cmd1 opens the next document's
                ' reader.
                rdr1.Close()

            End While
        End If

        rdr.Close()

        conn.Close()
        Catch
            ' An error resets the cursor and is rethrown. Finally then closes whatever readers and
            ' connection are still open, on the error path and on the normal path alike.
            Me.Cursor = Cursors.Default
            Throw
        Finally
            If rdr1 IsNot Nothing AndAlso Not rdr1.IsClosed Then rdr1.Close()
            If rdr IsNot Nothing AndAlso Not rdr.IsClosed Then rdr.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try

        '*** Fine Lettura tabella

        rep.lblData.Text = DateEdit3.Text
        rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        rep.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
        ' The file name carries the reference date, not today's date.
        rep.ExportOptions.PrintPreview.DefaultFileName = "Scadenzario al " & Format(DateEdit3.EditValue, "dd-MM-yyyy")

        rep.CreateDocument()

        If rep.RowCount > 0 Then
            wF.DocView.DocumentSource = rep
            wF.ShowDialog()
        Else
            MsgHLP.MakeMessage("Nulla da stampare", MessageBoxIcon.Information)
        End If

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Funzioni di validazione"

    ''' <summary>
    ''' Returns False when either date is missing or the end date comes before the start date. Equal
    ''' dates pass. Both checks run, so each failure shows its own message.
    ''' </summary>
    Private Function TestDate(ByVal _DataIn As DevExpress.XtraEditors.DateEdit, ByVal _DataFi As DevExpress.XtraEditors.DateEdit) As Boolean
        Dim ret As Boolean = True
        If IsNothing(_DataIn.EditValue) Or IsNothing(_DataFi.EditValue) Then
            ret = False
            MsgHLP.MakeMessage("Occorre inserire il periodo per la stampa dei documenti.", MessageBoxIcon.Exclamation)
        End If

        If _DataFi.EditValue < _DataIn.EditValue Then
            ret = False
            MsgHLP.MakeMessage("Correggere le date. Data iniziale maggiore della dtata finale.", MessageBoxIcon.Exclamation)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' The customer is checked before the branch, and the function stops at the first failure, so
    ''' at most one message appears. A value of 2 in either radio group means a specific selection
    ''' is required.
    ''' </summary>
    Private Function TestSelFatt() As Boolean
        Dim ret As Boolean = True

        If (RadioGroup2.EditValue = 2) And IsNothing(LookUpEdit1.EditValue) Then
            ret = False
            MsgHLP.MakeMessage("Selezionare un Cliente.", MessageBoxIcon.Exclamation)
            Return ret
        End If

        If (RadioGroup3.EditValue = 2) And IsNothing(LookUpEdit2.EditValue) Then
            ret = False
            MsgHLP.MakeMessage("Selezionare una Sede.", MessageBoxIcon.Exclamation)
            Return ret
        End If

        Return ret
    End Function

#End Region

#Region "Funzioni varie"

    ''' <summary>
    ''' The captions must match the tab captions exactly. Reselecting a tab puts its dates back to
    ''' the defaults and discards any edited values.
    ''' </summary>
    Private Sub BackstageViewControl1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.SelectedTabChanged
        If IsNothing(e.Item.Caption) Then Return
        Select Case e.Item.Caption
            Case "Documenti"
                DataIn.EditValue = fDate
                DataFi.EditValue = Today
            Case "Prime note"
                DateEdit2.EditValue = fDate
                DateEdit1.EditValue = Today
            Case "Scadenzario pagamenti clienti"
                DateEdit3.EditValue = Today
        End Select
    End Sub

    ''' <summary>
    ''' Value 1 means all customers. It disables and clears the lookup, so a stale key can never be
    ''' sent. Any other value enables the lookup.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit1.Enabled = False
            LookUpEdit1.EditValue = Nothing
        Else
            LookUpEdit1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for customers, applied to the branch lookup.
    ''' </summary>
    Private Sub RadioGroup3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup3.SelectedIndexChanged
        If RadioGroup3.EditValue = 1 Then
            LookUpEdit2.Enabled = False
            LookUpEdit2.EditValue = Nothing
        Else
            LookUpEdit2.Enabled = True
        End If
    End Sub
#End Region

End Class
End Namespace
