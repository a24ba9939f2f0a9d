' Vertically centres the numeric cells of a DevExpress report's detail rows next to a description
' that may wrap over several lines. When a detail row prints, the report measures that row's
' DescRiga value using the font, width and wrapping of XrTableCell23. It keeps the resulting
' height, in report units, in class fields. Each handled cell then, in its own BeforePrint, moves
' itself to the middle of that height. Some of these cells also hide zero amounts or turn an empty
' value into 0 before they are placed.
Imports System.Drawing.Printing

Namespace FACTURAprj
Partial Public Class FattREP

    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Declaring the controls WithEvents lets the Handles clauses below attach BeforePrint handlers
    ''' to them.
    ''' </summary>
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCrossBandLine1 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrCrossBandLine2 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrCrossBandLine3 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrCrossBandLine4 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrCrossBandLine5 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCrossBandLine6 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CFImpEs As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrCrossBandLine7 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents XrCrossBandLine8 As DevExpress.XtraReports.UI.XRCrossBandLine
    Friend WithEvents CFresid As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    ''' <summary>
    ''' These four fields carry one row's measurement from GetTextMis to SetCellPos. They are
    ''' overwritten on every detail row, so each cell reads the height of the row currently
    ''' printing.
    ''' </summary>
    Private neighborCellText As String
    Private neighborCellWidthPixels As Integer
    Private neighborCellSizePixels As SizeF
    Private neighborCellHeightReportUnits As Single
    Private RHLP As RepHLP
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell

    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Each row is measured before its cells print, because SetCellPos reads the height measured
        ' here.
        GetTextMis()
    End Sub

    ''' <summary>
    ''' Computes how tall the description becomes once wrapped into XrTableCell23's width, and
    ''' leaves the result in neighborCellHeightReportUnits.
    ''' </summary>
    Private Sub GetTextMis()
        ' Create a graphic to measure the text.
        Dim gr As Graphics = Graphics.FromHwnd(IntPtr.Zero)

        ' Get the text.
        neighborCellText = Me.GetCurrentColumnValue("DescRiga").ToString()

        ' Measure the neighbor cell using its font.
        neighborCellWidthPixels = RHLP.ConvertFromReportUnitToPixels(Me.XrTableCell23.WidthF, Me)
        ' Passing the cell width as the layout width makes MeasureString wrap the text, so longer
        ' descriptions give a taller size. The string format copies the cell's alignment and
        ' word-wrap setting, so the text is measured under the same rules the cell prints with.
        neighborCellSizePixels = gr.MeasureString( _
            neighborCellText, Me.XrTableCell23.Font, neighborCellWidthPixels, _
            DevExpress.XtraPrinting.BrickStringFormat.Create(Me.XrTableCell23.TextAlignment, Me.XrTableCell23.WordWrap).Value _
        )

        ' Clear resources.
        gr.Dispose()
        
        ' The pixel height is rounded to whole pixels before it is converted back to report units;
        ' for example, 37.6 px becomes 38 px.
        neighborCellHeightReportUnits = RHLP.ConvertFromPixelsToReportUnit(CInt(Fix(Math.Round(neighborCellSizePixels.Height))), Me)
    End Sub
    ''' <summary>
    ''' Keeps the cell's X and sets its Y so that its middle lands halfway down the measured height.
    ''' With a measured height of 60 and a cell height of 20, Y = 60/2 − 20/2 = 20, so the cell
    ''' spans 20 to 40. If the cell is taller than the measured text, Y becomes negative.
    ''' </summary>
    Private Sub SetCellPos( ByVal _xrCell As DevExpress.XtraReports.UI.XRTableCell)
        _xrCell.LocationF = New PointF(_xrCell.LocationF.X, neighborCellHeightReportUnits / 2 - _xrCell.SizeF.Height / 2)
    End Sub
    Private Sub XrTableCell24_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell24.BeforePrint
        ' The text is read as a decimal, so any text whose value is zero, such as "0" or "0.00",
        ' leaves the cell blank.
        If CDec(XrTableCell24.Text) = 0 Then XrTableCell24.Text = ""
        SetCellPos(Me.XrTableCell24)
    End Sub
    Private Sub XrTableCell25_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell25.BeforePrint
        ' Same zero-hiding and centring as XrTableCell24.
        If CDec(XrTableCell25.Text) = 0 Then XrTableCell25.Text = ""
        SetCellPos(Me.XrTableCell25)
    End Sub

    Private Sub XrTableCell26_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell26.BeforePrint
        ' Same zero-hiding and centring as XrTableCell24.
        If CDec(XrTableCell26.Text) = 0 Then XrTableCell26.Text = ""
        SetCellPos(Me.XrTableCell26)
    End Sub

    Private Sub XrTableCell27_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell27.BeforePrint
        ' In Visual Basic, comparing a string to Nothing is also true for an empty string, so an
        ' empty cell or one reading ",0" prints "0". Unlike the cells above, this cell shows zero
        ' instead of hiding it.
        If XrTableCell27.Text = Nothing Or XrTableCell27.Text = ",0" Then XrTableCell27.Text = "0"
        SetCellPos(Me.XrTableCell27)
    End Sub

    Private Sub XrTableCell28_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell28.BeforePrint
        ' This cell is only centred; its bound text is left unchanged.
        SetCellPos(Me.XrTableCell28)
    End Sub
    ''' <summary>
    ''' This cell is only centred; its bound text is left unchanged.
    ''' </summary>
    Private Sub XrTableCell30_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell30.BeforePrint
        SetCellPos(Me.XrTableCell30)

    End Sub

  
End Class
End Namespace
