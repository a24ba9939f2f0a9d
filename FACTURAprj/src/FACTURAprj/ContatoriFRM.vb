' Edits the Contatori rows, each holding a year, a Sede and a set of progressive counters, in a
' form driven by a custom toolbar and a data navigator. Load hands the binding source, toolbar,
' panel and navigator to a CommonHLP helper, fills the data sets and centres a hidden list panel.
' Toolbar clicks go through the helper, then act on the navigator and save through ExeUpdate.
' Deleting takes two steps: BtnDel locks the form and shows DocListPanel, then BtnOk deletes the
' rows picked in GridView1, removes the current counter row, saves and unlocks, while BtnNo only
' unlocks.
Namespace FACTURAprj
Public Class ContatoriFRM

    ''' <summary>
    ''' Created in Load; every toolbar handler relies on it, so it must exist before any toolbar
    ''' event.
    ''' </summary>
    Private CH As CommonHLP

    Private Sub ContatoriFRM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = DataPanel
            .FormDataNav = DataNav
        End With

        TA.Fill(DS.Contatori)
        ' A new row gets the IDcont the database gives it, so it can be changed and deleted before reopening.
        TA.InitEvents()

        SediTableAdapter.FillBy(SediDS.Sedi)

        TipiDocTableAdapter.Fill(TipoDocDS.TipiDoc)

        CH.SetDataNav("STD")

        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)

        CH.SetStdPos()

        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))

        ' Centres DocListPanel over DataPanel: with DataPanel Left 10 and Width 600 and
        ' DocListPanel Width 400, X is 10 + (600 - 400) / 2 = 110.
        DocListPanel.Location = New Point(DataPanel.Left + CInt((DataPanel.Width - DocListPanel.Width) / 2), DataPanel.Top + CInt((DataPanel.Height - DocListPanel.Height) / 2))

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim CurrBtn As String = e.ClickedItem.Name
        ' Runs for every clicked item before the Select, so items with no Case below still change
        ' the toolbar state.
        CH.SetDataNav(CurrBtn)
        Select Case CurrBtn
            Case "BtnEdit"
                AnnoContTextEdit.Focus()

            Case "BtnNew"
                ' Append adds the new row first, so PrepNewYear zeroes the counters of that new
                ' row and not of the one shown before.
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                PrepNewYear()
                AnnoContTextEdit.Focus()

            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' RejectChanges on the whole DataSet drops every pending change, not only those of
                ' the current row.
                DS.RejectChanges()
                CH.SetDataNav("STD")

            Case "BtnSave"
                ' A failed check or save skips SetDataNav("STD"), so the form stays in edit mode
                ' and the user can correct it.
                If Not TestSede() Then Exit Sub
                If ExeUpdate() Then
                    CH.SetDataNav("STD")
                End If


            Case "BtnDel"
                If MsgHLP.RespQuestion( _
                    "ATTENZIONE! Prima di procedere si consiglia di effettuare un salvataggio del database" & ControlChars.NewLine & _
                    "in una posizione diversa da quella di default, utilizzando la funzione" & ControlChars.NewLine & _
                    "'Backup / Restore dati' del menu principale" & ControlChars.NewLine & ControlChars.NewLine & _
                    "Vuoi proseguire ?", MessageBoxIcon.Question) _
                    = DialogResult.Yes Then
                    If MsgHLP.RespQuestion("Vuoi eliminare le Prime Note di questo anno ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                        Dim AnnoPN As Integer
                        ' When the year text is not a number, nothing is deleted, so the SQL built
                        ' below only ever holds an integer.
                        If Integer.TryParse(AnnoContTextEdit.Text, AnnoPN) Then
                            SqlHLP.NqueryCmd("DELETE FROM PrimaNota WHERE AnnoPN = " & AnnoPN.ToString())
                        End If
                    End If
                    ' Locks the form whether or not PrimaNota rows were deleted; the counter row
                    ' itself is removed only in BtnOk_Click.
                    LockBar(True)
                End If

            Case "BtnExit"
                Me.Close()

        End Select
    End Sub

    Private Function ExeUpdate() As Boolean
        Dim Ok As Boolean = True
        Try
            ' Validate commits the focused editor and EndEdit pushes it into the DataRow; without
            ' both, the last typed value would not reach TA.Update. Any exception shows a message
            ' and returns False.
            Me.Validate()
            BS.EndEdit()
            TA.Update(DS)
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Ok = False
        End Try
        Return Ok
    End Function

    Private Sub LockBar(ByVal _ToLock As Boolean)
        DataPanel.Enabled = Not _ToLock
        DataNav.Enabled = Not _ToLock
        GridView1.ClearSelection()
        DocListPanel.Visible = _ToLock
        If Not _ToLock Then
            CH.SetDataNav("STD")
        Else
            Dim i As Integer
            ' While locked, every toolbar item is disabled, so only BtnOk or BtnNo on DocListPanel
            ' can end the lock.
            For i = 0 To BarMng.Items.Count - 1
                BarMng.Items(i).Enabled = Not _ToLock
            Next i
        End If
    End Sub

    Private Sub PrepNewYear()
        ProgrFatt.EditValue = 0
        ProgrNcr.EditValue = 0
        ProgrPf.EditValue = 0
        ProgrPrev.EditValue = 0
        ProgrRicFis.EditValue = 0
        ProgrRicSan.EditValue = 0

        RadioGroup1.EditValue = False
        RadioGroup2.EditValue = False
        RadioGroup3.EditValue = False
        RadioGroup4.EditValue = False
        RadioGroup5.EditValue = False
        RadioGroup6.EditValue = False
        RadioGroup7.EditValue = False
        RadioGroup8.EditValue = False
        RadioGroup9.EditValue = False
        RadioGroup10.EditValue = False
        RadioGroup11.EditValue = False
        RadioGroup12.EditValue = False
        RadioGroup13.EditValue = False

    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim Selected As Integer

        Selected = GridView1.SelectedRowsCount
        If Selected = 0 Then
            MsgHLP.MakeMessage("Nessun documento selezionato.", MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf Selected = GridView1.RowCount Then
            DeleteAll()
        Else
            DeleteSelected()
        End If
        DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
        ' The result is ignored, so the form unlocks even when the save fails.
        ExeUpdate()
        LockBar(False)
    End Sub

    Private Sub BtnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNo.Click
        LockBar(False)
    End Sub

    Private Sub DeleteSelected()
        ' The key is kept because Fill reloads the table; Find then moves the binding source back
        ' to the same counter row.
        Dim IdCont As Object = BS.Current("IDcont")
        DataCommonHLP.PartialDel(GridView1, AnnoContTextEdit.EditValue, RifSedeLookUpEdit.EditValue)
        TA.Fill(DS.Contatori)
        BS.Position = BS.Find("IDcont", IdCont)
    End Sub

    Private Sub DeleteAll()
        DataCommonHLP.TotDel(AnnoContTextEdit.EditValue, RifSedeLookUpEdit.EditValue)
    End Sub

    Private Function TestSede() As Boolean
        If IsDBNull(RifSedeLookUpEdit.EditValue) Then
            MsgHLP.MakeMessage("Attenzione ! Occorre inserire la Sede di riferimento.", MessageBoxIcon.Exclamation)
            Return False
        End If
        Return True
    End Function

End Class
End Namespace
