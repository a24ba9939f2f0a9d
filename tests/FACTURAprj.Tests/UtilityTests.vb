Imports System.IO
Imports System.Reflection
Imports FACTURAprj
Imports DevExpress.XtraEditors

Partial Public Class Ui
    ''' <summary>
    ''' Covers public and non-public as well as instance and static members, so the reflection below
    ''' also reaches private fields and the protected OnLinkClicked.
    ''' </summary>
    Private Const Any As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>The text of every page the preview shows, one piece a line.</summary>
    Public Shared Function PageText(f As PreviewFRM) As String
        Dim rep = f.DocView.DocumentSource
        ' Pages is read as a field, public or not, from whatever object DocumentSource holds; each
        ' page's Items and each item's Text are then read as public fields.
        Dim pages = CType(rep.GetType().GetField("Pages", Any).GetValue(rep), IEnumerable)
        ' The query flattens the pages in order, then the items within each page, and joins every
        ' Text with a line feed; a null Text adds an empty line.
        Return String.Join(vbLf, From p In pages, it In CType(p.GetType().GetField("Items").GetValue(p), IEnumerable)
                                 Select CStr(it.GetType().GetField("Text").GetValue(it)))
    End Function

    ''' <summary>Clicks a link of a LinkLabel, as the mouse does.</summary>
    Public Shared Sub Link(l As LinkLabel)
        ' Calling the protected handler with the label's first link raises LinkClicked as a real
        ' click would; a label without links makes Links(0) throw.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Any).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ''' <summary>The open drop-down menu (as a DropDownButton shows it), if any.</summary>
    Public Shared Function Menu() As ToolStripDropDown
        ' The static toolstrips field holds weak references, so a target may already be collected
        ' (Nothing) or may not be a drop-down; TryCast turns both cases into Nothing.
        Dim all = CType(GetType(ToolStripManager).GetField("toolstrips", Any).GetValue(Nothing), List(Of WeakReference))
        ' The last visible drop-down in the list is taken as the open menu; the result is Nothing
        ' while no menu is shown, which is what the When conditions poll for.
        Return all.Select(Function(w) TryCast(w.Target, ToolStripDropDown)).LastOrDefault(Function(d) d IsNot Nothing AndAlso d.Visible)
    End Function

    ''' <summary>Mono's open file dialog, a form of its own, if one is open.</summary>
    Public Shared Function FileDialogForm() As Form
        ' The dialog is told apart by shape alone: visible, with an AcceptButton, in the
        ' System.Windows.Forms namespace and not a message box, so the program's own forms never
        ' match.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.AcceptButton IsNot Nothing AndAlso f.GetType().Name <> "MessageBoxForm" AndAlso f.GetType().Namespace = "System.Windows.Forms")
    End Function

    ''' <summary>Types a path into the file dialog and presses its Open button.</summary>
    Public Shared Sub ChooseFile(dlg As Form, file As String)
        ' The first editable (DropDown style) combo box is the file name box; First throws if the
        ' dialog has none.
        AllControls(dlg).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        CType(dlg.AcceptButton, Button).PerformClick()
    End Sub
End Class

Public Class UtilityTests
    ''' <summary>
    ''' Every test starts from a fresh database with one company and one client; the SQL in the
    ''' tests refers to that client as 1.
    ''' </summary>
    Private Shared Sub Company()
        Ui.FreshDb()
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi')")
        Ui.Sql("INSERT INTO Clienti (Descr1, Descr2, Email) VALUES ('Verdi', 'Anna', 'anna@verdi.it')")
    End Sub

    ''' <summary>
    ''' Shared between the Anteprima step and the asserts, so each preview opened overwrites the
    ''' text kept by the previous one.
    ''' </summary>
    Private Shared Txt As String

    ''' <summary>A step: once the preview opens, keep its text and close it.</summary>
    Private Shared Function Anteprima() As Tuple(Of Func(Of Boolean), Action)
        Return Ui.OnForm(Of PreviewFRM)(Sub(p)
                                            Txt = Ui.PageText(p)
                                            p.Close()
                                        End Sub)
    End Function

    ''' <summary>Opens Stampe, acts on it, then closes it and the program.</summary>
    Private Shared Sub Stampe(scheda As Integer, ParamArray steps() As Tuple(Of Func(Of Boolean), Action))
        ' The step list handed to Ui.Run is ordered: open the Rep tile, select backstage tab
        ' scheda, then the caller's steps, then close SelRepFRM and the main form.
        Ui.Run({Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "Rep")),
                Ui.OnForm(Of SelRepFRM)(Sub(f) Ui.Ctl(Of DevExpress.XtraBars.Ribbon.BackstageViewControl)(f, "BackstageViewControl1").SelectedTabIndex = scheda)}.Concat(steps).Concat(
               {Ui.OnForm(Of SelRepFRM)(Sub(f) f.Close()), Ui.OnForm(Of MainFRM)(Sub(m) m.Close())}).ToArray())
    End Sub

    <Theory>
    <InlineData(1, "DocTestata")>
    <InlineData(5, "RfisTestata")>
    Public Sub Stampe_documenti_del_periodo_e_periodo_vuoto(tipo As Integer, tabella As String)
        Company()
        ' The table name comes only from the InlineData; this row has the tested type and must
        ' appear in the print.
        Ui.Sql("INSERT INTO " & tabella & " (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc) VALUES (@p0, 1, 7, '7/A', @p1)", tipo, Today)
        ' A row of type 4 on the same day; it must stay out of the print, which shows that the
        ' filter is on type and not on date alone.
        Ui.Sql("INSERT INTO " & tabella & " (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc) VALUES (4, 1, 8, '8/P', @p0)", Today)
        ' The first print uses the form's default period; the asserts require that this period
        ' includes today's row 7/A.
        Stampe(0, Ui.OnForm(Of SelRepFRM)(Sub(f)
                                           Ui.Ctl(Of RadioGroup)(f, "RadioGroup1").EditValue = CShort(tipo)
                                           Ui.Press(f, "FattBtn")
                                       End Sub),
               Anteprima(),
               Ui.OnForm(Of SelRepFRM)(Sub(f)
                                           ' From nine days ago to yesterday, so neither of
                                           ' today's rows falls in the period.
                                           Ui.Ctl(Of DateEdit)(f, "DataIn").EditValue = Today.AddDays(-9)
                                           Ui.Ctl(Of DateEdit)(f, "DataFi").EditValue = Today.AddDays(-1)
                                           Ui.Press(f, "FattBtn")
                                       End Sub),
               Ui.AfterMessage(1, Sub() Return))
        Assert.Contains("7/A", Txt)
        Assert.Contains("Verdi Anna", Txt)
        Assert.DoesNotContain("8/P", Txt)
        ' Exactly one message is raised, and only by the second, empty print.
        Assert.Equal({"Nulla da stampare"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub Stampe_prime_note_di_cassa()
        Company()
        Ui.Sql("INSERT INTO PrimaNota (DataPrNota, Destinazione, DescrOp, ImpECassa) VALUES (@p0, 'C', 'Incasso contanti', 150)", Today)
        ' A bank row, 'B', next to the cash row 'C'; choosing "C" below must leave it out.
        Ui.Sql("INSERT INTO PrimaNota (DataPrNota, Destinazione, DescrOp, ImpEBanca) VALUES (@p0, 'B', 'Bonifico', 90)", Today)
        Stampe(1, Ui.OnForm(Of SelRepFRM)(Sub(f)
                                           Ui.Ctl(Of RadioGroup)(f, "SelTipoNota").EditValue = "C"
                                           Ui.Press(f, "PrNoteBtn")
                                       End Sub),
               Anteprima())
        Assert.Contains("Incasso contanti", Txt)
        ' The amount prints with a decimal comma, as in Italian formatting.
        Assert.Contains("150,00", Txt)
        Assert.DoesNotContain("Bonifico", Txt)
    End Sub

    <Fact>
    Public Sub Stampe_scadenzario_divide_i_residui_per_fasce()
        Company()
        ' On a fresh database this is document 1, the RifDoc of the instalments below.
        Ui.Sql("INSERT INTO DocTestata (TipoDoc, RifCliente, NrDoc, NrDocExt, DataDoc) VALUES (1, 1, 3, '3/F', @p0)", Today.AddDays(-40))
        ' scaduta da 10 giorni, tra 45 giorni (31 - 60), tra 120 giorni (oltre), gia' pagata
        For Each r In {({-10, 40.5}), ({45, 100}), ({120, 7}), ({5, 0})}
            ' Each instalment is entered with its residual equal to its amount; the last one has
            ' residual 0, as if already paid.
            Ui.Sql("INSERT INTO Pagamenti (RifDoc, DataScad, Importo, ImpResiduo) VALUES (1, @p0, @p1, @p1)", Today.AddDays(r(0)), r(1))
        Next
        Stampe(2, Ui.OnForm(Of SelRepFRM)(Sub(f) Ui.Press(f, "btnScad")),
               Anteprima())
        Assert.Contains("Verdi Anna", Txt)
        Assert.Contains("3/F", Txt)
        ' Three rows are expected: 40.5 overdue in RS, 100 in R2 (due in 45 days) and 7 in R5 (due
        ' in 120 days); the paid instalment adds no row. The ORDER BY fixes the order of the rows
        ' in the concatenation.
        Assert.Equal("40.5|0|0|0|0|0;0|0|100|0|0|0;0|0|0|0|0|7", Ui.Sql("SELECT group_concat(RS||'|'||R1||'|'||R2||'|'||R3||'|'||R4||'|'||R5, ';') FROM (SELECT * FROM Scadenzario ORDER BY C3, RS DESC, R2 DESC)"))
    End Sub

    ' The preview opens on the whole page: a zoom button enlarges it, the next one brings it back.
    <Fact>
    Public Sub Stampe_elenco_clienti_in_anteprima_esportato_in_PDF()
        Company()
        Dim zoom As New List(Of Single)
        ' The export name depends on today's date; deleting the file first keeps a file left by an
        ' earlier run from passing the check.
        Dim pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "CLIENTI del " & Format(Now, "dd-MM-yyyy") & ".pdf")
        File.Delete(pdf)
        Stampe(3, Ui.OnForm(Of SelRepFRM)(Sub(f) Ui.Tile(f, "TileItem2")),
               Ui.OnForm(Of PreviewFRM)(Sub(p)
                                            Txt = Ui.PageText(p)
                                            ' Three readings: on opening, after zoom in, after
                                            ' zoom out.
                                            zoom.Add(p.DocView.Zoom) : Ui.Bar(p, "BarMng", "BtnZoomIn") : zoom.Add(p.DocView.Zoom) : Ui.Bar(p, "BarMng", "BtnZoomOut") : zoom.Add(p.DocView.Zoom)
                                            Ui.Bar(p, "BarMng", "BtnExport")
                                            p.Close()
                                        End Sub))
        Assert.Contains("anna@verdi.it", Txt)
        ' On failure the message lists the three readings.
        Assert.True(zoom(1) > zoom(0) AndAlso zoom(2) = zoom(0), String.Join(" ", zoom))
        Dim doc = PdfSharp.Pdf.IO.PdfReader.Open(pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
        ' The raw content stream is decoded one byte per character (code page 28591), so the text
        ' operators in it can be searched as strings.
        Dim content = Text.Encoding.GetEncoding(28591).GetString(doc.Pages(0).Contents.CreateSingleContent().Stream.UnfilteredValue)
        Assert.Contains("ELENCO CLIENTI", content)
        Assert.Contains("anna@verdi.it", content)
        File.Delete(pdf)
    End Sub

    ' The copy is restored on a database left without company and clients (the tile opens without a company).
    <Fact>
    Public Sub Backup_di_default_e_ripristino_della_copia()
        Company()
        Dim db = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        ' The copy is expected in DB_BACKUP next to the database, in a folder named after today's
        ' date; any older copy is removed first.
        Dim copia = Path.Combine(Path.GetDirectoryName(db), "DB_BACKUP", "Copia Db del " & Format(Today, "dd_MM_yyyy"), Path.GetFileName(db))
        If File.Exists(copia) Then File.Delete(copia)
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "BkRest")),
               Ui.OnForm(Of BkRstFrm)(Sub(f) Ui.Press(f, "DropDownButton1")),
               Ui.When(Function() Ui.Menu() IsNot Nothing, Sub() Ui.Menu().Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "Nella posizione di default").PerformClick()),
               Ui.AfterMessage(1, Sub()
                                      ' Emptying both tables after the save makes the restore
                                      ' observable: only a restored file brings the rows back.
                                      Ui.Sql("DELETE FROM Clienti; DELETE FROM AnagDitta")
                                      Ui.Open(Of BkRstFrm).Close()
                                  End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "BkRest")),
               Ui.OnForm(Of BkRstFrm)(Sub(f) Ui.Press(f, "DropDownButton2")),
               Ui.When(Function() Ui.Menu() IsNot Nothing, Sub() Ui.Menu().Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "Dalla posizione di default").PerformClick()),
               Ui.When(Function() Ui.FileDialogForm() IsNot Nothing, Sub() Ui.ChooseFile(Ui.FileDialogForm(), copia)),
               Ui.AfterMessage(2, Sub() Ui.Open(Of BkRstFrm).Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal({"Salvataggio effettuato correttamente", "Ripristino effettuato correttamente"}, Ui.Messages)
        ' Pooled connections may still hold the database file from before the restore; clearing
        ' the pools makes the next query open the restored file.
        Data.SQLite.SQLiteConnection.ClearAllPools()
        ' Each table holds one row after the restore, so the cross join returns exactly one value.
        Assert.Equal("Verdi/Studio Rossi", Ui.Sql("SELECT Descr1 || '/' || DescrAz1 FROM Clienti, AnagDitta"))
    End Sub

    <Fact>
    Public Sub Registrazione_senza_file_licenza_lo_segnala_e_chiude()
        Company()
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Link(m.LinkLabel1)),
               Ui.When(Function() Ui.Messages.Count = 1 AndAlso Ui.Open(Of REGfrm)() Is Nothing, Sub() Ui.Open(Of MainFRM).Close()))
        Assert.Equal({"Errore lettura file licenza o file licenza mancante"}, Ui.Messages)
        ' A failed registration leaves documents locked.
        Assert.True(GlobalVar.DocLock)
    End Sub

    <Theory>
    <InlineData("<update><version>{0}</version></update>", "Il software è aggiornato.")>
    <InlineData("<update><version>9.9.9.9</version></update>", "È disponibile la versione 9.9.9.9 del software.")>
    <InlineData(Nothing, "Connessione Internet non disponibile.")>
    <InlineData("<update><version>1.0", "Errore durante lo scaricamento del file di aggiornamento.")>
    Public Sub Aggiornamento_software(manifest As String, atteso As String)
        Company()
        ' il manifesto all'indirizzo predefinito: update.xml nella cartella del programma (assente = irraggiungibile)
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update.xml")
        IO.File.Delete(file)
        ' {0} becomes the program's own version, so the manifest reports the current release;
        ' strings without {0} are written unchanged, and with Nothing no file is written, so the
        ' check finds no manifest.
        If manifest IsNot Nothing Then IO.File.WriteAllText(file, String.Format(manifest, GetType(MainFRM).Assembly.GetName().Version))
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Link(m.LinkLabel2)),
               Ui.AfterMessage(1, Sub() Ui.Open(Of MainFRM).Close()))
        Assert.Single(Ui.Messages)
        ' StartsWith lets the message carry more text after the expected sentence.
        Assert.StartsWith(atteso, Ui.Messages(0))
    End Sub
End Class
