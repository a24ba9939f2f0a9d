Imports FACTURAprj
Imports DevExpress.XtraEditors

Public Class DocumentTests
    Private Shared ReadOnly Anno As Integer = Now.Year

    ''' <summary>Company, branch, this year's counters, a client, a VAT rate, a unit and a payment method.</summary>
    Private Shared Sub Setup()
        Ui.FreshDb()
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi');
                INSERT INTO Sedi (CodSede, DescrSede) VALUES ('SE', 'Sede');
                INSERT INTO Contatori (AnnoCont, RIFsede) VALUES (@p0, 1);
                INSERT INTO Clienti (Descr1, RifTipo) VALUES ('Alfa Srl', 0), ('Beta Spa', 0);
                INSERT INTO Iva (CodIva, DescrIva, AliqIva) VALUES ('22', 'Ordinaria', 22), ('E10', 'Esente art. 10', 0);
                INSERT INTO UnMisura (DesUm) VALUES ('ore');
                INSERT INTO TipoPagamento (CODpag, DESpag, CodRid) VALUES (1, 'Rimessa diretta', 'RD')", CStr(Anno))
    End Sub

    Private Shared Filter As String, Shown As Integer

    ''' <summary>Steps: the Prime Note search looks for the value given to its editor; the filter and the rows the list keeps are noted, the filter undone, the program closed.</summary>
    Private Shared Function Search(editor As String, typed As Object, Optional editor2 As String = Nothing, Optional typed2 As Object = Nothing) As Tuple(Of Func(Of Boolean), Action)()
        Return {Ui.OnForm(Of PrNotaSrcFRM)(Sub(s)
                                               Ui.Edit(s, editor, typed)
                                               If editor2 IsNot Nothing Then Ui.Edit(s, editor2, typed2)
                                               Ui.Bar(s, "BarMng", "BtnApplyFilter")
                                               Filter = s.FilterString
                                           End Sub),
                Ui.When(Function() Ui.Open(Of PrNotaSrcFRM)() Is Nothing, Sub()
                                                                              Dim f = Ui.Open(Of PrimeNoteFRM)()
                                                                              Shown = CType(f.DataList.DataSource, BindingSource).Count
                                                                              Ui.Bar(f, "BarMng", "BtnFilterUndo")
                                                                          End Sub),
                Ui.OnForm(Of PrimeNoteFRM)(Sub(f) f.Close()),
                Ui.OnForm(Of MainFRM)(Sub(m) m.Close())}
    End Function

    ' Prime Note: a bank payment of 150 lands in the outgoing bank column; the search for "Aff*" keeps it alone
    ' (the empty bank lookup of the search dialog adds no criterion).
    <Fact>
    Public Sub PrimeNote_new_movement_is_split_and_found_by_the_search()
        Setup()
        Ui.Sql("INSERT INTO PrimaNota (DataPrNota, AnnoPN, Destinazione, TipoOp, Importo, DescrOp) VALUES (@p0, @p1, 'C', 'E', 20, 'Incasso')", Now.Date, Anno)
        Ui.Run({Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem8")),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(f)
                                              Ui.Edit(f, "DataPrNotaDateEdit", Now.Date, "DestinazioneRadioGroup", "B", "TipoOpRadioGroup", "U", "Importo", 150D, "DescrOpMemoEdit", "Affitto")
                                              Ui.Bar(f, "BarMng", "BtnSave")
                                              Ui.Bar(f, "BarMng", "BtnFilter")
                                          End Sub)}.Concat(Search("DescrOpMemoEdit", "Aff*")).ToArray())
        Assert.Equal("B/U/0/0/0/150/" & Anno, Ui.Sql("SELECT Destinazione || '/' || TipoOp || '/' || ImpECassa || '/' || ImUCassa || '/' || ImpEBanca || '/' || ImpUBanca || '/' || AnnoPN FROM PrimaNota WHERE DescrOp = 'Affitto'"))
        Assert.Equal("[DescrOp] Like 'Aff%'", Filter)
        Assert.Equal(1, Shown)
    End Sub

    ' A search that keeps fewer rows than the selected one's position (details shown once): the list and
    ' the navigator show the rows found from the first, and "Elimina" deletes the row shown.
    <Fact>
    Public Sub PrimeNote_search_from_a_later_row_then_delete()
        Setup()
        For Each d In {"Incasso", "Cancelleria", "Affitto 1", "Affitto 2", "Affitto 3"}
            Ui.Sql("INSERT INTO PrimaNota (DataPrNota, AnnoPN, Destinazione, TipoOp, Importo, DescrOp) VALUES (@p0, @p1, 'B', 'U', 100, @p2)", Now.Date, Anno, d)
        Next
        Dim seen As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem8")),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(f)
                                              Ui.Bar(f, "BarMng", "BtnToggle") : Ui.Bar(f, "BarMng", "BtnToggle")
                                              Ui.Pick(f.DataList, 3)
                                              Ui.Bar(f, "BarMng", "BtnFilter")
                                          End Sub),
               Ui.OnForm(Of PrNotaSrcFRM)(Sub(s)
                                              Ui.Edit(s, "DescrOpMemoEdit", "Aff*")
                                              Ui.Bar(s, "BarMng", "BtnApplyFilter")
                                          End Sub),
               Ui.When(Function() Ui.Open(Of PrNotaSrcFRM)() Is Nothing, Sub()
                                                                             Dim f = Ui.Open(Of PrimeNoteFRM)()
                                                                             seen = f.DataList.Controls.OfType(Of DataGridView).First().RowCount & " " & f.DataNav.DisplayText & " " & CType(f.DataList.DataSource, BindingSource).Current("DescrOp")
                                                                             Ui.Bar(f, "BarMng", "BtnDel")
                                                                             f.Close()
                                                                         End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("3 Rec. 1 di 3 (FILTRATI) Affitto 1", seen)
        Assert.Equal("Incasso,Cancelleria,Affitto 2,Affitto 3", Ui.Sql("SELECT group_concat(DescrOp) FROM PrimaNota"))
    End Sub

    ' SEARCHhlp's filter string as the Prime Note search dialog builds it: "|" gives an OR of equalities,
    ' a leading "=" or "<" compares the text, "Movimenti CASSA" gives its value C; the list keeps the rows it matches,
    ' the OR only within its field.
    <Theory>
    <InlineData("DescrOpMemoEdit", "Incasso|Affitto", "([DescrOp]='Incasso' OR DescrOp='Affitto')", 2)>
    <InlineData("DescrOpMemoEdit", "Incasso|Affitto", "[Destinazione] = 'C' And ([DescrOp]='Incasso' OR DescrOp='Affitto')", 1, "RadioGroup1", "C")>
    <InlineData("DescrOpMemoEdit", "=Incasso", "[DescrOp]='Incasso'", 1)>
    <InlineData("DescrOpMemoEdit", "<B", "[DescrOp]<'B'", 1)>
    <InlineData("RadioGroup1", "C", "[Destinazione] = 'C'", 2)>
    Public Sub Search_operators_make_the_filter(editor As String, typed As String, expected As String, rows As Integer, Optional editor2 As String = Nothing, Optional typed2 As String = Nothing)
        Setup()
        Ui.Sql("INSERT INTO PrimaNota (DataPrNota, AnnoPN, Destinazione, TipoOp, Importo, DescrOp) VALUES (@p0, @p1, 'C', 'E', 20, 'Incasso'), (@p0, @p1, 'B', 'U', 150, 'Affitto'), (@p0, @p1, 'C', 'U', 5, 'Cancelleria')", Now.Date, Anno)
        Ui.Run({Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem8")),
               Ui.OnForm(Of PrimeNoteFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnFilter"))}.Concat(Search(editor, typed, editor2, typed2)).ToArray())
        Assert.Equal(expected, Filter)
        Assert.Equal(rows, Shown)
    End Sub
End Class
