' Shared helper for data-entry forms: the form injects its form, data panel or tab control, grids,
' navigator, toolbar and binding source through write-only properties, and sets feature flags
' through the Has* properties. SetDataNav is the central call: it switches the toolbar between
' browse and edit state, then makes the editors read-only or writable and turns record navigation
' on or off to match. Layout helpers centre the panels, and the toggle methods switch between the
' list and detail views. Shared functions turn text, numbers and dates into SQL literals and
' append filters to SQL strings.
Imports Microsoft.VisualBasic
Imports System.Data.SQLite
Imports DevExpress.XtraEditors.Controls

Namespace FACTURAprj
''' <summary>
''' Holds references to the controls of one form, so every injected reference that a method uses
''' must be set before that method is called.
''' </summary>
Public Class CommonHLP
    Inherits DevExpress.XtraEditors.Controls.Localizer

    ' campi delle proprietà
    Private ThisForm As Form = Nothing
    ''' <summary>
    ''' Has no declared type, so it is an Object whose Top, Left, Height, Visible and Controls
    ''' members are resolved late, at run time.
    ''' </summary>
    Private pDataPanel = Nothing
    Private pTabPanel As DevExpress.XtraTab.XtraTabControl = Nothing
    Private pDataNav As DevExpress.XtraEditors.DataNavigator = Nothing
    Private pGrid As DevExpress.XtraGrid.GridControl = Nothing
    Private pDetailGrid As DevExpress.XtraGrid.GridControl = Nothing
    ''' <summary>
    ''' Toolbar whose items are looked up by name ("BtnNew", "BtnSave", "BtnToggle" and so on), so
    ''' those names must exist on it.
    ''' </summary>
    Private pBarManager As Syncfusion.Windows.Forms.Tools.ToolStripEx = Nothing
    ''' <summary>
    ''' Only its Count is read, in SetDataNav, to tell whether any records exist.
    ''' </summary>
    Private BSource As BindingSource
    
    ' OPZIONI
    Private AddOption As Boolean = False
    Private EditOption As Boolean = False
    Private DelOption As Boolean = False
    ''' <summary>
    ''' Gates access to "BtnFilter" and "BtnFilterUndo" in SetDataNav.
    ''' </summary>
    Private SearchOption As Boolean = False
    ''' <summary>
    ''' Read as "a filter is currently applied": in browse state it enables BtnFilterUndo and
    ''' disables BtnFilter.
    ''' </summary>
    Private FilterOption As Boolean = False
    Private ReportOption As Boolean
    ''' <summary>
    ''' Record count captured at each SetDataNav call; zero disables the buttons that need a current
    ''' row.
    ''' </summary>
    Private NREC As Integer

    Public WriteOnly Property ActForm() As Form
        Set(ByVal value As Form)
            ThisForm = value
        End Set
    End Property

    Public WriteOnly Property FormPanel() As Object
        Set(ByVal value As Object)
            pDataPanel = value
        End Set
    End Property

    Public WriteOnly Property TabFormPanel() As DevExpress.XtraTab.XtraTabControl
        Set(ByVal value As DevExpress.XtraTab.XtraTabControl)
            pTabPanel = value
        End Set
    End Property

    Public WriteOnly Property FormDataNav() As DevExpress.XtraEditors.DataNavigator
        Set(ByVal value As DevExpress.XtraEditors.DataNavigator)
            pDataNav = value
        End Set
    End Property

    Public WriteOnly Property FormGrid() As DevExpress.XtraGrid.GridControl
        Set(ByVal value As DevExpress.XtraGrid.GridControl)
            pGrid = value
        End Set
    End Property

    Public WriteOnly Property FormDetailGrid() As DevExpress.XtraGrid.GridControl
        Set(ByVal value As DevExpress.XtraGrid.GridControl)
            pDetailGrid = value
        End Set
    End Property

    Public WriteOnly Property FormBarMng() As Syncfusion.Windows.Forms.Tools.ToolStripEx
        Set(ByVal value As Syncfusion.Windows.Forms.Tools.ToolStripEx)
            pBarManager = value
        End Set
    End Property

    Public WriteOnly Property ThisBindingSource() As BindingSource
        Set(ByVal value As BindingSource)
            BSource = value
        End Set
    End Property

    ''' <summary>
    ''' The flags below also decide which toolbar items SetDataNav touches, so an item such as
    ''' "BtnEdit" is looked up only while its flag is True.
    ''' </summary>
    Public Property HasAdd() As Boolean
        Get
            Return AddOption
        End Get
        Set(ByVal value As Boolean)
            AddOption = value
        End Set
    End Property

    Public Property HasEdit() As Boolean
        Get
            Return EditOption
        End Get
        Set(ByVal value As Boolean)
            EditOption = value
        End Set
    End Property

    Public Property HasDel() As Boolean
        Get
            Return DelOption
        End Get
        Set(ByVal value As Boolean)
            DelOption = value
        End Set
    End Property

    Public Property HasSearch() As Boolean
        Get
            Return SearchOption
        End Get
        Set(ByVal value As Boolean)
            SearchOption = value
        End Set
    End Property

    Public Property HasFilter() As Boolean
        Get
            Return FilterOption
        End Get
        Set(ByVal value As Boolean)
            FilterOption = value
        End Set
    End Property

    Public Property HasReport() As Boolean
        Get
            Return ReportOption
        End Get
        Set(ByVal value As Boolean)
            ReportOption = value
        End Set
    End Property

    ''' <summary>
    ''' setta la posizione dei comandi close e min nella title bar
    ''' </summary>
    ''' <param name="_FrmWidth">larghezza form</param>
    ''' <param name="_BtnClose">bottone chiusura</param>
    ''' <param name="_BtnMin">bottone minimizza</param>
    Public Sub SetTitleBar(ByVal _FrmWidth As Integer, ByRef _BtnClose As DevExpress.XtraEditors.SimpleButton, ByRef _BtnMin As DevExpress.XtraEditors.SimpleButton)
        ' Puts the close button 20 px from the right edge, e.g. width 800 and button width 30 give
        ' Left 750.
        _BtnClose.Left = _FrmWidth - _BtnClose.Width - 20
        ' The minimize button sits 2 px left of close: with a 30 px button, 750 - 30 - 2 = 718.
        _BtnMin.Left = _BtnClose.Left - _BtnMin.Width - 2
    End Sub

    ''' <summary>
    ''' setta la posizione dei comandi close e min nella title bar e anno corrente
    ''' </summary>
    ''' <param name="_FrmWidth">larghezza form</param>
    ''' <param name="_BtnClose">bottone chiusura</param>
    ''' <param name="_BtnMin">bottone minimizza</param>
    ''' <param name="_TitleLbl">etichetta titolo</param>
    ''' <param name="_AnnoLbl">etichetta anno</param>
    ''' <param name="_AnnoCombo">combo anno</param>
    Public Sub SetTitleBar(ByVal _FrmWidth As Integer, ByRef _BtnClose As DevExpress.XtraEditors.SimpleButton, ByRef _BtnMin As DevExpress.XtraEditors.SimpleButton, ByRef _TitleLbl As Label, ByRef _AnnoLbl As Label, ByRef _AnnoCombo As DevExpress.XtraEditors.ComboBoxEdit)
        _BtnClose.Left = _FrmWidth - _BtnClose.Width - 20
        _BtnMin.Left = _BtnClose.Left - _BtnMin.Width - 2
        ' The year label and combo are chained to the right of the title label, so a longer title
        ' pushes both to the right.
        _AnnoLbl.Left = _TitleLbl.Left + _TitleLbl.Width
        _AnnoCombo.Left = _AnnoLbl.Left + _AnnoLbl.Width
    End Sub

    ''' <summary>
    ''' centra il pannello dati o il tabcontrol
    ''' </summary>
    Public Sub SetStdPos()
        ' Each centring step runs only for controls that were injected, but ThisForm must be set
        ' for either step to work.
        If Not IsNothing(pTabPanel) Then
            With pTabPanel
                ' Vertical centring uses the client height, e.g. client 600 and panel 400 give Top
                ' 100; the Double result of / is rounded when stored in the Integer property.
                .Top = (ThisForm.ClientSize.Height / 2) - (.Height / 2)
                .Left = (ThisForm.Width - .Width) / 2
            End With
        End If
        If Not IsNothing(pDataPanel) Then
            With pDataPanel
                .Top = (ThisForm.ClientSize.Height / 2) - (.Height / 2)
                ' Horizontal centring uses the outer form Width, not ClientSize.
                .Left = (ThisForm.Width - .Width) / 2
            End With
        End If
        If Not IsNothing(pGrid) Then
            pGrid.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' Unlike SetStdPos, nothing is checked for Nothing here, so the tab control, data panel and
    ''' detail grid must all be set.
    ''' </summary>
    Public Sub SetMastDetTabPos()
        With pTabPanel
            .Top = (ThisForm.ClientSize.Height / 2) - (.Height / 2)
            .Left = (ThisForm.Width - .Width) / 2
        End With
        With pDataPanel
            ' The data panel goes to the top of the first tab page and the detail grid directly
            ' under it, so the detail grid's position depends on the panel's height.
            .Top = pTabPanel.TabPages(0).Top
            .Left = (pTabPanel.Width - .Width) / 2
        End With
        With pDetailGrid
            .Top = pTabPanel.TabPages(0).Top + pDataPanel.Height
            .Left = (pTabPanel.Width - .Width) / 2
            ' Fills the rest of the first page, leaving a 20 px margin: page top 25 and panel
            ' height 300 give grid Top 325, and a page height of 500 gives Height 500 - 345 = 155.
            .Height = pTabPanel.TabPages(0).Height - (.Top + 20)
        End With
        If Not IsNothing(pGrid) Then
            pGrid.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' setta mode read only per controlli nel form
    ''' </summary>
    ''' <param name="_ModeReadOnly">mode boolean</param>
    Public Sub SetDataCtrl(ByVal _ModeReadOnly As Boolean)
        Dim F As Control
        Dim T As String = ""
        For Each F In pDataPanel.Controls
            ' Labels and buttons are skipped, so they stay usable in both modes.
            If TypeOf F Is Label Or TypeOf F Is DevExpress.XtraEditors.SimpleButton Then
            Else
                T = F.GetType.ToString
                SetMode(F, T, _ModeReadOnly)
            End If
        Next
    End Sub

    ''' <summary>
    ''' setta mode read only per controlli in tab page
    ''' </summary>
    ''' <param name="_ModeReadOnly">mode boolean</param>
    Public Sub SetTabDataCtrl(ByVal _ModeReadOnly As Boolean)
        Dim C As Control
        Dim T As String = ""
        Dim F1 As Control
        Dim F2 As Control
        Dim P As DevExpress.XtraTab.XtraTabPage
        ' Walks only Panels placed directly on each tab page, plus one level of Panels nested
        ' inside them; grids and any other controls placed directly on a page are left alone.
        For Each P In pTabPanel.TabPages
            For Each C In P.Controls
                If TypeOf C Is DevExpress.XtraGrid.GridControl Then
                ElseIf TypeOf C Is Panel Then
                    For Each F1 In C.Controls
                        If TypeOf F1 Is Label Or TypeOf F1 Is DevExpress.XtraEditors.SimpleButton Then
                        ElseIf TypeOf F1 Is Panel Then
                            ' Controls in the inner panel are not filtered, but SetMode ignores
                            ' any type it does not list, so labels there are unaffected.
                            For Each F2 In F1.Controls
                                T = F2.GetType.ToString
                                SetMode(F2, T, _ModeReadOnly)
                            Next
                        Else
                            T = F1.GetType.ToString
                            SetMode(F1, T, _ModeReadOnly)
                        End If
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Matches the exact runtime type name, so a subclass of a listed editor is not matched and is
    ''' left unchanged.
    ''' </summary>
    Private Sub SetMode(ByVal c As Control, ByVal TS As String, ByVal _Mode As Boolean)
        If TS = "DevExpress.XtraEditors.TextEdit" Then
            CType(c, DevExpress.XtraEditors.TextEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.DateEdit" Then
            CType(c, DevExpress.XtraEditors.DateEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.LookUpEdit" Then
            CType(c, DevExpress.XtraEditors.LookUpEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.ComboBoxEdit" Then
            CType(c, DevExpress.XtraEditors.ComboBoxEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.GridLookUpEdit" Then
            CType(c, DevExpress.XtraEditors.GridLookUpEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.SpinEdit" Then
            CType(c, DevExpress.XtraEditors.SpinEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.CheckEdit" Then
            CType(c, DevExpress.XtraEditors.CheckEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.ButtonEdit" Then
            ' ButtonEdit is disabled rather than set read-only, so its buttons cannot be clicked
            ' while in read-only mode.
            CType(c, DevExpress.XtraEditors.ButtonEdit).Enabled = Not _Mode
        ElseIf TS = "DevExpress.XtraEditors.RadioGroup" Then
            CType(c, DevExpress.XtraEditors.RadioGroup).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.MemoEdit" Then
            CType(c, DevExpress.XtraEditors.MemoEdit).Properties.ReadOnly = _Mode
        ElseIf TS = "DevExpress.XtraEditors.CalcEdit" Then
            CType(c, DevExpress.XtraEditors.CalcEdit).Properties.ReadOnly = _Mode
        End If
    End Sub

    ''' <summary>
    ''' toggle pannello dati/lista
    ''' </summary>
    Public Sub ShowHideStdList()
        If pDataPanel.Visible = True Then
            pDataPanel.Visible = False
            ' The caption names the view the next click will show: "Dettaglio" while the list is
            ' visible, "Elenco" while the detail is visible.
            pBarManager.Items("BtnToggle").Text = "  Dettaglio  "
        Else
            pDataPanel.Visible = True
            pBarManager.Items("BtnToggle").Text = "    Elenco    "
        End If
        ' Keeps the grid and the data panel mutually exclusive after either branch.
        pGrid.Visible = Not pDataPanel.Visible
    End Sub

    ''' <summary>
    ''' toggle tabcontrol/lista
    ''' </summary>
    Public Sub ShowHideTabList()
        If pTabPanel.Visible Then
            pTabPanel.Visible = False
            pBarManager.Items("BtnToggle").Text = "  Dettaglio  "
        Else
            pTabPanel.Visible = True
            pBarManager.Items("BtnToggle").Text = "    Elenco    "
        End If
        ' Same rule as ShowHideStdList, but with the tab control as the detail view.
        pGrid.Visible = Not pTabPanel.Visible
    End Sub

    ''' <summary>
    ''' set ToolBar buttons
    ''' </summary>
    ''' <param name="BtnName">button clicked</param>
    Public Sub SetDataNav(ByVal BtnName As String)
        ' Sample the count first, so the browse branch can disable row-dependent buttons when the
        ' source is empty.
        NREC = BSource.Count
        Select Case BtnName
            ' Browse state, entered on start-up or after Undo: Save and Undo are off, and New
            ' follows HasAdd.
            Case "STD", "BtnUndo"
                With pBarManager.Items
                    If HasEdit Then .Item("BtnEdit").Enabled = True
                    .Item("BtnNew").Enabled = AddOption
                    .Item("BtnSave").Enabled = False
                    If HasDel Then .Item("BtnDel").Enabled = DelOption
                    .Item("BtnUndo").Enabled = False
                    If Not IsNothing(pGrid) Then
                        .Item("BtnToggle").Enabled = True
                    End If
                    If HasReport Then .Item("BtnPreview").Enabled = True
                    If HasSearch Then
                        .Item("BtnFilter").Enabled = Not HasFilter
                        .Item("BtnFilterUndo").Enabled = HasFilter
                    End If
                    ' With no records, the delete, edit, preview and filter buttons are turned off
                    ' again after being enabled just above.
                    If NREC = 0 Then
                        If HasDel Then .Item("BtnDel").Enabled = False
                        If HasEdit Then .Item("BtnEdit").Enabled = False
                        If HasReport Then .Item("BtnPreview").Enabled = False
                        If HasSearch Then
                            .Item("BtnFilter").Enabled = False
                            .Item("BtnFilterUndo").Enabled = False
                        End If
                    End If
                End With

            ' Edit state: only Save and Undo stay active, so the user must finish or cancel before
            ' doing anything else.
            Case "BtnEdit", "BtnNew"
                With pBarManager.Items
                    .Item("BtnNew").Enabled = False
                    .Item("BtnSave").Enabled = True
                    If HasDel Then .Item("BtnDel").Enabled = False
                    .Item("BtnUndo").Enabled = True
                    If HasEdit Then .Item("BtnEdit").Enabled = False
                    If Not IsNothing(pGrid) Then
                        .Item("BtnToggle").Enabled = False
                    End If
                    If HasReport Then .Item("BtnPreview").Enabled = False
                    If HasSearch Then
                        .Item("BtnFilter").Enabled = False
                        .Item("BtnFilterUndo").Enabled = False
                    End If
                End With
        End Select

        ' The state of Save decides the editors' mode: Save enabled means edit state, so the
        ' editors become writable. A BtnName that matches neither case leaves the toolbar
        ' unchanged and only reapplies this mode.
        If Not IsNothing(pTabPanel) Then
            SetTabDataCtrl(Not pBarManager.Items("BtnSave").Enabled)
        Else
            SetDataCtrl(Not pBarManager.Items("BtnSave").Enabled)
        End If

        ' Record navigation is allowed only outside edit state, so the bound row cannot change in
        ' the middle of an edit.
        SetRecNav(Not pBarManager.Items("BtnSave").Enabled)
    End Sub

    Private Sub SetRecNav(ByVal _Mode As Boolean)
        With pDataNav.Buttons
            .First.Enabled = _Mode
            .Prev.Enabled = _Mode
            .Next.Enabled = _Mode
            .Last.Enabled = _Mode
        End With
    End Sub

    ''' <summary>
    ''' scalatura fotografie
    ''' </summary>
    ''' <param name="OldImage">immagine originaria</param>
    ''' <param name="TargetHeight">nuova altezza</param>
    ''' <param name="TargetWidth">nuova larghezza</param>
    ''' <returns>immagine ridimensionata</returns>
    ''' <remarks>nuova immagine ridimensionata</remarks>
    Public Function ScaleImage(ByVal OldImage As Image, ByVal TargetHeight As Integer, ByVal TargetWidth As Integer) As Image
        Dim Height As Integer
        Dim Width As Integer
        Height = TargetHeight
        ' Scale to the target height while keeping the aspect ratio: a 400x300 image at height 100
        ' gives width 133 (rounded).
        Width = Height / OldImage.Height * OldImage.Width
        ' If that is too wide, fit the width instead: an 800x200 image at target 100x200 gives
        ' width 400 > 200, so width 200 and height 200/800*200 = 50.
        If Width > TargetWidth Then
            Width = TargetWidth
            Height = Width / OldImage.Width * OldImage.Height
        End If
        Return New Bitmap(OldImage, Width, Height)

    End Function

    Public Function NewSqlString(ByVal _OriginalSql As String, ByVal _filterString As String) As String
        Dim wherepos, orderpos
        Dim newstring
        Dim cWhereStr As String
        ' InStr is 1-based and case-insensitive here, and returns 0 when the text is not found.
        orderpos = InStr(1, _OriginalSql, "ORDER BY", CompareMethod.Text)
        wherepos = InStr(1, _OriginalSql, "WHERE", CompareMethod.Text)
        cWhereStr = " WHERE "
        ' Any occurrence of the text WHERE makes the filter an extra AND condition.
        If wherepos > 0 Then cWhereStr = " AND "
        If orderpos > 0 Then
            ' Inserts the filter before ORDER BY, e.g. "SELECT * FROM T ORDER BY A" with "X=1"
            ' gives "SELECT * FROM T  WHERE X=1 ORDER BY A".
            newstring = Mid(_OriginalSql, 1, orderpos - 1) & cWhereStr & _filterString & " " & Mid(_OriginalSql, orderpos)
        Else
            newstring = _OriginalSql & cWhereStr & _filterString
        End If
        Return newstring
    End Function

#Region "Function Sql"
    Shared Function cvTxtToDB(ByVal T As String) As String
        Dim r As String
        ' Empty or Nothing text becomes the unquoted SQL NULL keyword.
        If IsDBNull(T) Or IsNothing(T) Or T = "" Then
            Return "NULL"
        Else
            T = Trim(T)
            r = Replace(T, Chr(34), Chr(39), , , CompareMethod.Binary)
            ' Doubles each single quote and wraps the trimmed text in single quotes, e.g. L'Aquila
            ' becomes 'L''Aquila'.
            r = Replace(T, Chr(39), Chr(39) & Chr(39), , , CompareMethod.Binary)
            Return Chr(39) & r & Chr(39)
        End If
    End Function

    Shared Function cvNumToDB(ByVal n As String, ByVal defaultValue As String) As String
        If String.IsNullOrEmpty(n) Then Return defaultValue
        ' Treats input as Italian-style: "1.234,56" loses its thousands dots and gets a decimal
        ' point, giving 1234.56.
        n = n.Replace(".", "")
        n = n.Replace(",", ".")
        Dim parsed As Decimal
        If Not Decimal.TryParse(n, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, parsed) Then
            ' Unparsable text returns the default unchanged, and so does empty input, so the
            ' caller chooses the SQL fallback.
            Return defaultValue
        End If
        Return parsed.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
    Shared Function cvDateToDB(ByVal D As Object) As String
        ' CDate uses the current culture to parse strings and throws on values it cannot convert;
        ' the output is a quoted ISO date such as '2000-01-31'.
        Return Chr(39) & Format(CDate(D), "yyyy-MM-dd") & Chr(39)
    End Function
#End Region

#Region "Function Dati"
    ''' <summary>
    ''' Nothing and "" both return the default.
    ''' </summary>
    Shared Function TestNull(ByVal value As String, ByVal defaultValue As String) As String
        If String.IsNullOrEmpty(value) Then
            Return defaultValue
        Else
            Return value
        End If
    End Function
    Shared Function TestNullDecimal(ByVal value As String, ByVal defaultValue As Double) As Double
        Dim ris As Double
        ' Parses with the current culture and returns the default when parsing fails, including
        ' when the value is Nothing.
        If Double.TryParse(value, ris) Then
            Return ris
        Else
            Return defaultValue
        End If
    End Function
#End Region

End Class
End Namespace
