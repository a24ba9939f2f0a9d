Imports FACTURAprj
Imports DevExpress.XtraEditors

''' <summary>
''' Each test builds a fresh database with Setup, starts the real program through Ui.Run with a
''' script of steps, and captures values inside the steps on the UI thread. The asserts run after
''' Run returns, on those captured values or on rows read back with Ui.Sql.
''' </summary>
Public Class InvoiceTests
    ''' <summary>
    ''' Read once when the class is first used. Counter rows (AnnoCont) and document dates are built
    ''' on it, so the current year's row is the one the program is expected to pick.
    ''' </summary>
    Private Shared ReadOnly Y As Integer = Date.Today.Year

    ' Company, branch SE, this year's counters, client 1, VAT 22 % (1) and exempt (2), payment 1 "Bonifico".
    Private Shared Sub Setup(Optional ditta As String = ") VALUES (1, 'Studio Rossi'", Optional contatori As String = ") VALUES (@p0, 1", Optional sostituto As Integer = 0)
        ' FreshDb must come first: it deletes and recreates the file from schema.sql and stores
        ' its path as DataDirectory, which every Ui.Sql call opens.
        Ui.FreshDb()
        ' The optional strings are spliced into the column lists, and the template closes them
        ' with ");". By default ditta gives "(TipoAz, DescrAz1) VALUES (1, 'Studio Rossi')" and
        ' contatori gives "(AnnoCont, RIFsede) VALUES (@p0, 1)". Callers start theirs with ", "
        ' plus extra columns and values; appending "), (...)" adds a second row. @p0 is the year
        ' as text and @p1 becomes the client's RifTipo.
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1" & ditta & ");
                INSERT INTO Sedi (CodSede, DescrSede) VALUES ('SE', 'Sede');
                INSERT INTO Contatori (AnnoCont, RIFsede" & contatori & ");
                INSERT INTO Clienti (Descr1, RifTipo) VALUES ('Alfa Srl', @p1);
                INSERT INTO Iva (CodIva, DescrIva, AliqIva) VALUES ('22', 'Ordinaria', 22), ('E', 'Esente', 0);
                INSERT INTO TipoPagamento (CODpag, DESpag, CodRid) VALUES (1, 'Bonifico', 'BB')", Y.ToString(), sostituto)
    End Sub

    ' The steps of a new invoice typed in FattMasterFRM: date, client, payment terms, then each line
    ' (quantity, price, VAT id) through DocDetailsFRM, then save.
    Private Shared Function NewInvoice(data As Date, scad As String, fineMese As Boolean, ParamArray righe()() As Object) As List(Of Tuple(Of Func(Of Boolean), Action))
        ' Every step waits until its form is the topmost visible one, so the order here is the
        ' order a user would see the windows.
        Dim s As New List(Of Tuple(Of Func(Of Boolean), Action)) From {
            Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem1")),
            Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                            Ui.Bar(f, "BarMng", "BtnNew")
                                            ' Name and value pairs. Client 1 and payment 1 are the
                                            ' rows Setup inserted. The scad code chooses the
                                            ' instalment plan, for example "21" or "00" as the
                                            ' tests assert.
                                            Ui.Edit(f, "DataDocDateEdit", data, "RifClienteLookUpEdit", 1, "TiPagLookUp", 1, "ScadLookUp", scad, "ChkFineMese", fineMese)
                                        End Sub)}
        For Each r In righe
            ' Each row is {description, quantity, unit price, VAT id}. VAT id 1 is the 22 % rate
            ' and 2 is the exempt one, in Setup's insert order.
            Dim riga = r
            ' The new-line button of the lines toolbar opens DocDetailsFRM, which the next step
            ' waits for.
            s.Add(Ui.OnForm(Of FattMasterFRM)(Sub(f) Ui.Bar(f, "BarMng3", "BtnNewItem")))
            s.Add(Ui.OnForm(Of DocDetailsFRM)(Sub(d)
                                                  Ui.Edit(d, "MemoEdit1", riga(0), "DescrIvaLookUpEdit", riga(3), "QT", riga(1), "IMPU", riga(2))
                                                  ' BtnUpdate confirms the line and returns to
                                                  ' FattMasterFRM. The next line, or the save, waits
                                                  ' for that.
                                                  Ui.Bar(d, "BarMng", "BtnUpdate")
                                              End Sub))
        Next
        ' The script ends with the save, so callers append their own checks on the saved invoice
        ' and then CloseAll.
        s.Add(Ui.OnForm(Of FattMasterFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnSave")))
        Return s
    End Function

    Private Shared Function CloseAll() As Tuple(Of Func(Of Boolean), Action)()
        ' The invoice form closes before the main form. Closing MainFRM ends Program.Main, which
        ' lets Ui.Run's thread finish before its timeout.
        Return {Ui.OnForm(Of FattMasterFRM)(Sub(f) f.Close()), Ui.OnForm(Of MainFRM)(Sub(m) m.Close())}
    End Function

    Private Shared Function Righe() As Object
        ' All lines joined by " | " as description:qty x price = net + VAT = total, for example
        ' "Consulenza:2.0x100=200+44=244". The quantity shows as 2.0 because it is stored as a
        ' real.
        Return Ui.Sql("SELECT group_concat(DescRiga || ':' || Quant || 'x' || ImpUn || '=' || InpNetto || '+' || ImpIva || '=' || Totale, ' | ') FROM DocDettaglio")
    End Function

    Private Shared Function Rate() As Object
        ' Instalments in IDpag order as "dd/mm=amount/residual", space separated, for example
        ' "10/02=128.25/128.25".
        Return Ui.Sql("SELECT group_concat(strftime('%d/%m', DataScad) || '=' || Importo || '/' || ImpResiduo, ' ') FROM (SELECT * FROM Pagamenti ORDER BY IDpag)")
    End Function

    ' A new invoice of two lines with payment 30/60 gg is saved with its number, lines and two
    ' instalments; edited to "a vista" it gets one; being the last number it can be deleted.
    <Fact>
    Public Sub Fatture_new_edit_and_delete_of_the_last_number()
        Setup()
        ' Filled by the steps on the program's thread and read only after Run has joined it.
        Dim afterNew, afterEdit As Object()
        ' 2 × 100 at 22 % is 200 + 44 = 244, and 12.5 is exempt, so the total is 256.5. Code "21"
        ' splits this into two instalments of 128.25, due 10/02 and 10/03.
        Dim s = NewInvoice(New Date(Y, 1, 10), "21", False, {"Consulenza", 2, 100, 1}, {"Diritti", 1, 12.5, 2})
        s.Add(Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                              ' Read right after the first save, before the edit.
                                              ' ContFatt at 1 shows that the save took a number
                                              ' from the counter.
                                              afterNew = {Ui.Sql("SELECT NrDoc || '/' || NrDocExt || '/' || ImpTotale || '/' || CodPag FROM DocTestata"), Righe(), Rate(), Ui.Sql("SELECT ContFatt FROM Contatori")}
                                              Ui.Bar(f, "BarMng", "BtnEdit")
                                              ' "00" turns the plan into a single instalment of
                                              ' the whole 256.5, due on the document date 10/01,
                                              ' with CodPag "1000".
                                              Ui.Edit(f, "ScadLookUp", "00")
                                              Ui.Bar(f, "BarMng", "BtnSave")
                                          End Sub))
        s.Add(Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                              afterEdit = {Ui.Sql("SELECT CodPag FROM DocTestata"), Rate()}
                                              ' The invoice holds the last number, so deleting it
                                              ' is allowed. The final assert expects no rows left
                                              ' and ContFatt back to 0.
                                              Ui.Bar(f, "BarMng", "BtnDel")
                                          End Sub))
        s.AddRange(CloseAll())
        Ui.Run(s.ToArray())
        ' Ui.Sql returns Int64, string or other objects, so each value is turned to text before
        ' comparing.
        Assert.Equal({"1/1/256.5/1210", "Consulenza:2.0x100=200+44=244 | Diritti:1.0x12.5=12.5+0=12.5", "10/02=128.25/128.25 10/03=128.25/128.25", "1"}, afterNew.Select(AddressOf Convert.ToString).ToArray())
        Assert.Equal({"1000", "10/01=256.5/256.5"}, afterEdit.Select(AddressOf Convert.ToString).ToArray())
        Assert.Equal("0/0/0/0", Ui.Sql("SELECT (SELECT COUNT(*) FROM DocTestata) || '/' || (SELECT COUNT(*) FROM DocDettaglio) || '/' || (SELECT COUNT(*) FROM Pagamenti) || '/' || ContFatt FROM Contatori"))
    End Sub

    ' The next number of its type, year and branch from Contatori, with the branch '-SE' and year
    ' suffixes where set; a credit note with NrAsFatt takes the invoices' counter.
    <Theory>
    <InlineData("TileItem1", ", ContFatt, ContNoteCr, SuffissoFatt, SuffFattSede) VALUES (@p0, 1, 4, 2, 1, 1", "5-SE/{0} 5")>
    <InlineData("TileItem3", ", ContFatt, ContNoteCr, NrAsFatt, SuffissoNoteCr) VALUES (@p0, 1, 7, 2, 1, 1", "8/{0} 8")>
    <InlineData("TileItem3", ", ContFatt, ContNoteCr, SuffNoteCrSede, NrAsFatt) VALUES (@p0, 1, 7, 2, 1, 0", "3-SE 3")>
    Public Sub Numbering_of_a_new_document(tile As String, contatori As String, expected As String)
        ' The appended row is last year's, with counters of 20 and no suffixes, and it must not be
        ' used. Case 1: ContFatt 4 gives 5, with the year and "-SE" suffixes set, so "5-SE/Y 5".
        ' Case 2: NrAsFatt makes the note use ContFatt 7 and become 8, with the year suffix. Case
        ' 3: the note keeps its own ContNoteCr 2, becomes 3, and gets the branch suffix.
        Setup(contatori:=contatori & "), (@p0 - 1, 1, 20, 20, 0, 0")
        ' A second branch (id 2) with counters of 30 for this year. The expected numbers show it
        ' is ignored for branch 1.
        Ui.Sql("INSERT INTO Sedi (CodSede) VALUES ('ZZ'); INSERT INTO Contatori (AnnoCont, RIFsede, ContFatt, ContNoteCr) VALUES (@p0, 2, 30, 30)", Y.ToString())
        Dim nr As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, tile)),
               Ui.When(Function() Application.OpenForms.OfType(Of Form).Any(Function(f) f.Name = "FattMasterFRM" OrElse f.Name = "NotaCredFRM"),
                       Sub()
                           Dim f = Application.OpenForms.OfType(Of Form).Last()
                           Ui.Bar(f, "BarMng", "BtnNew")
                           ' The text of the external number and the spin's numeric value, joined
                           ' by a space to match the expected "5-SE/Y 5" form.
                           nr = Ui.Ctl(Of BaseEdit)(f, "NrDocTextEdit").Text & " " & Convert.ToString(Ui.Ctl(Of BaseEdit)(f, "NrDocSpinEdit").EditValue)
                           ' Undo drops the new document, so nothing is saved before the form
                           ' closes.
                           Ui.Bar(f, "BarMng", "BtnUndo")
                           f.Close()
                       End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' {0} in the expected text becomes the current year.
        Assert.Equal(String.Format(expected, Y), nr)
    End Sub

    ' A credit note of 100 + 22 % VAT on invoice 1 (instalments of 100: the first paid, two open; its
    ' client chosen, cleared and chosen again) is credited on the open ones from the first: 100 and
    ' 22, its line showing the VAT rate; its line opened and confirmed and its notes edited, saved
    ' again it keeps its sign and one payment row; deleting the note gives the credit back.
    <Fact>
    Public Sub Note_di_credito_adjust_and_restore_the_payments_of_the_invoice()
        Setup(contatori:=", ContFatt) VALUES (@p0, 1, 1")
        ' Invoice 1 totals 300 in three instalments of 100. The first is paid (residual 0) and two
        ' are open. @p2 to @p4 are the due dates.
        Ui.Sql("INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale) VALUES (1, 1, 1, '1', @p0, @p1, 1, 300);
                INSERT INTO Pagamenti (RifDoc, DataScad, Importo, FlgPagato, ImpPagato, ImpResiduo) VALUES
                  (1, @p2, 100, 1, 100, 0), (1, @p3, 100, 0, 0, 100), (1, @p4, 100, 0, 0, 100)",
               New Date(Y, 1, 10), Y, New Date(Y, 2, 10), New Date(Y, 3, 10), New Date(Y, 4, 10))
        Dim saved As String = Nothing, aliquota As Object = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem3")),
               Ui.OnForm(Of NotaCredFRM)(Sub(f)
                                             Ui.Bar(f, "BarMng", "BtnNew")
                                             ' The client is set, cleared and set again before the
                                             ' invoice reference is chosen by its displayed text
                                             ' "1 del dd/mm/yyyy".
                                             Ui.Edit(f, "DataDocDateEdit", New Date(Y, 1, 20), "RifClienteLookUpEdit", 1, "RifClienteLookUpEdit", Nothing, "RifClienteLookUpEdit", 1, "RifNotaLookUpEdit", "1 del 10/01/" & Y)
                                             Ui.Bar(f, "BarMng3", "BtnNewItem")
                                         End Sub),
               Ui.OnForm(Of DocDetailsFRM)(Sub(d)
                                               ' 1 × 100 at VAT id 1 (22 %) gives a note of 122.
                                               Ui.Edit(d, "MemoEdit1", "Storno", "DescrIvaLookUpEdit", 1, "QT", 1, "IMPU", 100)
                                               Ui.Bar(d, "BarMng", "BtnUpdate")
                                           End Sub),
               Ui.OnForm(Of NotaCredFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnSave")),
               Ui.OnForm(Of NotaCredFRM)(Sub(f)
                                             Dim g = f.DettList.Controls.OfType(Of DataGridView).First()
                                             ' Reads the "Aliq. IVA" cell of the first line in the
                                             ' lines grid. The assert expects 22.
                                             aliquota = g(g.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.HeaderText = "Aliq. IVA").Index, 0).Value
                                             Ui.Bar(f, "BarMng", "BtnEdit")
                                             ' Opens the stored line in DocDetailsFRM, and the
                                             ' next step confirms it unchanged.
                                             Ui.Bar(f, "BarMng3", "BtnModItem")
                                         End Sub),
               Ui.OnForm(Of DocDetailsFRM)(Sub(d) Ui.Bar(d, "BarMng", "BtnUpdate")),
               Ui.OnForm(Of NotaCredFRM)(Sub(f)
                                             ' The notes editor sits on the second tab page, which
                                             ' is selected before typing.
                                             Ui.Ctl(Of DevExpress.XtraTab.XtraTabControl)(f, "TabDataPanel").SelectedTabPageIndex = 1 : Ui.Edit(f, "MemoEdit2", "Nota")
                                             Ui.Bar(f, "BarMng", "BtnSave")
                                             ' Read after the second save. The note must still be
                                             ' stored as -122 and keep its reference, followed by
                                             ' the invoice's instalments.
                                             saved = Ui.Sql("SELECT NrDocExt || '/' || ImpTotale || '/' || RifNota FROM DocTestata WHERE TipoDoc = 3") & " " & Accrediti()
                                             Ui.Bar(f, "BarMng", "BtnDel")
                                             f.Close()
                                         End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' The 122 is credited over the open instalments from the first. The second takes 100
        ' (residual 0), the third takes the remaining 22 (residual 78), and the paid one is
        ' untouched. The note's own payment row holds -122.
        Assert.Equal("22 1/-122/1 del 10/01/" & Y & " 100/-/0 100/100/0 100/22/78 -122/-/-", aliquota & " " & saved)
        ' After the note is deleted, the credits are 0 and the residuals are back to 0, 100 and
        ' 100.
        Assert.Equal("100/0/0 100/0/100 100/0/100", Accrediti())
        ' COUNT comes back as Int64, hence 0L.
        Assert.Equal(0L, Ui.Sql("SELECT COUNT(*) FROM DocTestata WHERE TipoDoc = 3"))
    End Sub

    ' A stored line with a 10 % discount shows "10%" in the lines grid; modified through the line
    ' form (its price changed) it is saved with the discount still 10.
    <Fact>
    Public Sub Fatture_line_modified_keeps_its_discount()
        Setup(contatori:=", ContFatt) VALUES (@p0, 1, 1")
        ' The stored line is 2 × 100 less 10 % = 180, plus 22 % VAT 39.6, giving 219.6.
        Ui.Sql("INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale, Cpag1, Cpag2, Cpag3, CodPag) VALUES (1, 1, 1, '1', @p0, @p1, 1, 219.6, 1, '00', 0, '1000');
                INSERT INTO DocDettaglio (RifDoc, DescRiga, Quant, ImpUn, Sconto, InpNetto, RifIva, ImpIva, Totale, TRiga) VALUES (1, 'Consulenza', 2, 100, 10, 180, 1, 39.6, 219.6, 'ST');
                INSERT INTO Pagamenti (RifDoc, DataScad, Importo, ImpResiduo) VALUES (1, @p0, 219.6, 219.6)", New Date(Y, 1, 10), Y)
        Dim shown As Object = Nothing
        Ui.Run({Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem1")),
                Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                                Dim g = f.DettList.Controls.OfType(Of DataGridView).First()
                                                ' The grid shows the discount formatted with a
                                                ' percent sign, "10%".
                                                shown = g(g.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.HeaderText = "Sconto").Index, 0).Value
                                                Ui.Bar(f, "BarMng", "BtnEdit")
                                                Ui.Bar(f, "BarMng3", "BtnModItem")
                                            End Sub),
                Ui.OnForm(Of DocDetailsFRM)(Sub(d)
                                                ' New price 120: 2 × 120 = 240, less 10 % = 216, the
                                                ' net asserted below.
                                                Ui.Edit(d, "IMPU", 120)
                                                Ui.Bar(d, "BarMng", "BtnUpdate")
                                            End Sub),
                Ui.OnForm(Of FattMasterFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnSave"))}.Concat(CloseAll()).ToArray())
        Assert.Equal("10%", shown)
        Assert.Equal("120/10/216", Ui.Sql("SELECT ImpUn || '/' || Sconto || '/' || InpNetto FROM DocDettaglio"))
    End Sub

    ' An invoice of 300 with 100 paid and 122 credited by a note: the list's paid / credited amount and
    ' the print's "Residuo da pagare" count both.
    <Fact>
    Public Sub Fatture_paid_and_credited_in_the_list_and_the_print()
        Setup(contatori:=", ContFatt) VALUES (@p0, 1, 1")
        ' 300 in three instalments: 100 paid, 100 credited (residual 0), and 22 credited (residual
        ' 78).
        Ui.Sql("INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale, Cpag1, Cpag2, Cpag3, CodPag) VALUES (1, 1, 1, '1', @p0, @p1, 1, 300, 1, '21', 0, '1210');
                INSERT INTO Pagamenti (RifDoc, DataScad, Importo, FlgPagato, ImpPagato, ImpAccred, ImpResiduo) VALUES (1, @p0, 100, 1, 100, NULL, 0), (1, @p0, 100, 0, 0, 100, 0), (1, @p0, 100, 0, 0, 22, 78)", New Date(Y, 1, 10), Y)
        Dim pagato As Object = Nothing, stampa As String = Nothing
        Ui.Run({Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem1")),
                Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                                ' First row of the list's TotPag. It is expected to
                                                ' be 100 paid + 100 + 22 credited = 222.
                                                pagato = f.BandedGridView2.GetRowCellValue(0, "TotPag")
                                                Ui.Bar(f, "BarMng", "BtnPreview")
                                            End Sub),
                Ui.OnForm(Of PreviewFRM)(Sub(p)
                                             ' Text of the preview page. The regex expects the
                                             ' amount on the line after "Residuo da pagare",
                                             ' written with a decimal comma.
                                             stampa = Ui.PageText(p)
                                             p.Close()
                                         End Sub)}.Concat(CloseAll()).ToArray())
        Assert.Equal(222D, Convert.ToDecimal(pagato))
        Assert.Matches("Residuo da pagare\n[^\n]*78,00", stampa)
    End Sub

    Private Shared Function Accrediti() As String
        ' Amount/credited/residual per instalment in IDpag order, with "-" for NULL.
        Return CStr(Ui.Sql("SELECT group_concat(Importo || '/' || COALESCE(ImpAccred, '-') || '/' || COALESCE(ImpResiduo, '-'), ' ') FROM (SELECT * FROM Pagamenti ORDER BY IDpag)"))
    End Function

    ' An invoice's instalment ticked as paid (BtnPagam) is saved paid; ArcBtn opens the prime note,
    ' where the receipt is recorded as a bank entry.
    <Fact>
    Public Sub Fatture_paid_invoice_is_archived_in_the_prime_note()
        Setup(contatori:=", ContFatt) VALUES (@p0, 1, 1")
        ' Invoice of 244 paid at sight: one instalment of 244 with all of it still due.
        Ui.Sql("INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale, Cpag1, Cpag2, Cpag3, CodPag) VALUES (1, 1, 1, '1', @p0, @p1, 1, 244, 1, '00', 0, '1000');
                INSERT INTO DocDettaglio (RifDoc, DescRiga, Quant, ImpUn, InpNetto, RifIva, ImpIva, Totale, TRiga) VALUES (1, 'Consulenza', 2, 100, 200, 1, 44, 244, 'ST');
                INSERT INTO Pagamenti (RifDoc, DataScad, Importo, ImpResiduo) VALUES (1, @p0, 244, 244)", New Date(Y, 1, 10), Y)
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem1")),
               Ui.OnForm(Of FattMasterFRM)(Sub(f)
                                               Ui.Bar(f, "BarMng", "BtnPagam")
                                               Dim g = f.PagamList.Controls.OfType(Of DataGridView).First()
                                               ' Grid columns carry their DevExpress column in Tag,
                                               ' which finds the FlgPagato checkbox column.
                                               Dim c = g.Columns.Cast(Of DataGridViewColumn).First(Function(x) x.Tag Is f.BandedGridView3.Columns("FlgPagato")).Index
                                               g.CurrentCell = g(c, 0) : g.BeginEdit(False)
                                               CType(g(c, 0), IDataGridViewEditingCell).EditingCellFormattedValue = True
                                               ' The cell is put in edit, ticked, and then the
                                               ' protected OnCellContentClick is invoked through
                                               ' reflection, so CellContentClick is raised as a
                                               ' mouse click would.
                                               GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(c, 0)})
                                               Ui.Bar(f, "BarMng", "BtnSave")
                                               ' Saves the payment, then ArcBtn opens PrimeNoteFRM.
                                               Ui.Bar(f, "BarMng", "ArcBtn")
                                           End Sub),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(p)
                                              ' New entry in its own step. The entry is filled
                                              ' once PrimeNoteFRM is again on top.
                                              Ui.Bar(p, "BarMng", "BtnNew")
                                          End Sub),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(p)
                                              ' Destination "B" and type "E". The assert expects
                                              ' the 244 in ImpEBanca only, with the cash columns
                                              ' at 0.
                                              Ui.Edit(p, "DataPrNotaDateEdit", New Date(Y, 1, 31), "DestinazioneRadioGroup", "B", "TipoOpRadioGroup", "E", "Importo", 244, "DescrOpMemoEdit", "Incasso fattura 1")
                                              Ui.Bar(p, "BarMng", "BtnSave")
                                              p.Close()
                                          End Sub),
               Ui.OnForm(Of FattMasterFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("1/244/0", Ui.Sql("SELECT FlgPagato || '/' || ImpPagato || '/' || ImpResiduo FROM Pagamenti"))
        Assert.Equal(Y & "/244/0/0/244/0/Incasso fattura 1", Ui.Sql("SELECT AnnoPN || '/' || Importo || '/' || ImpECassa || '/' || ImUCassa || '/' || ImpEBanca || '/' || ImpUBanca || '/' || DescrOp FROM PrimaNota"))
    End Sub

    ' Instalments of a 100.00 invoice: cut to cents with the rest on the last, one a month from the
    ' first, moved to the month's end for "fine mese"; "data fattura" is due on the day.
    <Theory>
    <InlineData("31", True, 15, "1311 30/04=33.33/33.33 31/05=33.33/33.33 30/06=33.34/33.34")>
    <InlineData("05", True, 10, "1051 31/05=100/100")>
    <InlineData("21", False, 31, "1210 30/04=50/50 30/05=50/50")>
    <InlineData("10", False, 20, "1000 20/03=100/100")>
    Public Sub Payment_schedule_of_a_new_invoice(scad As String, fineMese As Boolean, giorno As Integer, expected As String)
        Setup()
        ' VAT id 2 is exempt, so the total stays 100. For "31": 100 / 3 is cut to 33.33, and the
        ' last takes 100 - 66.66 = 33.34, at month ends. For "21" from 31/03, the dates fall on
        ' 30/04 and 30/05. For "10", it is due on 20/03.
        Dim s = NewInvoice(New Date(Y, 3, giorno), scad, fineMese, {"Consulenza", 1, 100, 2})
        s.AddRange(CloseAll())
        Ui.Run(s.ToArray())
        Assert.Equal(expected, Ui.Sql("SELECT CodPag FROM DocTestata") & " " & Rate())
    End Sub

    ' Extra lines of CommonCalc from AnagDitta: cassa 4 % of 1000 = 40 with 22 % VAT 8.80; ritenuta
    ' 20 % of 100 % of (1000 + 40) = 208 for a client sostituto d'imposta; marca da bollo 2.00 on an
    ' exempt 100 over 77.47, and no ritenuta for a client who is not sostituto. The stored total takes
    ' the extra lines in.
    <Theory>
    <InlineData(", CassaPrev, CassaPrevPC, IvaCassaPrev, AliqCassaPrev, DescrCassaPrev, RitAcconto, RitAccPC, ImponRitAccPC, ImpPrevSoggettoRA, DescrRitAcc) VALUES (1, 'Studio Rossi', 1, 4, 1, 22, 'Cassa', 1, 20, 100, 1, 'Ritenuta'",
                1, 1000, 1, "Cassa=40+8.8=48.8 | Ritenuta=0+0=-208 / 1060.8")>
    <InlineData(", RitAcconto, RitAccPC, ImponRitAccPC, DescrRitAcc, MarcaBollo, MarcaBolloImp, ImpMinMarca, DesMarca) VALUES (1, 'Studio Rossi', 1, 20, 100, 'Ritenuta', 1, 2, 77.47, 'Bollo'",
                0, 100, 2, "Bollo=0+0=2 / 102")>
    Public Sub Extra_lines_of_the_company_parameters(ditta As String, sostituto As Integer, prezzo As Double, iva As Integer, expected As String)
        ' The company's extra columns go into AnagDitta, and sostituto becomes the client's
        ' RifTipo.
        Setup(ditta:=ditta, sostituto:=sostituto)
        ' Single instalment ("00") and one line of 1 × prezzo with the given VAT id.
        Dim s = NewInvoice(New Date(Y, 1, 10), "00", False, {"Consulenza", 1, prezzo, iva})
        s.AddRange(CloseAll())
        Ui.Run(s.ToArray())
        ' Only the extra lines (TRiga 'RT'). Case 1: 1000 + 220 VAT + 48.8 cassa - 208 ritenuta =
        ' 1060.8. Case 2: exempt 100 plus bollo 2 = 102, with no ritenuta line.
        Assert.Equal(expected, Ui.Sql("SELECT group_concat(DescRiga || '=' || InpNetto || '+' || ImpIva || '=' || Totale, ' | ') FROM DocDettaglio WHERE TRiga = 'RT'") & " / " & Ui.Sql("SELECT ImpTotale || '' FROM DocTestata"))
    End Sub

    <Runtime.InteropServices.DllImport("gdiplus.dll")>
    Private Shared Function GdipGetPostScriptGraphicsContext(file As String, w As Integer, h As Integer, dpiX As Double, dpiY As Double, ByRef g As IntPtr) As Integer
    End Function

    ' "Stampa" of the preview on the PostScript page in points that Mono gives a printer (made here
    ' without one): each text starts inside its box of the preview, at its font's size in points.
    <Fact>
    Public Sub Fatture_stampa_come_in_anteprima()
        Setup()
        Const NP = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Temp file for the PostScript output. Each box pairs a font size in points with the
        ' rectangle of a preview item.
        Dim ps = IO.Path.GetTempFileName(), boxes As New List(Of Tuple(Of Single, Drawing.RectangleF))
        Dim s = NewInvoice(New Date(Y, 1, 10), "21", False, {"Consulenza", 2, 100, 1}, {"Diritti", 1, 12.5, 2})
        s.Add(Ui.OnForm(Of FattMasterFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnPreview")))
        s.Add(Ui.OnForm(Of PreviewFRM)(Sub(p)
                                           ' First page of the preview's document source, read
                                           ' from its private Pages field.
                                           Dim pg = CType(p.DocView.DocumentSource.GetType().GetField("Pages", NP).GetValue(p.DocView.DocumentSource), IList)(0)
                                           ' Only items with a Font count. Each rectangle R is
                                           ' inflated by 1 on every side as a tolerance.
                                           boxes.AddRange(From it In CType(pg.GetType().GetField("Items").GetValue(pg), IEnumerable) Let f = TryCast(it.GetType().GetField("Font").GetValue(it), Drawing.Font)
                                                          Where f IsNot Nothing Select Tuple.Create(f.SizeInPoints, Drawing.RectangleF.Inflate(it.GetType().GetField("R").GetValue(it), 1, 1)))
                                           ' Print opens a dialog, which the next step waits for.
                                           Ui.Bar(p, "BarMng", "BtnPrint")
                                       End Sub))
        s.Add(Ui.When(Function() Ui.FileDialogForm() IsNot Nothing, Sub()
                                                                      Dim d = Ui.FileDialogForm(), h As IntPtr
                                                                      ' The dialog's private owner field holds the
                                                                      ' PrintDialog and, through it, the document to
                                                                      ' print.
                                                                      Dim doc = CType(d.GetType().GetField("owner", NP).GetValue(d), PrintDialog).Document
                                                                      ' A page of 595 × 842 points at 300 dpi.
                                                                      GdipGetPostScriptGraphicsContext(ps, 595, 842, 300, 300, h)
                                                                      Using g = Drawing.Graphics.FromHdc(h)
                                                                          ' OnPrintPage is called directly with a Graphics on
                                                                          ' the PostScript context, so the page is drawn into
                                                                          ' the file with no printer.
                                                                          GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", NP).Invoke(doc, {New Drawing.Printing.PrintPageEventArgs(g, Nothing, Nothing, doc.DefaultPageSettings)})
                                                                      End Using
                                                                      ' The dialog is cancelled after the page has been
                                                                      ' drawn.
                                                                      CType(d.CancelButton, Button).PerformClick()
                                                                  End Sub))
        s.Add(Ui.OnForm(Of PreviewFRM)(Sub(p) p.Close()))
        s.AddRange(CloseAll())
        Ui.Run(s.ToArray())
        ' cairo starts a text run as "size 0 0 -size x y Tm", in points
        Dim tm = Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(ps), "([\d.]+) 0 0 -[\d.]+ ([\d.]+) ([\d.]+) Tm").Cast(Of Text.RegularExpressions.Match).
            Select(Function(m) {1, 2, 3}.Select(Function(i) Single.Parse(m.Groups(i).Value, Globalization.CultureInfo.InvariantCulture)).ToArray()).ToList()
        ' The file is read before it is deleted.
        IO.File.Delete(ps)
        ' Guards against Assert.All passing with no text drawn at all.
        Assert.NotEmpty(tm)
        ' Each run gives size, x and y in points. Dividing by 0.72 turns points into hundredths of
        ' an inch (72 pt becomes 100), the units the preview boxes are compared in. Sizes must
        ' agree within 0.05.
        Assert.All(tm, Sub(t) Assert.True(boxes.Any(Function(b) Math.Abs(b.Item1 - t(0)) < 0.05 AndAlso b.Item2.Contains(t(1) / 0.72F, t(2) / 0.72F)), String.Join(" ", t)))
    End Sub
End Class
