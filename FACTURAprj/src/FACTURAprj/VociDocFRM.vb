' Edits the Prestazioni table in a Windows Forms grid and detail panel. On load, a CommonHLP
' helper is wired to the binding source, grid, toolbar, panel and navigator, and the main table
' and the Iva and UnMisura lookup tables are filled. Toolbar clicks drive the navigator, and
' saving runs TestData and then ExeUpdate. The pNew flag is set by BtnNew and tells ExeUpdate to
' reload and move to the newly inserted key.
Namespace FACTURAprj
Public Class VociDocFRM
    Dim CH As CommonHLP
    Dim pNew As Boolean = False

    Private Sub VociDocFRM_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .FormGrid = DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = Me.DataPanel
            .FormDataNav = DataNav
        End With
        TA.Fill(DS.Prestazioni)
        Me.IvaTableAdapter.Fill(Me.IvaDS.Iva)
        Me.UnMisuraTableAdapter.Fill(Me.UnMisDS.UnMisura)

        ' A positive RequestRow is treated as an IDprest key; the list is hidden so the detail
        ' panel shows that record, and the request is reset so it is not applied again.
        If GlobalVar.RequestRow > 0 Then
            BS.Position = BS.Find("IDprest", GlobalVar.RequestRow)
            If DataList.Visible = True Then CH.ShowHideStdList()
            GlobalVar.RequestRow = 0  'Cancella la richiesta
        End If
        CH.SetDataNav("STD")
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)
        CH.SetStdPos()
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))
    End Sub

    Private Sub BtnClose_Click(sender As System.Object, e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(sender As System.Object, e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim s As String = e.ClickedItem.Name
        ' Every clicked item name, including ones with no case below, goes to SetDataNav first.
        CH.SetDataNav(s)
        Select Case s
            Case "BtnEdit"
                If DataList.Visible = True Then CH.ShowHideStdList()
                DescrPrestMemoEdit.Focus()
            Case "BtnNew"
                If DataList.Visible = True Then CH.ShowHideStdList()
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                DescrPrestMemoEdit.Focus()
                pNew = True
            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' CancelEdit only drops the current row edit; RejectChanges discards any other
                ' pending changes in the whole DataSet.
                DS.RejectChanges()
                pNew = False
                CH.SetDataNav("STD")
            Case "BtnSave"
                If TestData() = False Then Exit Sub
                ' The toolbar returns to the standard state only when the update succeeds;
                ' otherwise editing stays open.
                If ExeUpdate() Then CH.SetDataNav("STD")
            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' Remove only marks the row deleted in the DataSet; ExeUpdate sends the
                    ' deletion to the database.
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ExeUpdate()
                End If
            Case "BtnPreview"
                RepHLP.ExeReport(New VociDocREP)
            Case "BtnToggle"
                CH.ShowHideStdList()
        End Select
    End Sub
    'Controllo campi obbligatori
    Private Function TestData()
        Dim Test As Boolean = True
        ' Unit, default price and default Iva reference are required; Or checks all three.
        If IsDBNull((RifUmLookUpEdit.EditValue)) Or IsDBNull(DefPrezzoSpinEdit.EditValue) Or IsDBNull((DefIvaRifLookUpEdit.EditValue)) Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire i dati occorrenti", MessageBoxIcon.Warning)
            Test = False
        End If
        TestData = Test
    End Function

    Private Function ExeUpdate() As Boolean
        Dim Done As Boolean = True
        Try
            ' Validate and EndEdit push pending control values into the row, otherwise TA.Update
            ' would miss the last edit.
            Me.Validate()
            BS.EndEdit()
            TA.Update(DS)
            If pNew Then
                ' After an insert, the table is refilled and the position set back to the new key,
                ' since Fill resets it.
                Dim PKval As Integer = SqlHLP.GetLastIncr(BS.DataMember)
                TA.Fill(DS.Prestazioni)
                BS.Position = BS.Find("IDprest", PKval)
            End If
            pNew = False
        Catch ex As Exception
            ' On failure pNew stays set and the function returns False.
            MsgHLP.DbErr(ex.Message)
            Done = False
        End Try
        Return Done
    End Function

    Private Sub DataList_DoubleClick(ByVal sender As Object, e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub

End Class
End Namespace
