Imports FACTURAprj

Public Class SearchTests
    ' Company, branch, clients Alfa (1) and Beta (2); invoices 1 (Alfa) and 2, 3, 4 (Beta) and a credit
    ' note of Beta. Instalments: 1 overdue and open, 2 overdue but paid, 3 open but not yet due,
    ' 4 overdue and partly open, the credit note overdue and open.
    Private Shared Sub Setup()
        Dim d = Date.Today
        Ui.FreshDb()
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi');
                INSERT INTO Sedi (CodSede, DescrSede) VALUES ('SE', 'Sede');
                INSERT INTO Contatori (AnnoCont, RIFsede, ContFatt, ContNoteCr) VALUES (@p0, 1, 4, 1);
                INSERT INTO Clienti (Descr1, RifTipo) VALUES ('Alfa Srl', 0), ('Beta Spa', 0);
                INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc, AnnoDoc, RifSede, ImpTotale) VALUES
                  (1, 1, 1, '1', @p1, @p0, 1, 100), (1, 2, 2, '2', @p1, @p0, 1, 100), (1, 2, 3, '3', @p1, @p0, 1, 100),
                  (1, 2, 4, '4', @p1, @p0, 1, 100), (3, 2, 1, '1', @p1, @p0, 1, -100);
                INSERT INTO Pagamenti (RifDoc, DataScad, Importo, FlgPagato, ImpPagato, ImpResiduo) VALUES
                  (1, @p2, 100, 0, 0, 100), (2, @p2, 100, 1, 100, 0), (3, @p3, 100, 0, 0, 100),
                  (4, @p2, 100, 0, 50, 50), (5, @p2, 100, 0, 0, 100)", d.Year, d, d.AddDays(-1), d.AddDays(1))
    End Sub

    ' The invoices list after a search dialog of the BtnFilter dropdown, searching for client Beta:
    ' "Filtro documenti" keeps Beta's invoices 2, 3, 4 (not its credit note); "Filtro pagamenti
    ' scaduti" keeps 4 alone (2 is paid, 3 not yet due, 1 is Alfa's).
    <Theory>
    <InlineData("StdSearch", GetType(FattSrc1FRM), "[RifCliente] = 2 AND TipoDoc =1", "2 3 4")>
    <InlineData("ScadSearch", GetType(FattSrc2Frm), "[RifCliente] = 2", "4")>
    Public Sub Search_dialogs_filter_the_invoices(item As String, dialog As Type, filter As String, shown As String)
        Setup()
        Dim applied As String = Nothing, list As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem1")),
               Ui.OnForm(Of FattMasterFRM)(Sub(f) CType(f.BarMng.Items("BtnFilter"), ToolStripDropDownItem).DropDownItems(item).PerformClick()),
               Ui.OnForm(dialog, Sub(s)
                                     Ui.Edit(s, "RifClienteLookUpEdit", 2)
                                     Ui.Bar(s, "BarMng2", "BtnApplyFilter")
                                     applied = CallByName(s, "FilterString", CallType.Get)
                                 End Sub),
               Ui.When(Function() Not Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType() Is dialog),
                       Sub()
                           Dim f = Ui.Open(Of FattMasterFRM)()
                           list = String.Join(" ", Enumerable.Range(0, f.BandedGridView2.DataRowCount).Select(Function(i) f.BandedGridView2.GetRowCellValue(i, "NrDocExt")))
                           Ui.Bar(f, "BarMng", "BtnFilterUndo")
                       End Sub),
               Ui.OnForm(Of FattMasterFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal(filter, applied)
        Assert.Equal(shown, list)
    End Sub

    ' The filter of a search reads the same each time it is asked for.
    <Fact>
    Public Sub Search_filter_reads_the_same_when_asked_again()
        Dim panel As New Panel, sh As New SearchHelper.SEARCHhlp
        panel.Controls.Add(New DevExpress.XtraEditors.TextEdit With {.Tag = "T#DescrOp", .Text = "Incasso"})
        sh(0) = panel
        Assert.Equal({"[DescrOp] = 'Incasso'", "[DescrOp] = 'Incasso'"}, {sh.DsFilter, sh.DsFilter})
    End Sub
End Class
