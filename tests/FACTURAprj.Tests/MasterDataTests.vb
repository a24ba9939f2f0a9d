Imports FACTURAprj
Imports DevExpress.XtraEditors

Public Class MasterDataTests
    Private Shared Sub Company()
        Ui.FreshDb()
        Ui.Sql("INSERT INTO AnagDitta (TipoAz, DescrAz1) VALUES (1, 'Studio Rossi')")
    End Sub

    <Fact>
    Public Sub Banche_new_bank_is_saved()
        Company()
        Ui.Run(Ui.OnForm(Of MainFRM)(Sub(m) Ui.Tile(m, "TileItem12")),
               Ui.OnForm(Of BancheFRM)(Sub(f) Ui.Bar(f, "BarMng", "BtnNew")),
               Ui.OnForm(Of BancheFRM)(Sub(f)
                                           Ui.Ctl(Of TextEdit)(f, "TextEdit1").EditValue = "03069"
                                           Ui.Ctl(Of TextEdit)(f, "TextEdit3").EditValue = "Banca Intesa"
                                           Ui.Bar(f, "BarMng", "BtnSave")
                                       End Sub),
               Ui.OnForm(Of BancheFRM)(Sub(f) f.Close()),
               Ui.OnForm(Of MainFRM)(Sub(m) m.Close()))
        Assert.Equal("Banca Intesa", Ui.Sql("SELECT DesBanca FROM Banche WHERE CodABI = '03069'"))
    End Sub
End Class
