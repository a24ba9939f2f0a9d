Imports FACTURAprj
Imports DevExpress.XtraEditors

Public Class ReceiptTests
    ''' <summary>
    ''' The current year is read once per class. Counters, dates and expected numbers are all built
    ''' from it.
    ''' </summary>
    Private Shared ReadOnly Y As Integer = Date.Today.Year

    ' Company, branch, this year's counters (proforma 3, preventivi 6, ricevute fiscali 9, sanitarie 11),
    ' client 1, VAT 22 % (1) and exempt art. 10 (2), payment 1.
    Private Shared Sub Setup()
        Ui.FreshDb()
        ' Y.ToString() fills @p0, so this year's AnnoCont holds the starting numbers 3, 6, 9 and
        ' 11.
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi');
                INSERT INTO Sedi (CodSede, DescrSede) VALUES ('SE', 'Sede');
                INSERT INTO Contatori (AnnoCont, RIFsede, ContFattPf, ContPrev, ContRicFis, ContRicSan) VALUES (@p0, 1, 3, 6, 9, 11);
                INSERT INTO Clienti (Descr1, RifTipo) VALUES ('Alfa Srl', 0);
                INSERT INTO Iva (CodIva, DescrIva, AliqIva) VALUES ('22', 'Ordinaria', 22), ('E10', 'Esente art. 10', 0);
                INSERT INTO TipoPagamento (CODpag, DESpag, CodRid) VALUES (1, 'Rimessa diretta', 'RD')", Y.ToString())
    End Sub

    ' Steps: the tile, BtnNew, the header editors, two lines through DocDetailsFRM, BtnSave; then the check.
    Private Shared Sub NewDoc(tile As String, frm As Type, header As Object(), check As Action)
        ' The steps are collected first, because the number of line steps comes from the loop
        ' below. They all run in one Ui.Run.
        Dim s As New List(Of Tuple(Of Func(Of Boolean), Action)) From {
            Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, tile)),
            Ui.OnForm(frm, Sub(f)
                               Ui.Bar(f, "BarMng", "BtnNew")
                               Ui.Edit(f, header)
                           End Sub)}
        ' Each line holds a description, quantity, unit price and VAT id. 2 × 100 at id 1 (22 %)
        ' gives 200 + 44 = 244. 1 × 12.5 at id 2 gives 12.5 + 0. The total is 256.5.
        For Each r In {New Object() {"Visita", 2, 100, 1}, New Object() {"Certificato", 1, 12.5, 2}}
            ' A copy is captured by the lambda, which only runs later inside Ui.Run.
            Dim riga = r
            ' BtnNewItem on the second bar, BarMng3, is expected to bring up DocDetailsFRM for the
            ' line.
            s.Add(Ui.OnForm(frm, Sub(f) Ui.Bar(f, "BarMng3", "BtnNewItem")))
            s.Add(Ui.OnForm(Of DocDetailsFRM)(Sub(d)
                                                  Ui.Edit(d, "MemoEdit1", riga(0), "DescrIvaLookUpEdit", riga(3), "QT", riga(1), "IMPU", riga(2))
                                                  Ui.Bar(d, "BarMng", "BtnUpdate")
                                              End Sub))
        Next
        s.Add(Ui.OnForm(frm, Sub(f) Ui.Bar(f, "BarMng", "BtnSave")))
        s.Add(Ui.OnForm(frm, Sub(f)
                                 ' The check runs after BtnSave but while the document form is
                                 ' still open.
                                 check()
                                 f.Close()
                             End Sub))
        s.Add(Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Ui.Run(s.ToArray())
    End Sub

    Private Shared Function Righe(table As String) As Object
        ' All of a table's lines are concatenated into one string, each as description:qty x price
        ' = net + VAT = total, separated by " | ".
        Return Ui.Sql("SELECT group_concat(DescRiga || ':' || Quant || 'x' || ImpUn || '=' || InpNetto || '+' || ImpIva || '=' || Totale, ' | ') FROM " & table)
    End Function

    ' A new proforma / estimate "a vista" of 2 x 100 at 22 % and 12.50 exempt: the next number of its
    ' counter, total 256.50, one instalment on the document date; the counter moves on.
    <Theory>
    <InlineData("TileItem2", 2, "ContFattPf", 4)>
    <InlineData("TileItem4", 4, "ContPrev", 7)>
    Public Sub Proforma_e_preventivi_new_document_is_saved(tile As String, tipo As Integer, contatore As String, nr As Integer)
        Setup()
        Dim saved As Object() = Nothing
        ' The payment and due-date editors are set only on this form. The receipt form gets just
        ' the date and client.
        NewDoc(tile, GetType(PrevProFormFRM), {"DataDocDateEdit", New Date(Y, 1, 10), "RifClienteLookUpEdit", 1, "TiPagLookUp", 1, "ScadLookUp", "00", "ChkFineMese", False},
               Sub() saved = {Ui.Sql("SELECT TipoDoc || '/' || NrDoc || '/' || NrDocExt || '/' || AnnoDoc || '/' || ImpTotale || '/' || CodPag FROM DocTestata"), Righe("DocDettaglio"),
                              Ui.Sql("SELECT group_concat(strftime('%d/%m', DataScad) || '=' || Importo, ' ') FROM Pagamenti"), Ui.Sql("SELECT " & contatore & " FROM Contatori")})
        ' The number is the counter plus one: ContFattPf 3 gives 4, and ContPrev 6 gives 7. The
        ' counter then holds that same number, and the single instalment is dated 10/01.
        Assert.Equal({String.Format("{0}/{1}/{1}/{2}/256.5/1000", tipo, nr, Y), "Visita:2.0x100=200+44=244 | Certificato:1.0x12.5=12.5+0=12.5", "10/01=256.5", CStr(nr)},
                     saved.Select(AddressOf Convert.ToString).ToArray())
    End Sub

    ' The same lines on a receipt: its number and total; a health receipt with an E10 line gets the
    ' VAT-exemption note, a fiscal one none.
    <Theory>
    <InlineData("TileItem13", 5, "ContRicFis", 10, "-")>
    <InlineData("TileItem14", 6, "ContRicSan", 12, "Prestazione sanitaria esente IVA ai sensi dell'art. 10 n. 18 del DPR 633/1972")>
    Public Sub Ricevute_new_receipt_is_saved(tile As String, tipo As Integer, contatore As String, nr As Integer, nota As String)
        Setup()
        Dim saved As Object() = Nothing
        ' Receipts store the payment as RifTipoPag, expected to be 1, instead of CodPag.
        NewDoc(tile, GetType(RicevuteFRM), {"DataDocDateEdit", New Date(Y, 1, 10), "RifClienteLookUpEdit", 1},
               Sub() saved = {Ui.Sql("SELECT TipoDoc || '/' || NrDoc || '/' || NrDocExt || '/' || AnnoDoc || '/' || ImpTotale || '/' || RifTipoPag FROM RfisTestata"), Ui.Sql("SELECT COALESCE(NoteAgg, '-') FROM RfisTestata"),
                              Righe("RfisDettaglio"), Ui.Sql("SELECT " & contatore & " FROM Contatori")})
        ' The number is the counter plus one: 9 gives 10, and 11 gives 12.
        Assert.Equal({String.Format("{0}/{1}/{1}/{2}/256.5/1", tipo, nr, Y), nota, "Visita:2.0x100=200+44=244 | Certificato:1.0x12.5=12.5+0=12.5", CStr(nr)},
                     saved.Select(AddressOf Convert.ToString).ToArray())
    End Sub

    ' Unregistered, with 5 documents of a type in the year BtnNew is refused with the message and no
    ' row is added; with 4 a new one may still be started.
    <Theory>
    <InlineData("TileItem4", "PrevProFormFRM", "DocTestata", 4, 5, True)>
    <InlineData("TileItem13", "RicevuteFRM", "RfisTestata", 5, 5, True)>
    <InlineData("TileItem13", "RicevuteFRM", "RfisTestata", 5, 4, False)>
    Public Sub Document_count_limit_while_unregistered(tile As String, frm As String, table As String, tipo As Integer, docs As Integer, refused As Boolean)
        Setup()
        ' The recursive CTE yields n = 1 to @p2, so docs rows of type @p0 are inserted for this
        ' year with numbers 1 to docs.
        Ui.Sql("WITH RECURSIVE c(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM c WHERE n < @p2)
                INSERT INTO " & table & " (TipoDoc, AnnoDoc, RifSede, RifCliente, NrDoc, NrDocExt, DataDoc) SELECT @p0, @p1, 1, 1, n, n, @p3 FROM c", tipo, Y, docs, New Date(Y, 1, 5))
        Dim rows As Integer, editing As Boolean
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, tile)),
               Ui.OnForm(Type.GetType("FACTURAprj." & frm & ", FACTURAprj"), Sub(f)
                                                                                  Ui.Bar(f, "BarMng", "BtnNew")
                                                                                  ' After BtnNew, the list holds docs + 1 rows if a
                                                                                  ' new row was started, or docs if it was refused.
                                                                                  rows = CType(Ui.Ctl(Of DevExpress.XtraGrid.GridControl)(f, "DataList").DataSource, BindingSource).Count
                                                                                  ' An enabled BtnSave means the form entered editing.
                                                                                  editing = Ui.Ctl(Of ToolStrip)(f, "BarMng").Items("BtnSave").Enabled
                                                                                  Ui.Bar(f, "BarMng", "BtnUndo")
                                                                                  f.Close()
                                                                              End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal(refused, Ui.Messages.Any(Function(m) m.StartsWith("Raggiunto il numero massimo di documenti inseribili")))
        Assert.Equal({If(refused, docs, docs + 1), If(refused, 0, 1)}, {rows, If(editing, 1, 0)})
        ' Undo runs in both cases, so the table still holds exactly docs rows.
        Assert.Equal(CLng(docs), Ui.Sql("SELECT COUNT(*) FROM " & table))
    End Sub

    ' A stored document opens on itself, alone in the list of its type, with its line in the detail
    ' grid; an edit (the notes on the second page, "pagato" on a receipt) is saved.
    <Theory>
    <InlineData("TileItem3", 3, 1)>
    <InlineData("TileItem2", 2, 4)>
    <InlineData("TileItem13", 5, 6)>
    Public Sub Stored_document_is_shown_and_an_edit_saved(tile As String, tipo As Integer, altroTipo As Integer)
        Setup()
        ' Types 5 and above live in the Rfis tables. Lower types live in the Doc tables.
        Dim t = If(tipo >= 5, "Rfis", "Doc")
        ' IDdoc 1 has type tipo and the only line, and IDdoc 2 has altroTipo. Both UPDATEs always
        ' run. The one on the table left empty changes nothing.
        Ui.Sql("INSERT INTO " & t & "Testata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale) VALUES (@p0, 1, 1, '1', @p2, @p3, 1, 244), (@p1, 1, 1, '1', @p2, @p3, 1, 50);
                INSERT INTO " & t & "Dettaglio (RifDoc, DescRiga, Quant, ImpUn, InpNetto, RifIva, ImpIva, Totale, TRiga) VALUES (1, 'Visita', 2, 100, 200, 1, 44, 244, 'ST');
                UPDATE DocTestata SET Cpag1 = 1, Cpag2 = '00', Cpag3 = 0, CodPag = '1000'; UPDATE RfisTestata SET RifTipoPag = 1", tipo, altroTipo, New Date(Y, 1, 10), Y)
        Dim shown As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, tile)),
               Ui.When(Function() Ui.Top() IsNot Nothing AndAlso Not TypeOf Ui.Top() Is MainFRM,
                       Sub()
                           Dim f = Ui.Top()
                           ' "1 1" means IDdoc 2, of the other type, is absent from the list, and
                           ' the single stored line is in the detail grid.
                           shown = CType(Ui.Ctl(Of DevExpress.XtraGrid.GridControl)(f, "DataList").DataSource, BindingSource).Count & " " & CType(Ui.Ctl(Of DevExpress.XtraGrid.GridControl)(f, "DettList").MainView, DevExpress.XtraGrid.Views.Grid.GridView).DataRowCount &
                                   " " & Ui.Ctl(Of BaseEdit)(f, "RifClienteLookUpEdit").Text & " " & Ui.Ctl(Of BaseEdit)(f, "DataDocDateEdit").Text
                           Ui.Bar(f, "BarMng", "BtnEdit")
                           ' In a single-line If, the tab switch and the MemoEdit2 edit both
                           ' belong to Else. Receipts only get ChkPagato.
                           If tipo >= 5 Then Ui.Edit(f, "ChkPagato", True) Else Ui.Ctl(Of DevExpress.XtraTab.XtraTabControl)(f, "TabDataPanel").SelectedTabPageIndex = 1 : Ui.Edit(f, "MemoEdit2", "Nota")
                           Ui.Bar(f, "BarMng", "BtnSave")
                           f.Close()
                       End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("1 1 Alfa Srl 10/01/" & Y, shown)
        ' For documents, a literal 0 stands in the Pagato place, so "Nota/0" checks only the note.
        ' For receipts, the note stays NULL and shows as "-".
        Assert.Equal(If(tipo >= 5, "-/1", "Nota/0"), Ui.Sql("SELECT COALESCE(NoteAgg, '-') || '/' || " & If(tipo >= 5, "Pagato", "0") & " FROM " & t & "Testata WHERE IDdoc = 1"))
    End Sub
End Class
