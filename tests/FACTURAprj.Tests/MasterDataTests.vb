Imports FACTURAprj
Imports DevExpress.XtraEditors
Imports System.Drawing

Partial Public Class Ui
    ''' <summary>Clicks a DevExpress button of a form, as the mouse does.</summary>
    Public Shared Sub Press(form As Control, name As String)
        ' Ctl finds the control by name, and the first WinForms Button among its children is
        ' clicked. PerformClick raises Click the way a mouse click does. First() throws when the
        ' control hosts no Button.
        Ctl(Of Control)(form, name).Controls.OfType(Of Button).First().PerformClick()
    End Sub

    ''' <summary>Clicks a row of a grid's list, as the mouse does.</summary>
    Public Shared Sub Pick(grid As Control, row As Integer)
        ' Only DataGridView children are searched, so a grid control that hosts none makes First()
        ' throw.
        Dim g = grid.Controls.OfType(Of DataGridView).First()
        ' The current column is kept and only the row changes, so the move raises the same
        ' selection change a click on that row would. It throws if the grid has no current cell,
        ' or if row is outside 0 to RowCount - 1.
        g.CurrentCell = g(g.CurrentCell.ColumnIndex, row)
    End Sub

    ''' <summary>Types text into a control's window through the message loop, as keys arrive (Mono's WM_CHAR).</summary>
    Public Shared Sub Type(c As Control, text As String)
        ' The message enum is internal to the WinForms assembly, so it is reached by its full name
        ' through reflection.
        Dim m = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
        ' Passing the exact parameter types picks the non-public static PostMessage overload that
        ' takes (IntPtr, Msg, IntPtr, IntPtr).
        Dim post = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(IntPtr), m, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        For Each ch In text
            ' One message is posted per UTF-16 unit, with AscW of the character as wParam. The
            ' messages only queue here, so the text reaches the control once the message loop
            ' runs, after Type has returned. Any check on the result must therefore be made in a
            ' later step.
            post.Invoke(Nothing, {c.Handle, [Enum].ToObject(m, &H102), New IntPtr(AscW(ch)), IntPtr.Zero})
        Next
    End Sub

    ''' <summary>Types values into editors: name, value, name, value...</summary>
    Public Shared Sub Edit(form As Control, ParamArray pairs() As Object)
        ' Pairs are read two at a time and assigned in the order given, which matters when one
        ' editor's value feeds another. An odd count throws IndexOutOfRangeException on the last
        ' pairs(i + 1).
        For i = 0 To pairs.Length - 1 Step 2
            ' EditValue is set directly, so no key events fire. Ctl must find a BaseEdit under
            ' that name.
            Ctl(Of BaseEdit)(form, CStr(pairs(i))).EditValue = pairs(i + 1)
        Next
    End Sub

    ''' <summary>A step: once a form of the given type is the topmost window, do the action on it.</summary>
    Public Shared Function OnForm(t As Type, act As Action(Of Form)) As Tuple(Of Func(Of Boolean), Action)
        ' The form is looked up only when the action runs, not when the step is built. GetType()
        ' Is t means exact types only, so a subclass of t never matches. Among visible forms of
        ' that type, the last one in OpenForms is taken.
        Dim find = Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.GetType() Is t)
        ' The step's guard is true only while Ui.Top() is exactly of type t. The action then
        ' receives the form that find returns at that moment.
        Return Tuple.Create(Of Func(Of Boolean), Action)(Function() Ui.Top() IsNot Nothing AndAlso Ui.Top().GetType() Is t, Sub() act(find()))
    End Function
End Class

''' <summary>
''' Each test rebuilds the database and drives the application through Ui.Run steps. Each step pairs
''' a guard on the topmost form with an action. The test then reads the result back with SQL.
''' </summary>
Public Class MasterDataTests
    ''' <summary>
    ''' Gives a fresh database with a single AnagDitta row.
    ''' Anagrafica_new_company_with_its_logo_is_saved calls FreshDb alone because it creates that
    ''' row itself.
    ''' </summary>
    Private Shared Sub Company()
        Ui.FreshDb()
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi')")
    End Sub

    <Fact>
    Public Sub Banche_new_bank_is_saved()
        Company()
        ' The steps run in order: the tile opens BancheFRM, New, the ABI code and name, Save, then
        ' both forms are closed. Each step waits until its own form is topmost.
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem12")),
               Ui.OnForm(Of BancheFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of BancheFRM)(Sub(f)
                                           Ui.Ctl(Of TextEdit)(f, "TextEdit1").EditValue = "03069"
                                           Ui.Ctl(Of TextEdit)(f, "TextEdit3").EditValue = "Banca Intesa"
                                           Ui.Bar(f, "BarMng", "BtnSave")
                                       End Sub),
               Ui.OnForm(Of BancheFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' The row is read back by the code typed into TextEdit1, so a save under another key fails
        ' here.
        Assert.Equal("Banca Intesa", Ui.Sql("SELECT DesBanca FROM Banche WHERE CodABI = '03069'"))
    End Sub

    ' I.V.A., Voci documento (with a unit and a VAT rate to choose), Metodi di pagamento, Unità di misura, Sedi: a new record typed in and saved.
    <Theory>
    <InlineData("TileItem5", GetType(IvaFRM), "SELECT group_concat(CodIva || '/' || DescrIva || '/' || AliqIva) FROM Iva", "22/Ordinaria/22.0,10/Ridotta/10.0",
                "CodIvaTextEdit", "10", "DescrIvaTextEdit", "Ridotta", "AliqIvaSpinEdit", 10)>
    <InlineData("TileItem6", GetType(VociDocFRM), "SELECT DescrPrest || '/' || DefPrezzo || '/' || Segno || '/' || DesUm || '/' || DescrIva FROM Prestazioni JOIN UnMisura ON IDum = RifUm JOIN Iva ON IDiva = DefIvaRif",
                "Sconto/12.5/-/ore/Ordinaria", "DescrPrestMemoEdit", "Sconto", "DefPrezzoSpinEdit", 12.5, "RadioGroup1", "-", "RifUmLookUpEdit", 1, "DefIvaRifLookUpEdit", 1)>
    <InlineData("TileItem9", GetType(TipipagFRM), "SELECT CODpag || '/' || DESpag || '/' || CodRid FROM TipoPagamento", "3/Bonifico/BB",
                "CODpagSpinEdit", 3, "DESpagTextEdit", "Bonifico", "CodRidTextEdit", "BB")>
    <InlineData("TileItem15", GetType(UnMisFRM), "SELECT group_concat(DesUm) FROM UnMisura", "ore,kg",
                "DesUmTextEdit", "kg")>
    <InlineData("TileItem7", GetType(SediFRM), "SELECT CodSede || '/' || DescrSede FROM Sedi", "MI/Milano centro",
                "CodSedeTextEdit", "MI", "TextEdit3", "Milano centro")>
    Public Sub Archive_new_record_is_saved(tile As String, form As Type, check As String, expected As String, ParamArray values() As Object)
        Company()
        ' One unit and one VAT rate are stored first, with ids 1 and 1, so VociDocFRM's lookups
        ' have a row to choose. They also show in the expected strings. For example, IvaFRM
        ' expects "22/Ordinaria/22.0" before the new "10/Ridotta/10.0", and UnMisFRM expects
        ' "ore,kg".
        Ui.Sql("INSERT INTO UnMisura (DesUm) VALUES ('ore'); INSERT INTO Iva (CodIva, DescrIva, AliqIva) VALUES ('22', 'Ordinaria', 22)")
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, tile)),
               Ui.OnForm(form, Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(form, Sub(f)
                                   ' The InlineData tail after the expected string arrives here as
                                   ' the name, value list.
                                   Ui.Edit(f, values)
                                   Ui.Bar(f, "BarMng", "BtnSave")
                               End Sub),
               Ui.OnForm(form, Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' check and expected come from the same InlineData row, so each form is judged by its own
        ' table.
        Assert.Equal(expected, Ui.Sql(check))
    End Sub
    <Fact>
    Public Sub Clienti_new_client_and_its_contact_are_saved()
        Company()
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem16")),
               Ui.OnForm(Of ClientiFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of ClientiFRM)(Sub(f)
                                            ' PIVA and CodFis both get the same 11-digit value.
                                            Ui.Edit(f, "RifTipoRadioGroup", True, "Descr1TextEdit", "Alfa Srl", "PIVATextEdit", "01234567890", "CodFisText", "01234567890")
                                            Ui.Bar(f, "BarMng", "BtnSave")
                                            ' The contact form is opened from the client just
                                            ' saved, so the contact should be tied to it.
                                            Ui.Bar(f, "BarMng", "BtnContatti")
                                        End Sub),
               Ui.OnForm(Of ContattiCliFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of ContattiCliFRM)(Sub(f)
                                                Ui.Edit(f, "NomRefTextEdit", "Anna Verdi", "TelRefTextEdit", "02 123456")
                                                Ui.Bar(f, "BarMng", "BtnSave")
                                                ' Closing the contacts form in this same step makes
                                                ' ClientiFRM topmost again, which lets the next
                                                ' step's guard pass.
                                                f.Close()
                                            End Sub),
               Ui.OnForm(Of ClientiFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' The JOIN on RifCli = IDCliente returns a row only if the contact was stored against the
        ' new client's id.
        Assert.Equal("Alfa Srl/01234567890/Anna Verdi/02 123456", Ui.Sql("SELECT Descr1 || '/' || PIVA || '/' || NomRef || '/' || TelRef FROM Clienti JOIN ContattiCli ON RifCli = IDCliente"))
    End Sub

    ' Codes worked out by hand: consonants, vowels, X; the name's 1st, 3rd and 4th consonant when it has
    ' more than three; month letter; day + 40 for women; town or state code; check letter over odd/even places.
    ' A birth date changed afterwards clears the code.
    <Theory>
    <InlineData("Rossi", "Mario", "1980-01-01", "M", 0, "058091", "RSSMRA80A01H501U")>
    <InlineData("D'Angelo", "Luca", "1990-12-10", "M", 0, "015146", "DNGLCU90T10F205B")>
    <InlineData("Müller", "Francesca", "1975-03-15", "F", 1, 5, "MLLFNC75C55Z112G")>
    Public Sub Codice_fiscale_of_a_client_born_in_Italy_or_abroad(cognome As String, nome As String, nato As String, sesso As String, estero As Integer, luogo As Object, expected As String)
        Company()
        ' Declared outside the lambdas so the value built inside the step is still readable by the
        ' assertion after Ui.Run.
        Dim cf As Object = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem16")),
               Ui.OnForm(Of ClientiFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of ClientiFRM)(Sub(f)
                                            ' StatoNasc 0 sends the birthplace to LookUpEdit1 as a
                                            ' comune code string, and 1 sends it to LookUpEdit2 as
                                            ' a numeric state id. For example, Müller Francesca,
                                            ' born 15 March 1975, F, gives MLL, then FNC (the 1st,
                                            ' 3rd and 4th of F,R,N,C,S,C), then 75, C, and 15 + 40
                                            ' = 55.
                                            Ui.Edit(f, "Descr1TextEdit", cognome, "Descr2TextEdit", nome, "BrthDate", Date.Parse(nato, Globalization.CultureInfo.InvariantCulture),
                                                    "SexRadioGroup", sesso, "StatoNasc", CShort(estero), If(estero = 0, "LookUpEdit1", "LookUpEdit2"), luogo)
                                            Ui.Press(f, "btnCfis")
                                            ' The computed code is taken before the birth date
                                            ' changes.
                                            cf = Ui.Ctl(Of TextEdit)(f, "CodFisText").EditValue
                                            Ui.Edit(f, "BrthDate", Date.Today)
                                            ' Text is read after BrthDate is set to today, so the
                                            ' expected value ends in "/" with nothing after it. An
                                            ' example is "RSSMRA80A01H501U/".
                                            cf &= "/" & Ui.Ctl(Of TextEdit)(f, "CodFisText").Text
                                            ' The form leaves edit mode through Undo rather than
                                            ' Save before it is closed.
                                            Ui.Bar(f, "BarMng", "BtnUndo")
                                            f.Close()
                                        End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal(expected & "/", cf)
    End Sub

    ' Browsing (Bianchi found by typing "bi" in the list), editing, a warning and a delete leave every client's
    ' codice fiscale and birthplace as stored.
    <Fact>
    Public Sub Clienti_stored_clients_keep_their_data_through_edit_warning_and_delete()
        Company()
        ' There are three clients: a firm (RifTipo 1) with both CodFis and PIVA, Bianchi born at a
        ' comune (LuogoNasc 0, ComuneNasc), and Verdi born abroad (LuogoNasc 1, StatoEstNasc 5).
        ' The two birth dates are passed after the SQL text for @p0 and @p1.
        Ui.Sql("INSERT INTO Clienti (Descr1, Descr2, RifTipo, CodFis, PIVA) VALUES ('Alfa Costruzioni', 'SpA', 1, '01234567890', '01234567890');
                INSERT INTO Clienti (Descr1, Descr2, RifTipo, Sex, BirthDate, LuogoNasc, ComuneNasc, CodFis) VALUES ('Bianchi', 'Giulia', 0, 'F', @p0, 0, '015146', 'BNCGLI85L55F205B');
                INSERT INTO Clienti (Descr1, Descr2, RifTipo, Sex, BirthDate, LuogoNasc, StatoEstNasc, CodFis) VALUES ('Verdi', 'Luca', 0, 'M', @p1, 1, 5, 'VRDLCU70A01Z112X')", New Date(1985, 7, 15), New Date(1970, 1, 1))
        Dim shown As String = Nothing, typed As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem16")),
               Ui.OnForm(Of ClientiFRM)(Sub(f) Ui.Type(f.DataList.Controls.OfType(Of DataGridView).First(), "bi")),
               Ui.OnForm(Of ClientiFRM)(Sub(f)
                                            ' The stored code and the lookup's shown comune are
                                            ' captured before any edit.
                                            shown = Ui.Ctl(Of TextEdit)(f, "CodFisText").Text & "/" & Ui.Ctl(Of TextEdit)(f, "LookUpEdit1").Text
                                            Ui.Bar(f, "BarMng", "BtnEdit")
                                            Ui.Edit(f, "IndirizzoTextEdit", "Via Roma 1")
                                            Ui.Bar(f, "BarMng", "BtnSave")
                                            ' BtnToggle goes back to the list, and row 0 is then
                                            ' made current as a click would.
                                            Ui.Bar(f, "BarMng", "BtnToggle") : Ui.Pick(f.DataList, 0)
                                            Ui.Bar(f, "BarMng", "BtnEdit")
                                            ' Clearing PIVA on the firm and saving gives the first
                                            ' expected message, the warning. The typed code is
                                            ' still in the editor afterwards, as typed shows.
                                            Ui.Edit(f, "PIVATextEdit", "", "CodFisText", "09876543210")
                                            Ui.Bar(f, "BarMng", "BtnSave")
                                            typed = Ui.Ctl(Of TextEdit)(f, "CodFisText").Text
                                            ' After the refused save, Undo leaves the firm's
                                            ' stored CodFis as 01234567890, which the final query
                                            ' shows.
                                            Ui.Bar(f, "BarMng", "BtnUndo")
                                            Ui.Bar(f, "BarMng", "BtnToggle") : Ui.Pick(f.DataList, 2)
                                            ' Row 2 is deleted after the confirmation question.
                                            ' Verdi is missing from the final query while Alfa and
                                            ' Bianchi remain.
                                            Ui.Bar(f, "BarMng", "BtnDel")
                                            f.Close()
                                        End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' The four values are compared as one array, so a failure shows all of them together.
        ' Bianchi keeps "Via Roma 1" from the first, successful save.
        Assert.Equal({"BNCGLI85L55F205B/Milano", "09876543210", "Occorre inserire la partita IVA e il codice fiscale del cliente.|Confermi l'eliminazione di questo record ?",
                      "Alfa Costruzioni/01234567890/01234567890/-/-|Bianchi/BNCGLI85L55F205B/-/015146/Via Roma 1"},
                     {shown, typed, String.Join("|", Ui.Messages), Ui.Sql("SELECT group_concat(Descr1 || '/' || COALESCE(CodFis, '-') || '/' || COALESCE(PIVA, '-') || '/' || COALESCE(ComuneNasc, '-') || '/' || COALESCE(Indirizzo, '-'), '|') FROM (SELECT * FROM Clienti ORDER BY Descr1)")})
    End Sub

    ' A Comune chosen from its drop-down list fills CAP and province; what is typed next lands in the editor clicked.
    <Fact>
    Public Sub Clienti_typing_after_choosing_a_comune()
        Company()
        Dim typed As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem16")),
               Ui.OnForm(Of ClientiFRM)(Sub(f)
                                            Ui.Bar(f, "BarMng", "BtnNew")
                                            ' Pressing the lookup's button is expected to open a
                                            ' drop-down that Ui.Menu then returns.
                                            Ui.Press(f, "RifComuneLookUpEdit")
                                        End Sub),
               Ui.When(Function() Ui.Menu() IsNot Nothing, Sub()
                                                              ' The drop-down's first item hosts a ListView. The
                                                              ' casts throw if it holds anything else.
                                                              Dim lv = CType(CType(Ui.Menu().Items(0), ToolStripControlHost).Control, ListView)
                                                              lv.Items(0).Selected = True
                                                              ' OnClick is protected on Control, so it is invoked
                                                              ' through reflection to raise Click on the selected
                                                              ' item as a mouse click would.
                                                              GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
                                                              ' The real TextBox inside the DevExpress editor is
                                                              ' needed, because the posted characters go to a
                                                              ' window handle.
                                                              Dim box = Ui.Ctl(Of TextEdit)(Ui.Open(Of ClientiFRM)(), "IndirizzoTextEdit").Controls.OfType(Of TextBox).First()
                                                              box.Focus()
                                                              ' The characters are queued, so the next step reads
                                                              ' the editor only after the message loop has
                                                              ' delivered them.
                                                              Ui.Type(box, "Via Roma")
                                                          End Sub),
               Ui.OnForm(Of ClientiFRM)(Sub(f)
                                            typed = Ui.Ctl(Of TextEdit)(f, "IndirizzoTextEdit").Text & "/" & Ui.Ctl(Of TextEdit)(f, "CAPAzTextEdit").Text
                                            Ui.Bar(f, "BarMng", "BtnUndo")
                                            f.Close()
                                        End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' Item 0 is taken to be the first comune by name, hence ORDER BY Comune LIMIT 1 for the
        ' expected CAP.
        Assert.Equal("Via Roma/" & Ui.Sql("SELECT CAP FROM ComuniIT ORDER BY Comune LIMIT 1"), typed)
    End Sub

    <Fact>
    Public Sub Anagrafica_new_company_with_its_logo_is_saved()
        ' Only FreshDb runs here, so AnagDitta starts with no row and BtnNew creates the first
        ' one.
        Ui.FreshDb()
        Dim img = IO.Path.Combine(IO.Path.GetTempPath(), "logo-test.png")
        ' A 300x100 PNG is written to the temp folder to serve as the chosen logo.
        Using b As New Bitmap(300, 100) : b.Save(img, Imaging.ImageFormat.Png) : End Using
        Dim exeDir = IO.Path.GetDirectoryName(GetType(MainFRM).Assembly.Location)
        Dim box As Size
        ' A copy left beside the executable by an earlier run is removed, so the later read sees
        ' this run's file. File.Delete does not throw when the file is absent.
        IO.File.Delete(IO.Path.Combine(exeDir, "logo-test.png"))
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem10")),
               Ui.OnForm(Of AnagDittaFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of AnagDittaFRM)(Sub(f)
                                              Ui.Edit(f, "TipoAzRadioGroup", CShort(0), "DescrAz1TextEdit", "Studio Bianchi", "CodFisAzTextEdit", "BNCLRA70A41F205X")
                                              ' The picture box size is taken before the logo
                                              ' arrives, to compute the expected saved size.
                                              box = f.LogoPic.Size
                                              Ui.Press(f, "LogoBtn")
                                          End Sub),
               Ui.When(Function() Ui.FileDialogForm() IsNot Nothing, Sub() Ui.ChooseFile(Ui.FileDialogForm(), img)),
               Ui.When(Function() Ui.FileDialogForm() Is Nothing AndAlso Ui.Open(Of AnagDittaFRM)() IsNot Nothing,
                       Sub()
                           Ui.Bar(Ui.Open(Of AnagDittaFRM)(), "BarMng", "BtnSave")
                           Ui.Open(Of AnagDittaFRM)().Close()
                       End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' The logo is expected to be copied beside the executable. LENGTH(LogoAz) > 0 yields 1
        ' when image bytes were stored.
        Assert.Equal("Studio Bianchi/BNCLRA70A41F205X/" & exeDir & "\logo-test.png/1", Ui.Sql("SELECT DescrAz1 || '/' || CodFisAz || '/' || LogoPath || '/' || (LENGTH(LogoAz) > 0) FROM AnagDitta"))
        Using saved = Image.FromFile(IO.Path.Combine(exeDir, "logo-test.png"))
            ' The width is three times the height, keeping the 300:100 ratio. For example, a box
            ' 120 px high expects 360x120.
            Assert.Equal(New Size(box.Height * 3, box.Height), saved.Size) ' 300x100 fitted into the picture box
        End Using
    End Sub

    ' A stored company with no logo opens on its record; a changed name is saved.
    <Fact>
    Public Sub Anagrafica_stored_company_without_logo_is_edited()
        Company()
        ' A CodFisAz is set on the stored company before the form opens.
        Ui.Sql("UPDATE AnagDitta SET CodFisAz = 'RSSMRA80A01F205X'")
        Dim shown As String = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem10")),
               Ui.OnForm(Of AnagDittaFRM)(Sub(f)
                                              ' Read before BtnEdit, so it shows what the form
                                              ' loaded for the stored record.
                                              shown = Ui.Ctl(Of TextEdit)(f, "DescrAz1TextEdit").Text
                                              Ui.Bar(f, "BarMng", "BtnEdit")
                                              Ui.Edit(f, "DescrAz1TextEdit", "Studio Bianchi")
                                              Ui.Bar(f, "BarMng", "BtnSave")
                                              f.Close()
                                          End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("Studio Rossi", shown)
        Assert.Equal("Studio Bianchi", Ui.Sql("SELECT DescrAz1 FROM AnagDitta"))
    End Sub

    ' In the list of document types that "Elimina" shows, ticks the given rows and presses OK.
    Private Shared Sub TickAndConfirm(f As ContatoriFRM, rows As IEnumerable(Of Integer))
        ' Column 0 of the list is taken to hold the tick boxes.
        Dim g = f.DocList.Controls.OfType(Of DataGridView).First()
        For Each r In rows
            ' BeginEdit(False) opens the cell for editing without selecting its content. A row
            ' outside 0 to RowCount - 1 throws.
            g.CurrentCell = g(0, r) : g.BeginEdit(False)
            ' The tick is written as the cell's editing value, then marked dirty and committed,
            ' the same path a click on a check box takes. The cast throws if column 0's cell is
            ' not an editing cell.
            CType(g.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True : g.NotifyCurrentCellDirty(True) : g.EndEdit()
        Next
        ' BtnOk confirms with the rows ticked so far.
        Ui.Press(f, "BtnOk")
    End Sub

    ' A year's counters created, then changed, then deleted without closing the form.
    <Fact>
    Public Sub Contatori_new_year_is_changed_and_deleted_in_one_opening()
        Company()
        ' This branch gets id 1, which RifSedeLookUpEdit selects below.
        Ui.Sql("INSERT INTO Sedi (CodSede, DescrSede) VALUES ('BO1', 'Bologna')")
        Dim changed As Object = Nothing
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem11")),
               Ui.OnForm(Of ContatoriFRM)(Sub(f)
                                              Ui.Bar(f, "BarMng", "BtnNew")
                                              Ui.Edit(f, "AnnoContTextEdit", "2025", "RifSedeLookUpEdit", 1)
                                              Ui.Bar(f, "BarMng", "BtnSave")
                                              Ui.Bar(f, "BarMng", "BtnEdit")
                                              ' ProgrFatt is expected to be stored as ContFatt,
                                              ' giving "2025/1/7".
                                              Ui.Edit(f, "ProgrFatt", 7)
                                              Ui.Bar(f, "BarMng", "BtnSave")
                                              ' The snapshot is taken before BtnDel, while the row
                                              ' still exists.
                                              changed = Ui.Sql("SELECT group_concat(AnnoCont || '/' || RIFsede || '/' || ContFatt) FROM Contatori")
                                              Ui.Bar(f, "BarMng", "BtnDel")
                                              ' Every row of the list is ticked, whatever RowCount
                                              ' is.
                                              TickAndConfirm(f, Enumerable.Range(0, f.DocList.Controls.OfType(Of DataGridView).First().RowCount))
                                              f.Close()
                                          End Sub),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("2025/1/7", changed)
        Assert.Equal(2, Ui.Messages.Count) ' the two questions of "Elimina", no database error
        Assert.Equal(0L, Ui.Sql("SELECT COUNT(*) FROM Contatori"))
    End Sub

    ' Deleting the 2025 counters with the documents of the ticked types (rows of TipiDoc: 0 Fatture ...
    ' 4 Ricevute fiscali): those documents of 2025 go with their lines, and so do 2025's prime note and
    ' counters; other types and 2026 stay.
    <Theory>
    <InlineData("0,4", "D4/2025,D1/2026,R5/2026,d4,P2026,C2026")>
    <InlineData("0,1,2,3,4,5", "D1/2026,R5/2026,d4,P2026,C2026")>
    Public Sub Contatori_deleting_a_year(ticked As String, left As String)
        Company()
        ' DocTestata ids 1 to 4 are (type 1, 2025), (1, 2025), (4, 2025) and (1, 2026). The lines
        ' belong to docs 1 and 4, and both RfisTestata rows are type 5. For example, ticking "0,4"
        ' removes D1/2025 with its line d1 and R5/2025, while D4/2025 stays. Ticking all six also
        ' removes D4/2025. P2025 and C2025 go in both cases.
        Ui.Sql("INSERT INTO Sedi (CodSede, DescrSede) VALUES ('SE', 'Sede');
                INSERT INTO Contatori (AnnoCont, RIFsede, ContFatt, ContPrev, ContRicFis) VALUES ('2025', 1, 2, 1, 1), ('2026', 1, 1, 0, 1);
                INSERT INTO DocTestata (TipoDoc, NrDoc, AnnoDoc, RifSede) VALUES (1, 1, 2025, 1), (1, 2, 2025, 1), (4, 1, 2025, 1), (1, 1, 2026, 1);
                INSERT INTO DocDettaglio (RifDoc, DescRiga) VALUES (1, 'a'), (4, 'b');
                INSERT INTO RfisTestata (TipoDoc, NrDoc, AnnoDoc, RifSede) VALUES (5, 1, 2025, 1), (5, 1, 2026, 1);
                INSERT INTO PrimaNota (AnnoPN, DescrOp) VALUES (2025, 'a'), (2026, 'b')")
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem11")),
               Ui.OnForm(Of ContatoriFRM)(Sub(f)
                                              ' This moves one record forward, onto the 2025
                                              ' counters that the expected result assumes.
                                              f.DataNav.Buttons.DoClick(f.DataNav.Buttons.Next)
                                              Ui.Bar(f, "BarMng", "BtnDel")
                                          End Sub),
               Ui.When(Function() Ui.Open(Of ContatoriFRM)()?.DocListPanel.Visible, Sub() TickAndConfirm(Ui.Open(Of ContatoriFRM)(), ticked.Split(","c).Select(AddressOf Integer.Parse))),
               Ui.OnForm(Of ContatoriFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        ' Each survivor is tagged with a letter for its table: D for headers, R for receipts, d
        ' for a line's doc id, P for prima nota and C for counters. They are joined in the order
        ' of the UNION ALL.
        Assert.Equal(left, Ui.Sql("SELECT group_concat(x) FROM (SELECT 'D' || TipoDoc || '/' || AnnoDoc AS x FROM DocTestata UNION ALL SELECT 'R' || TipoDoc || '/' || AnnoDoc FROM RfisTestata
                                   UNION ALL SELECT 'd' || RifDoc FROM DocDettaglio UNION ALL SELECT 'P' || AnnoPN FROM PrimaNota UNION ALL SELECT 'C' || AnnoCont FROM Contatori)"))
    End Sub
End Class
