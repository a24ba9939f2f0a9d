' Maintains the AnagDitta record. On load it fills that table and the ComuniIT and Iva lookup
' tables, then the toolbar drives edit, new, undo, save and delete. Every toolbar click passes the
' item name to CH.SetDataNav before its own case runs. RecExistTest keeps CH.HasAdd False while BS
' holds any row. Saving runs TestCfisPiva and then ExeUpdate, which commits pending edits, writes
' them through TA and refills the table. Logo controls are enabled only while editing or adding;
' picking a logo scales it, saves a copy beside the executable and stores that path.
Imports System.Reflection

Namespace FACTURAprj
Public Class AnagDittaFRM
    ''' <summary>
    ''' Created at the start of the Load handler, so it is Nothing until Load has run; every toolbar
    ''' click and RecExistTest depend on it.
    ''' </summary>
    Private CH As CommonHLP


    Private Sub AnagDittaFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------------------------------------------ prepara Form
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = Me.BS
            .FormBarMng = Me.BarMng
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .TabFormPanel = Me.TabDataPanel
            .FormDataNav = Me.DataNav
        End With

        '------------------------------------------------------------------------------------------------------ carica dataset
        Me.TA.Fill(DS.AnagDitta)
        Me.ComuniITTableAdapter.Fill(ComuniDS.ComuniIT)
        Me.IvaTableAdapter.Fill(IvaDS.Iva)

        '------------------------------------------------------------------------------------------------------ mostra dati
        '----------------------------------------------------------------------------------------- abilita aggiunta   
        RecExistTest()

        '----------------------------------------------------------------------------------------- imposta navigatore
        CH.SetDataNav("STD")

        '----------------------------------------------------------------------------------------- imposta barra titolo

        CH.SetTitleBar(Me.Width, Me.BtnClose, Me.BtnMin)

        '----------------------------------------------------------------------------------------- imposta Form StdPos
        CH.SetStdPos()

        '----------------------------------------------------------------------------------------- aggiunge datanav to strip
        Me.BarMng.Items.Insert(0, New ToolStripControlHost(Me.DataNav))

        '----------------------------------------------------------------------------------------- abilita logo pic
        LogoCtrlEnab(False)

        '------------------------------------------------------------------------------------------------------ finale
        Me.TabDataPanel.Visible = True
        ' A DBNull value is skipped, because it cannot be converted to the Boolean that Visible
        ' needs; any other value shows or hides Panel3 directly.
        If Not IsDBNull(Me.TipoAzRadioGroup.EditValue) Then
            Me.Panel3.Visible = Me.TipoAzRadioGroup.EditValue
        End If

    End Sub
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim Action As String = e.ClickedItem.Name

        ' This runs for every clicked item, including BtnSave, before any check. If the save check
        ' or ExeUpdate fails, the state set for "BtnSave" remains and "STD" is not restored.
        Call CH.SetDataNav(Action)

        Select Case Action
            Case "BtnEdit"
                Me.TipoAzRadioGroup.Focus()
                LogoCtrlEnab(True)

            Case "BtnNew"
                Me.DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                Me.TipoAzRadioGroup.Focus()
                LogoCtrlEnab(True)
                ' Defaults are applied after Append, so they land on the newly appended row.
                SetDefOptions()

            Case "BtnUndo"
                Me.DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' After CancelEdit, RejectChanges also discards changes already ended into DS
                ' rows. The record count is then re-tested, so CH.HasAdd matches what is left.
                DS.RejectChanges()
                RecExistTest()
                CH.SetDataNav("STD")
                LogoCtrlEnab(False)

            Case "BtnSave"
                ' Validation comes first, so nothing is written when both the tax code and the VAT
                ' number are empty.
                If Not TestCfisPiva() Then Exit Sub
                If Me.ExeUpdate() Then
                    CH.SetDataNav("STD")
                    LogoCtrlEnab(False)
                End If

            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Me.DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ' The result is ignored here; RecExistTest still runs, and if the deleted row
                    ' was the last one CH.HasAdd becomes True.
                    Me.ExeUpdate()
                    RecExistTest()
                    CH.SetDataNav("STD")
                End If


            Case "BtnExit"
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Returns True only when every step succeeds. Validate commits the focused control, and
    ''' EndEdit pushes the pending edit into the row. Update writes the changes, and Fill reloads
    ''' the table. Any exception shows its message and returns False, so callers keep the edit
    ''' state.
    ''' </summary>
    Private Function ExeUpdate() As Boolean
        Dim ret As Boolean = True

        Try
            Me.Validate()
            Me.BS.EndEdit()
            TA.Update(DS)
            TA.Fill(DS.AnagDitta)

        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            ret = False
        End Try
        Return ret

    End Function

    ''' <summary>
    ''' The same flag drives the picture box and both logo buttons, so they are always enabled or
    ''' disabled together.
    ''' </summary>
    Private Sub LogoCtrlEnab(ByVal _enab As Boolean)
        Me.LogoPic.Enabled = _enab
        Me.LogoBtn.Enabled = _enab
        Me.DelLogoBtn.Enabled = _enab
    End Sub

    Private Sub LogoBtn_Click(sender As Object, e As EventArgs) Handles LogoBtn.Click
        Dim NewImg As Image
        Dim ImgPath As String
        Dim ImgFile As String
        Dim StartPath As String

        ' Cancel leaves the picture and the stored path unchanged.
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            ImgPath = Me.OpenFileDialog1.FileName
            Dim SrcImg As Image = System.Drawing.Image.FromFile(ImgPath)
            NewImg = CH.ScaleImage(SrcImg _
                    , Me.LogoPic.Height _
                    , Me.LogoPic.Width)
            ' The source image is disposed once it has been scaled, which releases the file opened
            ' by FromFile.
            SrcImg.Dispose()

            ' Example: with the assembly in C:\App and D:\Pics\logo.png chosen, the scaled copy is
            ' saved as C:\App\logo.png, and that same string goes into LogoPathTextEdit.
            StartPath = System.IO.Path.GetDirectoryName _
                         (System.Reflection.Assembly.GetExecutingAssembly.Location)
            ImgFile = System.IO.Path.GetFileName(ImgPath)
            NewImg.Save(System.IO.Path.Combine(StartPath, ImgFile))
            Me.LogoPic.Image = NewImg
            ' The picture is written into LogoAz at once: Mono's EndEdit reads no control.
            Me.LogoPic.DataBindings("Image").WriteValue()
            Me.LogoPathTextEdit.EditValue = StartPath & "\" & ImgFile
        End If

    End Sub

    Private Sub DelLogoBtn_Click(sender As Object, e As EventArgs) Handles DelLogoBtn.Click
        Dim PathStoredLogo As Object = Me.LogoPathTextEdit.EditValue

        ' A DBNull path means no logo is stored, so nothing is cleared; otherwise the image field
        ' is cleared at once through the binding, and the path is emptied.
        If Not IsDBNull(PathStoredLogo) Then
            Me.LogoPic.Image = Nothing
            Me.LogoPic.DataBindings("Image").WriteValue()
            Me.LogoPathTextEdit.EditValue = Nothing
        End If

    End Sub

    ''' <summary>
    ''' BS.Count decides the flag: any row sets CH.HasAdd False, and an empty table sets it True.
    ''' </summary>
    Private Sub RecExistTest()
        Dim RecCount As Integer

        RecCount = Me.BS.Count
        If RecCount > 0 Then
            CH.HasAdd = False
        Else
            CH.HasAdd = True
        End If

    End Sub

    Private Sub SetDefOptions()

        ' Selecting the second page and then the first ensures the first page is the one shown for
        ' the new record, whichever page was open before.
        Me.TabDataPanel.SelectedTabPageIndex = 1
        Me.TabDataPanel.SelectedTabPageIndex = 0

        ' Every option group starts at False on a new record.
        Me.ContribInpsRadioGroup.EditValue = False
        Me.EnasarcoRadioGroup.EditValue = False
        Me.CassaPrevRadioGroup.EditValue = False
        Me.RitAccontoRadioGroup.EditValue = False
        Me.ImpPrevSoggettoRACheckEdit.EditValue = False
        Me.RegimeMinimiRadioGroup.EditValue = False
        Me.RadioGroup1.EditValue = False

    End Sub

    Private Sub TipoAzRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipoAzRadioGroup.SelectedIndexChanged
        If Not IsDBNull(Me.TipoAzRadioGroup.EditValue) Then
            Me.Panel3.Visible = Me.TipoAzRadioGroup.EditValue
        End If


    End Sub

    Private Sub CassaPrevRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CassaPrevRadioGroup.SelectedIndexChanged
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        ' Index 1 is the second option; on it the percentage drops to 0.0, and the linked VAT and
        ' description fields are emptied, so the record holds no values for an option that is off.
        If radG.SelectedIndex = 1 Then
            Me.CassaPrevPCSpinEdit.EditValue = 0.0
            Me.DefIvaRifLookUpEdit.EditValue = Nothing
            Me.DescrCassaPrevTextEdit.EditValue = Nothing
        End If

    End Sub

    Private Sub ContribInpsRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        If radG.SelectedIndex = 1 Then
            Me.RivInpsPCSpinEdit.EditValue = 0.0
            Me.LookUpEdit1.EditValue = Nothing
            Me.DescrRivInpsTextEdit.EditValue = Nothing
        End If

    End Sub

    Private Sub EnasarcoRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        If radG.SelectedIndex = 1 Then
            Me.RitEnasarcoPCSpinEdit.EditValue = 0.0
            Me.TextEdit1.EditValue = Nothing
        End If

    End Sub

    Private Sub RitAccontoRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RitAccontoRadioGroup.SelectedIndexChanged
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        If radG.SelectedIndex = 1 Then
            Me.RitAccPCSpinEdit.EditValue = 0.0
            Me.ImponRitAccPCSpinEdit.EditValue = 0.0
            Me.DescrRitAccTextEdit.EditValue = Nothing
            ' Besides the amounts, the linked check box is reset, matching the default
            ' SetDefOptions gives it.
            Me.ImpPrevSoggettoRACheckEdit.EditValue = False
        End If

    End Sub

    Private Sub RegimeMinimiRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        If radG.SelectedIndex = 1 Then
            Me.DesRegimeMinMemoEdit.EditValue = Nothing
        End If

    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        Dim radG As DevExpress.XtraEditors.RadioGroup = CType(sender, DevExpress.XtraEditors.RadioGroup)

        If radG.SelectedIndex = 1 Then
            Me.MarcaBolloSpinEdit.EditValue = 0.0
            Me.ImpMinMarcaSpinEdit.EditValue = 0.0
            Me.DesMarcaTextEdit.EditValue = Nothing
        End If

    End Sub

    Private Sub RifComuneLookUpEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles RifComuneLookUpEdit.Closed
        Dim RowView As System.Data.DataRowView

        If Not IsDBNull(Me.RifComuneLookUpEdit.EditValue) Then
            ' The selected key is used to fetch its ComuniIT row, from which CAP and Provincia are
            ' copied into the address fields.
            RowView = Me.RifComuneLookUpEdit.Properties.GetDataSourceRowByKeyValue(Me.RifComuneLookUpEdit.EditValue)
            Me.CAPAzTextEdit.Text = RowView("CAP").ToString()
            Me.ProvAzTextEdit.Text = RowView("Provincia").ToString()
        End If

    End Sub

    Private Sub DefIvaRifLookUpEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles DefIvaRifLookUpEdit.Closed
        Dim lu As DevExpress.XtraEditors.LookUpEdit
        Dim RowView As System.Data.DataRowView

        If Not IsDBNull(Me.DefIvaRifLookUpEdit.EditValue) Then
            lu = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            RowView = lu.Properties.GetDataSourceRowByKeyValue(lu.EditValue)
            ' The rate is written straight into the current row's AliqCassaPrev column, not into a
            ' control.
            Me.BS.Current("AliqCassaPrev") = RowView("AliqIva")
        End If

    End Sub

    Private Sub LookUpEdit1_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles LookUpEdit1.Closed
        Dim lu As DevExpress.XtraEditors.LookUpEdit
        Dim RowView As System.Data.DataRowView

        If Not IsDBNull(Me.LookUpEdit1.EditValue) Then
            lu = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            RowView = lu.Properties.GetDataSourceRowByKeyValue(lu.EditValue)
            ' Same lookup as for the cassa previdenziale, but the rate goes to AliqRivInps.
            Me.BS.Current("AliqRivInps") = RowView("AliqIva")
        End If

    End Sub

    Private Function TestCfisPiva() As Boolean
        Dim ret As Boolean = True

        ' Fails only when both fields are empty; either one alone is enough to pass.
        If String.IsNullOrEmpty(Me.CodFisAzTextEdit.Text) And String.IsNullOrEmpty(Me.PivaAzTextEdit.Text) Then
            MsgHLP.MakeMessage("Occorre inserire il codice fiscale o la partita IVA.", MessageBoxIcon.Exclamation)
            Me.CodFisAzTextEdit.Focus()
            ret = False
        End If

        Return ret
    End Function


End Class
End Namespace
