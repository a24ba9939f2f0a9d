Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Namespace FACTURAprj
Public Class DocDetailsFRM
    Public Property DetGrid As BandedGridView = Nothing
    Dim _toOpen As Boolean
    Public WriteOnly Property ToOpen As Boolean
        Set(value As Boolean)
            _toOpen = value
        End Set
    End Property
    Dim _TipoDoc As Integer
    Public Property TDoc As Integer
        Get
            Return _TipoDoc
        End Get
        Set(value As Integer)
            _TipoDoc = value
        End Set
    End Property
    Dim _IsNewItem As Boolean
    Public Property IsNewItem As Boolean
        Get
            Return _IsNewItem
        End Get
        Set(ByVal value As Boolean)
            _IsNewItem = value
        End Set
    End Property

    Private Sub DocDetailsFRM_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.TA.Fill(Me.DS.Prestazioni)
        Me.UnMisuraTableAdapter.Fill(Me.UnMisDS.UnMisura)
        Me.IvaTableAdapter.Fill(Me.IvaDS.Iva)
        ' Keeps the close button 20 pixels in from the right edge at the form's loaded width.
        Me.BtnClose.Left = Me.Width - Me.BtnClose.Width - 20
    End Sub
    Private Sub DocDetailsFRM_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' With ToOpen left False the form hides itself as soon as it appears, whatever IsNewItem
        ' says.
        If _toOpen Then
            If _IsNewItem = False Then
                FromDoc()
            Else
                Azzera("tot")
            End If
        Else : Me.Hide()
        End If
    End Sub

    Private Sub BtnClose_Click(sender As System.Object, e As System.EventArgs) Handles BtnClose.Click
        ' Clears the shared LROWS.ToUpdate flag, so closing with this button is not taken as a
        ' confirmed line.
        LROWS.ToUpdate = False
        Me.Close()
    End Sub

    Private Sub BarMng_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim ClName As String = e.ClickedItem.Name
        Select Case ClName
            Case "BtnUpdate"
                ' The checks run in order: a nonzero total, then a VAT type, then either a service
                ' or free text. Only when all pass does setting DialogResult close the dialog with
                ' OK.
                If TOT.EditValue = 0 Then
                    MsgBox("Non è possibile inserire la riga senza l'importo della prestazione.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If IsNothing(DescrIvaLookUpEdit.EditValue) Then
                    MsgBox("Inserire il tipo IVA da applicare")
                    Exit Sub
                End If
                If IsNothing(DescrPrestLookUpEdit.EditValue) Then
                    If IsNothing(MemoEdit1.EditValue) Then
                        MsgBox("Inserire una descrizione.")
                        Exit Sub
                    End If
                End If
                LROWS.ToUpdate = True
                Me.DialogResult = DialogResult.OK
            Case "BtnCancel"
                Azzera("tot")
            Case "BtnScIva"
                ScorporoIva()
        End Select
    End Sub
    Private Sub FromDoc()
        Dim segno As Short = 1
        ' Type 3 documents store amounts with the opposite sign, so they are negated both on
        ' reading and on writing. A stored ImpUn of -50 shows as 50. Quantity is never negated,
        ' and the discount is handled only for types below 5.
        If TDoc = 3 Then segno = -1
        Me.DescrPrestLookUpEdit.EditValue = Nothing
        Me.MemoEdit1.Text = DetGrid.GetFocusedRowCellValue("DescRiga")
        Me.RifUmLookUpEdit.EditValue = DetGrid.GetFocusedRowCellValue("RifUms")
        Me.QT.EditValue = DetGrid.GetFocusedRowCellValue("Quant")
        Me.IMPU.EditValue = DetGrid.GetFocusedRowCellValue("ImpUn") * segno
        If TDoc < 5 Then Me.SCN.EditValue = DetGrid.GetFocusedRowCellValue("Sconto")
        Me.IMPN.EditValue = DetGrid.GetFocusedRowCellValue("InpNetto") * segno
        Me.DescrIvaLookUpEdit.EditValue = DetGrid.GetFocusedRowCellValue("RifIva")
        Me.IMPIVA.EditValue = DetGrid.GetFocusedRowCellValue("ImpIva") * segno
        Me.TOT.EditValue = DetGrid.GetFocusedRowCellValue("Totale") * segno
        Me.TipoRiga.EditValue = DetGrid.GetFocusedRowCellValue("TRiga")
    End Sub
    Public Sub ToDoc()
        Dim segno As Short = 1
        If TDoc = 3 Then segno = -1
        ' The service name and the memo are joined with a line break when both are present. When
        ' both are empty, the empty memo text is written.
        If Me.DescrPrestLookUpEdit.Text = "" Then
            DetGrid.SetFocusedRowCellValue("DescRiga", Me.MemoEdit1.Text)
        ElseIf Me.MemoEdit1.Text = "" Then
            DetGrid.SetFocusedRowCellValue("DescRiga", Me.DescrPrestLookUpEdit.Text)
        Else
            DetGrid.SetFocusedRowCellValue("DescRiga", Me.DescrPrestLookUpEdit.Text & vbNewLine & Me.MemoEdit1.Text)
        End If
        DetGrid.SetFocusedRowCellValue("RifUms", Me.RifUmLookUpEdit.EditValue)
        DetGrid.SetFocusedRowCellValue("Quant", Me.QT.EditValue)
        DetGrid.SetFocusedRowCellValue("ImpUn", Me.IMPU.EditValue * segno)
        If TDoc < 5 Then DetGrid.SetFocusedRowCellValue("Sconto", CInt(Me.SCN.EditValue))
        DetGrid.SetFocusedRowCellValue("InpNetto", Me.IMPN.EditValue * segno)
        DetGrid.SetFocusedRowCellValue("RifIva", Me.DescrIvaLookUpEdit.EditValue)
        DetGrid.SetFocusedRowCellValue("ImpIva", Me.IMPIVA.EditValue * segno)
        DetGrid.SetFocusedRowCellValue("Totale", Me.TOT.EditValue * segno)
        ' The row type is always written as "ST", whatever value FromDoc loaded into TipoRiga.
        DetGrid.SetFocusedRowCellValue("TRiga", "ST")
    End Sub
    ''' <summary>
    ''' "tot" resets everything, including quantity to 1 and the sign to positive. Any other mode,
    ''' such as "parz", clears only the amounts and keeps the quantity, discount, VAT type and
    ''' description.
    ''' </summary>
    Private Sub Azzera(ByVal _mode As String)
        Me.IMPU.EditValue = 0
        If _mode = "tot" Then
            Me.QT.EditValue = 1
            Me.SCN.EditValue = 0
            Me.DescrIvaLookUpEdit.EditValue = Nothing
            Me.RifUmLookUpEdit.EditValue = Nothing
            _AliqIva = Nothing
            OpSegno = 1
            Me.DescrPrestLookUpEdit.EditValue = Nothing
            Me.MemoEdit1.EditValue = Nothing
        End If
        Me.IMPN.EditValue = 0
        Me.IMPIVA.EditValue = 0
        Me.TOT.EditValue = 0
    End Sub
    ''' <summary>
    ''' VAT percentage taken from the selected VAT row, and the sign taken from the selected
    ''' service, where -1 makes the whole line negative.
    ''' </summary>
    Dim _AliqIva As Decimal = Nothing
    Dim OpSegno As Integer = 1
    Private Sub CalcolaRiga()
        ' A zero unit price leaves the previous amounts untouched; IMPU_EditValueChanged clears
        ' them instead.
        If Me.IMPU.EditValue = 0 Then Exit Sub

        Dim prodFromDg As Decimal = Nothing
        Dim scGrana As Decimal = Nothing
        Dim imIva As Decimal = Nothing
        ' Example: quantity 3 at 10.5 gives 31.5. A 10 discount takes 3.15, leaving a net of
        ' 28.35. At 22 VAT, 6.237 rounds to 6.24, for a total of 34.59.
        prodFromDg = Math.Round(Me.QT.Value * Me.IMPU.Value * OpSegno, 4, MidpointRounding.AwayFromZero)
        If Me.SCN.Value > 0 Then
            scGrana = Math.Round(Me.SCN.Value * prodFromDg / 100, 4, MidpointRounding.ToEven)
            prodFromDg = Math.Round(prodFromDg - scGrana, 4, MidpointRounding.AwayFromZero)
        End If
        Me.IMPN.Value = prodFromDg
        If _AliqIva > 0 Then
            imIva = Math.Round(prodFromDg * _AliqIva / 100, 2, MidpointRounding.AwayFromZero)
            Me.IMPIVA.Value = imIva
        Else
            Me.IMPIVA.Value = 0
        End If
        Me.TOT.Value = Math.Round(Me.IMPN.Value + Me.IMPIVA.Value, 2)

    End Sub
    Private Sub ScorporoIva()
        ' Works backwards from the net as a VAT-inclusive figure to a unit price. A net of 122 at
        ' 22 gives 100, and with quantity 2 the unit price becomes 50. Setting IMPU fires its
        ' change handler, which recalculates the net as 100, VAT 22 and total 122.
        If _AliqIva = 0 Or Me.IMPN.Value = 0 Then Exit Sub

        Dim ScInIva As Decimal = Nothing
        Dim CoeffIva As Decimal = Nothing
        CoeffIva = (100 + _AliqIva) / 100
        ScInIva = Math.Round(Me.IMPN.Value * OpSegno / CoeffIva, 4)
        If Me.SCN.Value > 0 Then
            ' Grosses the amount back up by the discount, so that CalcolaRiga's discount brings it
            ' down again.
            ScInIva = ScInIva * (100 / (100 - Me.SCN.Value))
        End If
        Me.IMPU.Value = Math.Round(ScInIva / Me.QT.Value, 4, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub DescrPrestLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles DescrPrestLookUpEdit.EditValueChanged
        Dim lku As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
        Dim row As DataRowView
        Dim segno As String = ""
        'Popola i dati sul dettaglio della prestazione cliccata.
        row = CType(lku.Properties.GetDataSourceRowByKeyValue(lku.EditValue), DataRowView)
        If IsNothing(row) Then
        Else
            Dim ImPu As Decimal
            Dim rifiva As Object = row.Item("DefIvaRif")
            Dim rifum As Object = row.Item("RifUm")
            ImPu = CType(row.Item("DefPrezzo"), Decimal)
            segno = CType(row.Item("Segno"), String)
            OpSegno = 1
            ' Only a Segno of "-" makes the line negative; any other value is positive.
            If segno = "-" Then OpSegno = -1
            Me.RifUmLookUpEdit.EditValue = rifum
            Me.DescrIvaLookUpEdit.EditValue = rifiva
            ' Setting the price already triggers a recalculation through IMPU_EditValueChanged,
            ' and CalcolaRiga then runs once more below.
            Me.IMPU.Value = ImPu 'riporto prezzo per unità di misura
        End If

        CalcolaRiga()
    End Sub

    Private Sub QT_EditValueChanged(sender As Object, e As System.EventArgs) Handles QT.EditValueChanged
        CalcolaRiga()
    End Sub

    Private Sub SCN_EditValueChanged(sender As Object, e As System.EventArgs) Handles SCN.EditValueChanged
        CalcolaRiga()
    End Sub

    Private Sub DescrIvaLookUpEdit_EditValueChanged(sender As Object, e As System.EventArgs) Handles DescrIvaLookUpEdit.EditValueChanged
        Dim lku As DevExpress.XtraEditors.LookUpEdit = DescrIvaLookUpEdit
        Dim row As DataRowView
        'Aggiorna il valore della variabile _alliva la variabile stessa viene utilizzata per ricalcolare il dettaglio della riga.
        row = CType(lku.Properties.GetDataSourceRowByKeyValue(lku.EditValue), DataRowView)
        If IsNothing(row) Then
        Else
            ' The rate is converted with CInt before being stored. Clearing the VAT lookup finds
            ' no row, so the previous rate and amounts remain.
            Me._AliqIva = CInt(row.Item("AliqIva"))
            CalcolaRiga()
        End If
    End Sub

    Private Sub IMPU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IMPU.EditValueChanged
        ' A zero unit price clears the amounts but keeps the quantity, discount, VAT and
        ' description.
        If Me.IMPU.EditValue <> 0 Then
            CalcolaRiga()
        Else : Azzera("parz")
        End If
    End Sub

    Private Sub LinkPrest_Click(sender As Object, e As EventArgs) Handles LinkPrest.Click
        ' Disposes VociDocFRM and passes the chosen service key through RequestRow before
        ' MainFRM.GetFormByName is called. The service handler is then rerun so that the editors
        ' reload from the service row.
        VociDocFRM.Dispose()
        If Not IsDBNull(DescrPrestLookUpEdit.EditValue) Then RequestRow = CInt(DescrPrestLookUpEdit.EditValue)
        MainFRM.GetFormByName("VociDocFRM", Nothing)
        DescrPrestLookUpEdit_EditValueChanged(DescrPrestLookUpEdit, Nothing)
    End Sub


End Class
End Namespace
