Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace FACTURAprj
''' <summary>
''' Funzioni comuni delle stampe: anteprima, tabella dello scadenzario, conversione unita' del report / pixel
''' e costruzione delle etichette e delle colonne usate dalle parti designer dei report.
''' </summary>
Public Class RepHLP

    ' Mostra il report nell'anteprima (come le stampe del form Stampe)
    Public Shared Sub ExeReport(ByVal _Rep As XtraReport)
        Dim wF As New PreviewFRM
        _Rep.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        _Rep.ExportOptions.PrintPreview.ActionAfterExport = ActionAfterExport.Open
        _Rep.ExportOptions.PrintPreview.DefaultFileName = Replace(_Rep.GetType.Name, "REP", "") & " del " & Format(Now, "dd-MM-yyyy")
        wF.DocView.DocumentSource = _Rep
        wF.ShowDialog()
    End Sub

    ' Crea vuota la tabella di lavoro dello scadenzario (riempita da SelRepFRM, letta da ScadenzeRPT)
    Public Shared Sub CreateTabScadenzario()
        SqlHLP.NqueryCmd("DROP TABLE IF EXISTS Scadenzario; CREATE TABLE Scadenzario (C1 TEXT, C2 TEXT, C3 DATETIME, " & _
                         "RS NUMERIC, R1 NUMERIC, R2 NUMERIC, R3 NUMERIC, R4 NUMERIC, R5 NUMERIC, CID INTEGER)")
    End Sub

    Private Shared Function ScreenDpi() As Single
        Using gr As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return gr.DpiX
        End Using
    End Function

    Public Shared Function ConvertFromReportUnitToPixels(ByVal _Val As Single, ByVal _Rep As XtraReport) As Integer
        Return CInt(Math.Round(_Val * ScreenDpi() / _Rep.Dpi))
    End Function

    Public Shared Function ConvertFromPixelsToReportUnit(ByVal _Px As Integer, ByVal _Rep As XtraReport) As Single
        Return _Px * _Rep.Dpi / ScreenDpi()
    End Function

#Region "Costruzione report"

    ' Imposta un'etichetta: testo fisso o campo (con formato), posizione, allineamento, grassetto, corpo
    Friend Shared Function Lbl(Of T As {XRLabel, New})(ByVal _Ctl As T, ByVal _Text As String, ByVal _X As Single, ByVal _Y As Single, _
                              ByVal _W As Single, ByVal _H As Single, Optional ByVal _Field As String = Nothing, Optional ByVal _Fmt As String = Nothing, _
                              Optional ByVal _Align As TextAlignment = TextAlignment.MiddleLeft, Optional ByVal _Bold As Boolean = False, _
                              Optional ByVal _Size As Single = 8.25!) As T
        _Ctl.Text = _Text
        _Ctl.LocationF = New PointF(_X, _Y)
        _Ctl.SizeF = New SizeF(_W, _H)
        _Ctl.TextAlignment = _Align
        _Ctl.Font = New Font("Arial", _Size, If(_Bold, FontStyle.Bold, FontStyle.Regular))
        If _Field IsNot Nothing Then _Ctl.DataBindings.Add(New XRBinding("Text", Nothing, _Field, _Fmt))
        Return _Ctl
    End Function

    ' Elenco standard: titolo e data nell'intestazione di pagina, una colonna per voce "Titolo|Campo|Larghezza[|Formato]",
    ' righe dai dati della SQL, numero di righe a fine report e numero di pagina in fondo.
    Friend Shared Sub ListaStd(ByVal _Rep As XtraReport, ByVal _Title As String, ByVal _Sql As String, ByVal _Cols() As String, _
                               Optional ByVal _PH As PageHeaderBand = Nothing, Optional ByVal RF As ReportFooterBand = Nothing)
        If _PH Is Nothing Then _PH = New PageHeaderBand
        If RF Is Nothing Then RF = New ReportFooterBand
        Dim _Det As New DetailBand, PF As New PageFooterBand
        Dim W As Single = If(_Rep.Landscape, 1069, 727), X As Single = 0, Y As Single = _PH.HeightF
        If Y = 0 Then
            _PH.Controls.Add(Lbl(New XRLabel, _Title, 0, 0, W - 150, 30, , , , True, 14))
            _PH.Controls.Add(Lbl(New XRLabel, "Stampato il " & Format(Today, "dd/MM/yyyy"), W - 150, 0, 150, 30, , , TextAlignment.MiddleRight))
            Y = 40
        End If
        For Each C As String In _Cols
            Dim P() As String = Split(C, "|")
            Dim Al As TextAlignment = If(P.Length > 3, TextAlignment.MiddleRight, TextAlignment.MiddleLeft)
            Dim H As XRTableCell = Lbl(New XRTableCell, P(0), X, Y, CSng(P(2)), 22, , , Al, True)
            H.BackColor = Color.Gainsboro : H.Borders = BorderSide.Top Or BorderSide.Bottom
            _PH.Controls.Add(H)
            Dim D As XRTableCell = Lbl(New XRTableCell, "", X, 0, CSng(P(2)), 18, P(1), If(P.Length > 3, P(3), Nothing), Al)
            D.Borders = BorderSide.Bottom : D.BorderColor = Color.LightGray
            _Det.Controls.Add(D)
            X += CSng(P(2))
        Next
        _PH.HeightF = Y + 22
        _Det.HeightF = 18
        Dim N As XRLabel = Lbl(New XRLabel, "", 0, 8, 300, 20, _Cols(0).Split("|"c)(1), , , True)
        N.Summary = New XRSummary(SummaryRunning.Report, SummaryFunc.Count, "Totale righe: {0}")
        RF.Controls.Add(N)
        RF.HeightF = 30
        Dim PI As New XRPageInfo
        PI.Format = "Pagina {0} di {1}"
        PF.Controls.Add(Lbl(PI, "", 0, 10, W, 20, , , TextAlignment.MiddleRight))
        PF.HeightF = 30
        _Rep.Bands.AddRange(New Band() {_PH, _Det, RF, PF})
        _Rep.DataAdapter = New SQLite.SQLiteDataAdapter(_Sql, DataCommonHLP.GetConnStr())
    End Sub

    ' Totale (somma sul report) del campo, da mettere nel piede del report sotto la sua colonna
    Friend Shared Function Somma(ByVal _Field As String, ByVal _X As Single, ByVal _W As Single) As XRLabel
        Dim S As XRLabel = Lbl(New XRLabel, "", _X, 5, _W, 20, _Field, , TextAlignment.MiddleRight, True)
        S.Summary = New XRSummary(SummaryRunning.Report, SummaryFunc.Sum, "{0:n2}")
        Return S
    End Function

    ' Aggiunge all'intestazione una riga "Didascalia: valore" e restituisce la didascalia
    Friend Shared Function Riga(ByVal _PH As Band, ByVal _Cap As String, ByVal _Y As Single, ByRef _Val As XRLabel) As XRLabel
        Dim Cap As XRLabel = Lbl(New XRLabel, _Cap, 0, _Y, 90, 18, , , , True)
        _Val = Lbl(New XRLabel, "", 90, _Y, 500, 18)
        _PH.Controls.AddRange(New XRControl() {Cap, _Val})
        Return Cap
    End Function

    ' Parametri del report con i nomi dati
    Friend Shared Sub Parametri(ByVal _Rep As XtraReport, ByVal ParamArray _Names() As String)
        For Each N As String In _Names
            _Rep.Parameters.Add(New Parameter With {.Name = N})
        Next
    End Sub

#End Region

End Class
End Namespace
