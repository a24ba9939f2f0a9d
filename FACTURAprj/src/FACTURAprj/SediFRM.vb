' Maintenance form for the Sedi table. On load it hands the binding source, toolbar, grid, panel
' and navigator to a CommonHLP helper, fills the dataset, and if GlobalVar.RequestRow holds an ID
' it moves to that row and clears the request. Toolbar clicks go to the helper first, then branch
' into edit, new, undo, save, delete, toggle and preview. The pNew flag set by BtnNew tells
' ExeUpdate to reload and move to the inserted row.
Namespace FACTURAprj
Public Class SediFRM

    ''' <summary>
    ''' Created in Load, so the click handlers below depend on Load having run first.
    ''' </summary>
    Private CH As CommonHLP
    Private pNew As Boolean = False

#Region "Init"

    Private Sub SediFRM_Load(sender As Object, e As EventArgs) Handles Me.Load


        'Carica i dati nell'area dati
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .FormGrid = DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = DataPanel
            .FormDataNav = DataNav
        End With

        ' The table must be filled before BS.Find below can locate the requested row.
        TA.Fill(DS.Sedi)

        'Inizializzazione datanavigator
        CH.SetDataNav("STD")

        'Formattazione della barra del titolo
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)

        'Imposto label e textbox standard
        CH.SetStdPos()

        'Inserimento del datanavigator nel menu
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))

        ' Resetting RequestRow to 0 means a request is used by only one form load.
        If GlobalVar.RequestRow > 0 Then
            BS.Position = BS.Find("IDsede", GlobalVar.RequestRow)
            CH.ShowHideTabList()
            GlobalVar.RequestRow = 0
        End If

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()

    End Sub

    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub BarMng_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked

        'Switch di gestione click barra comandi

        Dim lname As String = e.ClickedItem.Name
        ' Every clicked item passes its name to SetDataNav, including items no Case handles.
        CH.SetDataNav(lname)

        Select Case lname

            Case "BtnEdit"
                If DataList.Visible = True Then
                    CH.ShowHideStdList()
                End If
                'Imposto il focus sul primo elemento input
                CodSedeTextEdit.Focus()


            Case "BtnNew"
                If DataList.Visible = True Then
                    CH.ShowHideStdList()
                End If
                'Inserisco nuovo record
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                'Imposto il focus sul primo elemento input
                CodSedeTextEdit.Focus()
                pNew = True

            Case "BtnUndo"
                ' Cancels the current edit, then RejectChanges discards all pending changes in the
                ' dataset.
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                DS.RejectChanges()
                pNew = False
                CH.SetDataNav("STD")

            Case "BtnSave"
                ' The navigator returns to STD only on success, so after a failed save the form
                ' stays in edit mode.
                If ExeUpdate() Then
                    CH.SetDataNav("STD")
                End If


            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ' The return value is ignored here; on failure DbErr has already shown the
                    ' message.
                    ExeUpdate()
                End If

            Case "BtnToggle"
                CH.ShowHideStdList()

            Case "BtnPreview"
                RepHLP.ExeReport(New SediREP)

        End Select

    End Sub

#End Region

#Region "Commands"

    Private Function ExeUpdate() As Boolean


        Dim lRet As Boolean = True

        Try

            ' Validate and EndEdit push pending control values into the row before TA.Update
            ' writes the dataset.
            Validate()
            BS.EndEdit()
            TA.Update(DS)
            If pNew = True Then
                'Recupera ultimo IDsede
                Dim lMAX As Integer = SqlHLP.GetLastIncr(BS.DataMember)
                TA.Fill(DS.Sedi)
                BS.Position = BS.Find("IDsede", lMAX)
            End If
            ' Only reached without an exception, so after a failed insert pNew stays True and a
            ' retry still repositions.
            pNew = False


        Catch ex As Exception

            MsgHLP.DbErr(ex.Message)
            lRet = False

        End Try

        Return lRet


    End Function

#End Region

    Private Sub DataList_DoubleClick(sender As Object, e As EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub
End Class
End Namespace
