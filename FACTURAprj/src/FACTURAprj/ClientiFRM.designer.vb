Namespace FACTURAprj
Partial Class ClientiFRM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label10 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim SexLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim PIVALabel As System.Windows.Forms.Label
        Dim CodFisLabel As System.Windows.Forms.Label
        Dim RifNazioneLabel As System.Windows.Forms.Label
        Dim ComuneEsteroLabel As System.Windows.Forms.Label
        Dim ProvAzLabel As System.Windows.Forms.Label
        Dim CAPAzLabel As System.Windows.Forms.Label
        Dim RifComuneLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim Descr2Label As System.Windows.Forms.Label
        Dim Descr1Label As System.Windows.Forms.Label
        Dim TitoloLabel As System.Windows.Forms.Label
        Dim RifTipoLabel As System.Windows.Forms.Label
        Dim NoteCliLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim CellLabel As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim DescrIvaLabel As System.Windows.Forms.Label
        Dim BancaClienteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientiFRM))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.ClientiDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
        Me.StatiEstDS = New FACTURAprj.StatiEstDS()
        Me.StatiEsteriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatiEsteriTableAdapter = New FACTURAprj.StatiEstDSTableAdapters.StatiEsteriTableAdapter()
        Me.ComuniDS = New FACTURAprj.ComuniDS()
        Me.ComuniITBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComuniITTableAdapter = New FACTURAprj.ComuniDSTableAdapters.ComuniITTableAdapter()
        Me.TabDataPanel = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BrthDate = New DevExpress.XtraEditors.DateEdit()
        Me.StatoNasc = New DevExpress.XtraEditors.RadioGroup()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SexRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.btnCfis = New DevExpress.XtraEditors.SimpleButton()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RifTipoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.PIVATextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodFisText = New DevExpress.XtraEditors.TextEdit()
        Me.RifNazioneLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComuneEsteroTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ProvAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CAPAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RifComuneLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IndirizzoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Descr2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Descr1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TitoloComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.NoteCliMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WebTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FaxTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CellTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnToggle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.BtnDel = New System.Windows.Forms.ToolStripButton()
        Me.LbSpace = New System.Windows.Forms.ToolStripLabel()
        Me.BtnSave = New System.Windows.Forms.ToolStripButton()
        Me.BtnUndo = New System.Windows.Forms.ToolStripButton()
        Me.LbSpace1 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnContatti = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnPreview = New System.Windows.Forms.ToolStripButton()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Me.DataList = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescr1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescr2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIndirizzo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifComune = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComuneEstero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRifNazione = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodFis = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTel1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTel2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCell = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFax = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colWeb = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colIDref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCellRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRifCli = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDref1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNomRef1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelRef1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCellRef1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRifCli1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Label10 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        SexLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        PIVALabel = New System.Windows.Forms.Label()
        CodFisLabel = New System.Windows.Forms.Label()
        RifNazioneLabel = New System.Windows.Forms.Label()
        ComuneEsteroLabel = New System.Windows.Forms.Label()
        ProvAzLabel = New System.Windows.Forms.Label()
        CAPAzLabel = New System.Windows.Forms.Label()
        RifComuneLabel = New System.Windows.Forms.Label()
        IndirizzoLabel = New System.Windows.Forms.Label()
        Descr2Label = New System.Windows.Forms.Label()
        Descr1Label = New System.Windows.Forms.Label()
        TitoloLabel = New System.Windows.Forms.Label()
        RifTipoLabel = New System.Windows.Forms.Label()
        NoteCliLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        CellLabel = New System.Windows.Forms.Label()
        Tel2Label = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        DescrIvaLabel = New System.Windows.Forms.Label()
        BancaClienteLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatiEstDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatiEsteriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniITBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDataPanel.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BrthDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrthDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatoNasc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SexRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifTipoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIVATextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodFisText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifNazioneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuneEsteroTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAPAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifComuneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndirizzoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descr2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descr1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitoloComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NoteCliMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaxTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(147, 405)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(84, 13)
        Label10.TabIndex = 95
        Label10.Text = "Luogo di nascita"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.White
        Label8.Location = New System.Drawing.Point(78, 378)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(121, 13)
        Label8.TabIndex = 93
        Label8.Text = " Altri dati anagrafici "
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(152, 443)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(82, 13)
        Label9.TabIndex = 91
        Label9.Text = "Data di nascita:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(118, 525)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(119, 13)
        Label7.TabIndex = 90
        Label7.Text = "Stato estero di nascita:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(104, 499)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(133, 13)
        Label6.TabIndex = 89
        Label6.Text = "Comune di nascita (Italia):"
        '
        'SexLabel
        '
        SexLabel.AutoSize = True
        SexLabel.Location = New System.Drawing.Point(193, 471)
        SexLabel.Name = "SexLabel"
        SexLabel.Size = New System.Drawing.Size(39, 13)
        SexLabel.TabIndex = 88
        SexLabel.Text = "Sesso:"
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Location = New System.Drawing.Point(154, 338)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(62, 13)
        Tel1Label.TabIndex = 72
        Tel1Label.Text = "Telefono 1:"
        '
        'PIVALabel
        '
        PIVALabel.AutoSize = True
        PIVALabel.Location = New System.Drawing.Point(155, 312)
        PIVALabel.Name = "PIVALabel"
        PIVALabel.Size = New System.Drawing.Size(63, 13)
        PIVALabel.TabIndex = 70
        PIVALabel.Text = "Partita IVA:"
        '
        'CodFisLabel
        '
        CodFisLabel.AutoSize = True
        CodFisLabel.Location = New System.Drawing.Point(137, 286)
        CodFisLabel.Name = "CodFisLabel"
        CodFisLabel.Size = New System.Drawing.Size(78, 13)
        CodFisLabel.TabIndex = 69
        CodFisLabel.Text = "Codice Fiscale:"
        '
        'RifNazioneLabel
        '
        RifNazioneLabel.AutoSize = True
        RifNazioneLabel.Location = New System.Drawing.Point(90, 260)
        RifNazioneLabel.Name = "RifNazioneLabel"
        RifNazioneLabel.Size = New System.Drawing.Size(131, 13)
        RifNazioneLabel.TabIndex = 68
        RifNazioneLabel.Text = "Stato estero di residenza:"
        '
        'ComuneEsteroLabel
        '
        ComuneEsteroLabel.AutoSize = True
        ComuneEsteroLabel.Location = New System.Drawing.Point(70, 234)
        ComuneEsteroLabel.Name = "ComuneEsteroLabel"
        ComuneEsteroLabel.Size = New System.Drawing.Size(152, 13)
        ComuneEsteroLabel.TabIndex = 67
        ComuneEsteroLabel.Text = "Comune di residenza (estero):"
        '
        'ProvAzLabel
        '
        ProvAzLabel.AutoSize = True
        ProvAzLabel.Location = New System.Drawing.Point(315, 208)
        ProvAzLabel.Name = "ProvAzLabel"
        ProvAzLabel.Size = New System.Drawing.Size(79, 13)
        ProvAzLabel.TabIndex = 66
        ProvAzLabel.Text = "Sigla provincia:"
        '
        'CAPAzLabel
        '
        CAPAzLabel.AutoSize = True
        CAPAzLabel.Location = New System.Drawing.Point(176, 208)
        CAPAzLabel.Name = "CAPAzLabel"
        CAPAzLabel.Size = New System.Drawing.Size(43, 13)
        CAPAzLabel.TabIndex = 65
        CAPAzLabel.Text = "C.A.P.:"
        '
        'RifComuneLabel
        '
        RifComuneLabel.AutoSize = True
        RifComuneLabel.Location = New System.Drawing.Point(76, 182)
        RifComuneLabel.Name = "RifComuneLabel"
        RifComuneLabel.Size = New System.Drawing.Size(145, 13)
        RifComuneLabel.TabIndex = 64
        RifComuneLabel.Text = "Comune di residenza (Italia):"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(167, 156)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(51, 13)
        IndirizzoLabel.TabIndex = 63
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'Descr2Label
        '
        Descr2Label.AutoSize = True
        Descr2Label.Location = New System.Drawing.Point(84, 129)
        Descr2Label.Name = "Descr2Label"
        Descr2Label.Size = New System.Drawing.Size(129, 13)
        Descr2Label.TabIndex = 62
        Descr2Label.Text = "Nome / Denominazione 2:"
        '
        'Descr1Label
        '
        Descr1Label.AutoSize = True
        Descr1Label.Location = New System.Drawing.Point(67, 103)
        Descr1Label.Name = "Descr1Label"
        Descr1Label.Size = New System.Drawing.Size(147, 13)
        Descr1Label.TabIndex = 61
        Descr1Label.Text = "Cognome / Denominazione 1:"
        '
        'TitoloLabel
        '
        TitoloLabel.AutoSize = True
        TitoloLabel.Location = New System.Drawing.Point(179, 77)
        TitoloLabel.Name = "TitoloLabel"
        TitoloLabel.Size = New System.Drawing.Size(37, 13)
        TitoloLabel.TabIndex = 60
        TitoloLabel.Text = "Titolo:"
        '
        'RifTipoLabel
        '
        RifTipoLabel.AutoSize = True
        RifTipoLabel.Location = New System.Drawing.Point(117, 51)
        RifTipoLabel.Name = "RifTipoLabel"
        RifTipoLabel.Size = New System.Drawing.Size(102, 13)
        RifTipoLabel.TabIndex = 59
        RifTipoLabel.Text = "Sostituto d'imposta:"
        '
        'NoteCliLabel
        '
        NoteCliLabel.AutoSize = True
        NoteCliLabel.Location = New System.Drawing.Point(91, 207)
        NoteCliLabel.Name = "NoteCliLabel"
        NoteCliLabel.Size = New System.Drawing.Size(34, 13)
        NoteCliLabel.TabIndex = 22
        NoteCliLabel.Text = "Note:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(70, 171)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(54, 13)
        WebLabel.TabIndex = 22
        WebLabel.Text = "Sito Web:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(89, 145)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(39, 13)
        EmailLabel.TabIndex = 21
        EmailLabel.Text = "E-mail:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(97, 119)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(29, 13)
        FaxLabel.TabIndex = 20
        FaxLabel.Text = "Fax:"
        '
        'CellLabel
        '
        CellLabel.AutoSize = True
        CellLabel.Location = New System.Drawing.Point(74, 93)
        CellLabel.Name = "CellLabel"
        CellLabel.Size = New System.Drawing.Size(52, 13)
        CellLabel.TabIndex = 18
        CellLabel.Text = "Cellulare:"
        '
        'Tel2Label
        '
        Tel2Label.AutoSize = True
        Tel2Label.Location = New System.Drawing.Point(63, 67)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.Size = New System.Drawing.Size(62, 13)
        Tel2Label.TabIndex = 15
        Tel2Label.Text = "Telefono 2:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(174, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(31, 13)
        Label2.TabIndex = 18
        Label2.Text = "CAB:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(32, 126)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(70, 13)
        Label5.TabIndex = 17
        Label5.Text = "Codice IBAN:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(54, 100)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(50, 13)
        Label4.TabIndex = 16
        Label4.Text = "Comune:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(55, 74)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(51, 13)
        Label3.TabIndex = 15
        Label3.Text = "Indirizzo:"
        '
        'DescrIvaLabel
        '
        DescrIvaLabel.AutoSize = True
        DescrIvaLabel.Location = New System.Drawing.Point(74, 48)
        DescrIvaLabel.Name = "DescrIvaLabel"
        DescrIvaLabel.Size = New System.Drawing.Size(28, 13)
        DescrIvaLabel.TabIndex = 13
        DescrIvaLabel.Text = "ABI:"
        '
        'BancaClienteLabel
        '
        BancaClienteLabel.AutoSize = True
        BancaClienteLabel.Location = New System.Drawing.Point(25, 22)
        BancaClienteLabel.Name = "BancaClienteLabel"
        BancaClienteLabel.Size = New System.Drawing.Size(76, 13)
        BancaClienteLabel.TabIndex = 3
        BancaClienteLabel.Text = "Banca Cliente:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.LblCaption)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1025, 44)
        Me.Panel1.TabIndex = 183
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(636, 9)
        Me.BtnClose.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(34, 18)
        Me.BtnClose.TabIndex = 129
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'BtnMin
        '
        Me.BtnMin.AllowFocus = False
        Me.BtnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMin.ImageIndex = 1
        Me.BtnMin.ImageList = Me.TbPanelImg
        Me.BtnMin.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnMin.Location = New System.Drawing.Point(591, 9)
        Me.BtnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(34, 18)
        Me.BtnMin.TabIndex = 128
        '
        'LblCaption
        '
        Me.LblCaption.AutoSize = True
        Me.LblCaption.BackColor = System.Drawing.Color.Transparent
        Me.LblCaption.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblCaption.Location = New System.Drawing.Point(62, 12)
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(147, 18)
        Me.LblCaption.TabIndex = 123
        Me.LblCaption.Text = "Archivio CLIENTI"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'DS
        '
        Me.DS.DataSetName = "ClientiDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "Clienti"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'StatiEstDS
        '
        Me.StatiEstDS.DataSetName = "StatiEstDS"
        Me.StatiEstDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatiEsteriBindingSource
        '
        Me.StatiEsteriBindingSource.DataMember = "StatiEsteri"
        Me.StatiEsteriBindingSource.DataSource = Me.StatiEstDS
        '
        'StatiEsteriTableAdapter
        '
        Me.StatiEsteriTableAdapter.ClearBeforeFill = True
        '
        'ComuniDS
        '
        Me.ComuniDS.DataSetName = "ComuniDS"
        Me.ComuniDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComuniITBindingSource
        '
        Me.ComuniITBindingSource.DataMember = "ComuniIT"
        Me.ComuniITBindingSource.DataSource = Me.ComuniDS
        '
        'ComuniITTableAdapter
        '
        Me.ComuniITTableAdapter.ClearBeforeFill = True
        '
        'TabDataPanel
        '
        Me.TabDataPanel.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.TabDataPanel.Appearance.Options.UseBackColor = True
        Me.TabDataPanel.AppearancePage.Header.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabDataPanel.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDataPanel.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.TabDataPanel.AppearancePage.Header.Options.UseBackColor = True
        Me.TabDataPanel.AppearancePage.Header.Options.UseFont = True
        Me.TabDataPanel.AppearancePage.Header.Options.UseForeColor = True
        Me.TabDataPanel.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TabDataPanel.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TabDataPanel.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDataPanel.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.White
        Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabDataPanel.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.TabDataPanel.AppearancePage.PageClient.BackColor = System.Drawing.Color.Gainsboro
        Me.TabDataPanel.AppearancePage.PageClient.Options.UseBackColor = True
        Me.TabDataPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabDataPanel.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabDataPanel.Location = New System.Drawing.Point(31, 126)
        Me.TabDataPanel.Name = "TabDataPanel"
        Me.TabDataPanel.PaintStyleName = "PropertyView"
        Me.TabDataPanel.SelectedTabPage = Me.XtraTabPage1
        Me.TabDataPanel.Size = New System.Drawing.Size(639, 654)
        Me.TabDataPanel.TabIndex = 189
        Me.TabDataPanel.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.TabDataPanel.Visible = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Controls.Add(Me.Panel2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(639, 633)
        Me.XtraTabPage1.TabPageWidth = 150
        Me.XtraTabPage1.Text = "Anagrafica"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BrthDate)
        Me.Panel2.Controls.Add(Label10)
        Me.Panel2.Controls.Add(Me.StatoNasc)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Me.LookUpEdit2)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Me.LookUpEdit1)
        Me.Panel2.Controls.Add(SexLabel)
        Me.Panel2.Controls.Add(Me.SexRadioGroup)
        Me.Panel2.Controls.Add(Me.btnCfis)
        Me.Panel2.Controls.Add(Tel1Label)
        Me.Panel2.Controls.Add(Me.Tel1TextEdit)
        Me.Panel2.Controls.Add(Me.RifTipoRadioGroup)
        Me.Panel2.Controls.Add(PIVALabel)
        Me.Panel2.Controls.Add(Me.PIVATextEdit)
        Me.Panel2.Controls.Add(CodFisLabel)
        Me.Panel2.Controls.Add(Me.CodFisText)
        Me.Panel2.Controls.Add(RifNazioneLabel)
        Me.Panel2.Controls.Add(Me.RifNazioneLookUpEdit)
        Me.Panel2.Controls.Add(ComuneEsteroLabel)
        Me.Panel2.Controls.Add(Me.ComuneEsteroTextEdit)
        Me.Panel2.Controls.Add(ProvAzLabel)
        Me.Panel2.Controls.Add(Me.ProvAzTextEdit)
        Me.Panel2.Controls.Add(CAPAzLabel)
        Me.Panel2.Controls.Add(Me.CAPAzTextEdit)
        Me.Panel2.Controls.Add(RifComuneLabel)
        Me.Panel2.Controls.Add(Me.RifComuneLookUpEdit)
        Me.Panel2.Controls.Add(IndirizzoLabel)
        Me.Panel2.Controls.Add(Me.IndirizzoTextEdit)
        Me.Panel2.Controls.Add(Descr2Label)
        Me.Panel2.Controls.Add(Me.Descr2TextEdit)
        Me.Panel2.Controls.Add(Descr1Label)
        Me.Panel2.Controls.Add(Me.Descr1TextEdit)
        Me.Panel2.Controls.Add(TitoloLabel)
        Me.Panel2.Controls.Add(Me.TitoloComboBoxEdit)
        Me.Panel2.Controls.Add(RifTipoLabel)
        Me.Panel2.Location = New System.Drawing.Point(14, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(612, 583)
        Me.Panel2.TabIndex = 47
        '
        'BrthDate
        '
        Me.BrthDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "BirthDate", True))
        Me.BrthDate.EditValue = Nothing
        Me.BrthDate.Location = New System.Drawing.Point(239, 440)
        Me.BrthDate.Name = "BrthDate"
        Me.BrthDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BrthDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BrthDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.BrthDate.Size = New System.Drawing.Size(104, 20)
        Me.BrthDate.TabIndex = 14
        '
        'StatoNasc
        '
        Me.StatoNasc.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "LuogoNasc", True))
        Me.StatoNasc.EditValue = CType(0, Short)
        Me.StatoNasc.Location = New System.Drawing.Point(239, 399)
        Me.StatoNasc.Name = "StatoNasc"
        Me.StatoNasc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatoNasc.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.StatoNasc.Properties.Appearance.Options.UseFont = True
        Me.StatoNasc.Properties.Appearance.Options.UseForeColor = True
        Me.StatoNasc.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Italia"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Stato estero")})
        Me.StatoNasc.Size = New System.Drawing.Size(215, 26)
        Me.StatoNasc.TabIndex = 13
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "StatoEstNasc", True))
        Me.LookUpEdit2.Location = New System.Drawing.Point(239, 522)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDStato", "IDnaz", 51, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Denominazione", "Nazione", 84, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DataSource = Me.StatiEsteriBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Denominazione"
        Me.LookUpEdit2.Properties.DropDownRows = 15
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "IDStato"
        Me.LookUpEdit2.Size = New System.Drawing.Size(214, 20)
        Me.LookUpEdit2.TabIndex = 17
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ComuneNasc", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(238, 496)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDComune", "ID Comune", 76, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Comune", "Comune", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Provincia", "Provincia", 53, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Regione", "Regione", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CAP", "CAP", 30, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodCat", "Cod Cat", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.ComuniITBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Comune"
        Me.LookUpEdit1.Properties.DropDownRows = 20
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "IDComune"
        Me.LookUpEdit1.Size = New System.Drawing.Size(215, 20)
        Me.LookUpEdit1.TabIndex = 16
        '
        'SexRadioGroup
        '
        Me.SexRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Sex", True))
        Me.SexRadioGroup.Location = New System.Drawing.Point(238, 467)
        Me.SexRadioGroup.Name = "SexRadioGroup"
        Me.SexRadioGroup.Properties.AllowFocused = False
        Me.SexRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "M"), New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "F")})
        Me.SexRadioGroup.Size = New System.Drawing.Size(96, 23)
        Me.SexRadioGroup.TabIndex = 15
        '
        'btnCfis
        '
        Me.btnCfis.AllowFocus = False
        Me.btnCfis.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnCfis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCfis.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCfis.Appearance.Options.UseBackColor = True
        Me.btnCfis.Appearance.Options.UseFont = True
        Me.btnCfis.Appearance.Options.UseForeColor = True
        Me.btnCfis.Appearance.Options.UseTextOptions = True
        Me.btnCfis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCfis.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCfis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCfis.Enabled = False
        Me.btnCfis.Image = My.Resources.Resources.CfisTestW
        Me.btnCfis.Location = New System.Drawing.Point(381, 280)
        Me.btnCfis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCfis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCfis.Name = "btnCfis"
        Me.btnCfis.Size = New System.Drawing.Size(86, 26)
        Me.btnCfis.TabIndex = 75
        Me.btnCfis.Text = " Genera"
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Tel1", True))
        Me.Tel1TextEdit.Location = New System.Drawing.Point(221, 335)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Properties.MaxLength = 15
        Me.Tel1TextEdit.Size = New System.Drawing.Size(153, 20)
        Me.Tel1TextEdit.TabIndex = 12
        '
        'RifTipoRadioGroup
        '
        Me.RifTipoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifTipo", True))
        Me.RifTipoRadioGroup.EditValue = CType(False, Boolean)
        Me.RifTipoRadioGroup.Location = New System.Drawing.Point(221, 46)
        Me.RifTipoRadioGroup.Name = "RifTipoRadioGroup"
        Me.RifTipoRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(True, Boolean), "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(False, Boolean), "No")})
        Me.RifTipoRadioGroup.Size = New System.Drawing.Size(104, 22)
        Me.RifTipoRadioGroup.TabIndex = 0
        '
        'PIVATextEdit
        '
        Me.PIVATextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "PIVA", True))
        Me.PIVATextEdit.Location = New System.Drawing.Point(221, 309)
        Me.PIVATextEdit.Name = "PIVATextEdit"
        Me.PIVATextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIVATextEdit.Properties.Appearance.Options.UseFont = True
        Me.PIVATextEdit.Properties.MaxLength = 11
        Me.PIVATextEdit.Size = New System.Drawing.Size(140, 20)
        Me.PIVATextEdit.TabIndex = 11
        '
        'CodFisText
        '
        Me.CodFisText.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CodFis", True))
        Me.CodFisText.Location = New System.Drawing.Point(222, 283)
        Me.CodFisText.Name = "CodFisText"
        Me.CodFisText.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodFisText.Properties.Appearance.Options.UseFont = True
        Me.CodFisText.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodFisText.Properties.MaxLength = 16
        Me.CodFisText.Size = New System.Drawing.Size(152, 20)
        Me.CodFisText.TabIndex = 10
        '
        'RifNazioneLookUpEdit
        '
        Me.RifNazioneLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifNazione", True))
        Me.RifNazioneLookUpEdit.Location = New System.Drawing.Point(222, 257)
        Me.RifNazioneLookUpEdit.Name = "RifNazioneLookUpEdit"
        Me.RifNazioneLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifNazioneLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifNazioneLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDStato", "IDnaz", 51, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Denominazione", "Nazione", 84, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifNazioneLookUpEdit.Properties.DataSource = Me.StatiEsteriBindingSource
        Me.RifNazioneLookUpEdit.Properties.DisplayMember = "Denominazione"
        Me.RifNazioneLookUpEdit.Properties.DropDownRows = 15
        Me.RifNazioneLookUpEdit.Properties.NullText = ""
        Me.RifNazioneLookUpEdit.Properties.ValueMember = "IDStato"
        Me.RifNazioneLookUpEdit.Size = New System.Drawing.Size(214, 20)
        Me.RifNazioneLookUpEdit.TabIndex = 9
        '
        'ComuneEsteroTextEdit
        '
        Me.ComuneEsteroTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ComuneEstero", True))
        Me.ComuneEsteroTextEdit.Location = New System.Drawing.Point(222, 231)
        Me.ComuneEsteroTextEdit.Name = "ComuneEsteroTextEdit"
        Me.ComuneEsteroTextEdit.Properties.MaxLength = 50
        Me.ComuneEsteroTextEdit.Size = New System.Drawing.Size(214, 20)
        Me.ComuneEsteroTextEdit.TabIndex = 8
        '
        'ProvAzTextEdit
        '
        Me.ProvAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "PROVcli", True))
        Me.ProvAzTextEdit.Location = New System.Drawing.Point(400, 205)
        Me.ProvAzTextEdit.Name = "ProvAzTextEdit"
        Me.ProvAzTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ProvAzTextEdit.Properties.MaxLength = 2
        Me.ProvAzTextEdit.Size = New System.Drawing.Size(36, 20)
        Me.ProvAzTextEdit.TabIndex = 7
        '
        'CAPAzTextEdit
        '
        Me.CAPAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CAPcli", True))
        Me.CAPAzTextEdit.Location = New System.Drawing.Point(222, 205)
        Me.CAPAzTextEdit.Name = "CAPAzTextEdit"
        Me.CAPAzTextEdit.Properties.MaxLength = 5
        Me.CAPAzTextEdit.Size = New System.Drawing.Size(58, 20)
        Me.CAPAzTextEdit.TabIndex = 6
        '
        'RifComuneLookUpEdit
        '
        Me.RifComuneLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifComune", True))
        Me.RifComuneLookUpEdit.Location = New System.Drawing.Point(221, 179)
        Me.RifComuneLookUpEdit.Name = "RifComuneLookUpEdit"
        Me.RifComuneLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifComuneLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifComuneLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDComune", "ID Comune", 76, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Comune", "Comune", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Provincia", "Provincia", 53, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Regione", "Regione", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CAP", "CAP", 30, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodCat", "Cod Cat", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifComuneLookUpEdit.Properties.DataSource = Me.ComuniITBindingSource
        Me.RifComuneLookUpEdit.Properties.DisplayMember = "Comune"
        Me.RifComuneLookUpEdit.Properties.DropDownRows = 20
        Me.RifComuneLookUpEdit.Properties.NullText = ""
        Me.RifComuneLookUpEdit.Properties.ValueMember = "IDComune"
        Me.RifComuneLookUpEdit.Size = New System.Drawing.Size(215, 20)
        Me.RifComuneLookUpEdit.TabIndex = 5
        '
        'IndirizzoTextEdit
        '
        Me.IndirizzoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Indirizzo", True))
        Me.IndirizzoTextEdit.Location = New System.Drawing.Point(221, 153)
        Me.IndirizzoTextEdit.Name = "IndirizzoTextEdit"
        Me.IndirizzoTextEdit.Properties.MaxLength = 50
        Me.IndirizzoTextEdit.Size = New System.Drawing.Size(306, 20)
        Me.IndirizzoTextEdit.TabIndex = 4
        '
        'Descr2TextEdit
        '
        Me.Descr2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Descr2", True))
        Me.Descr2TextEdit.Location = New System.Drawing.Point(221, 126)
        Me.Descr2TextEdit.Name = "Descr2TextEdit"
        Me.Descr2TextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descr2TextEdit.Properties.Appearance.Options.UseFont = True
        Me.Descr2TextEdit.Properties.MaxLength = 40
        Me.Descr2TextEdit.Size = New System.Drawing.Size(306, 20)
        Me.Descr2TextEdit.TabIndex = 3
        '
        'Descr1TextEdit
        '
        Me.Descr1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Descr1", True))
        Me.Descr1TextEdit.Location = New System.Drawing.Point(221, 100)
        Me.Descr1TextEdit.Name = "Descr1TextEdit"
        Me.Descr1TextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descr1TextEdit.Properties.Appearance.Options.UseFont = True
        Me.Descr1TextEdit.Properties.MaxLength = 40
        Me.Descr1TextEdit.Size = New System.Drawing.Size(306, 20)
        Me.Descr1TextEdit.TabIndex = 2
        '
        'TitoloComboBoxEdit
        '
        Me.TitoloComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Titolo", True))
        Me.TitoloComboBoxEdit.Location = New System.Drawing.Point(221, 74)
        Me.TitoloComboBoxEdit.Name = "TitoloComboBoxEdit"
        Me.TitoloComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TitoloComboBoxEdit.Properties.Items.AddRange(New Object() {"Sig.", "Sig.ra", "Spett.le", "Dott.", "Ing."})
        Me.TitoloComboBoxEdit.Properties.MaxLength = 10
        Me.TitoloComboBoxEdit.Size = New System.Drawing.Size(89, 20)
        Me.TitoloComboBoxEdit.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.Panel3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(639, 633)
        Me.XtraTabPage2.TabPageWidth = 150
        Me.XtraTabPage2.Text = "Comunicazioni / Note"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(NoteCliLabel)
        Me.Panel3.Controls.Add(Me.NoteCliMemoEdit)
        Me.Panel3.Controls.Add(WebLabel)
        Me.Panel3.Controls.Add(Me.WebTextEdit)
        Me.Panel3.Controls.Add(EmailLabel)
        Me.Panel3.Controls.Add(Me.EmailTextEdit)
        Me.Panel3.Controls.Add(FaxLabel)
        Me.Panel3.Controls.Add(Me.FaxTextEdit)
        Me.Panel3.Controls.Add(CellLabel)
        Me.Panel3.Controls.Add(Me.CellTextEdit)
        Me.Panel3.Controls.Add(Tel2Label)
        Me.Panel3.Controls.Add(Me.Tel2TextEdit)
        Me.Panel3.Location = New System.Drawing.Point(68, 72)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(512, 438)
        Me.Panel3.TabIndex = 11
        '
        'NoteCliMemoEdit
        '
        Me.NoteCliMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NoteCli", True))
        Me.NoteCliMemoEdit.Location = New System.Drawing.Point(130, 204)
        Me.NoteCliMemoEdit.Name = "NoteCliMemoEdit"
        Me.NoteCliMemoEdit.Size = New System.Drawing.Size(332, 153)
        Me.NoteCliMemoEdit.TabIndex = 6
        '
        'WebTextEdit
        '
        Me.WebTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Web", True))
        Me.WebTextEdit.Location = New System.Drawing.Point(130, 168)
        Me.WebTextEdit.Name = "WebTextEdit"
        Me.WebTextEdit.Properties.MaxLength = 50
        Me.WebTextEdit.Size = New System.Drawing.Size(209, 20)
        Me.WebTextEdit.TabIndex = 5
        '
        'EmailTextEdit
        '
        Me.EmailTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Email", True))
        Me.EmailTextEdit.Location = New System.Drawing.Point(130, 142)
        Me.EmailTextEdit.Name = "EmailTextEdit"
        Me.EmailTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.EmailTextEdit.Properties.MaxLength = 50
        Me.EmailTextEdit.Size = New System.Drawing.Size(209, 20)
        Me.EmailTextEdit.TabIndex = 4
        '
        'FaxTextEdit
        '
        Me.FaxTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Fax", True))
        Me.FaxTextEdit.Location = New System.Drawing.Point(130, 116)
        Me.FaxTextEdit.Name = "FaxTextEdit"
        Me.FaxTextEdit.Properties.MaxLength = 15
        Me.FaxTextEdit.Size = New System.Drawing.Size(153, 20)
        Me.FaxTextEdit.TabIndex = 3
        '
        'CellTextEdit
        '
        Me.CellTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Cell", True))
        Me.CellTextEdit.Location = New System.Drawing.Point(130, 90)
        Me.CellTextEdit.Name = "CellTextEdit"
        Me.CellTextEdit.Properties.MaxLength = 15
        Me.CellTextEdit.Size = New System.Drawing.Size(153, 20)
        Me.CellTextEdit.TabIndex = 2
        '
        'Tel2TextEdit
        '
        Me.Tel2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Tel2", True))
        Me.Tel2TextEdit.Location = New System.Drawing.Point(130, 64)
        Me.Tel2TextEdit.Name = "Tel2TextEdit"
        Me.Tel2TextEdit.Properties.MaxLength = 15
        Me.Tel2TextEdit.Size = New System.Drawing.Size(153, 20)
        Me.Tel2TextEdit.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.Controls.Add(Me.Panel4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(639, 633)
        Me.XtraTabPage3.TabPageWidth = 150
        Me.XtraTabPage3.Text = "Banca"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.TextEdit6)
        Me.Panel4.Controls.Add(Label2)
        Me.Panel4.Controls.Add(Label5)
        Me.Panel4.Controls.Add(Label4)
        Me.Panel4.Controls.Add(Label3)
        Me.Panel4.Controls.Add(DescrIvaLabel)
        Me.Panel4.Controls.Add(Me.TextEdit5)
        Me.Panel4.Controls.Add(Me.TextEdit4)
        Me.Panel4.Controls.Add(Me.TextEdit3)
        Me.Panel4.Controls.Add(Me.TextEdit2)
        Me.Panel4.Controls.Add(Me.TextEdit1)
        Me.Panel4.Controls.Add(BancaClienteLabel)
        Me.Panel4.Location = New System.Drawing.Point(83, 105)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(439, 170)
        Me.Panel4.TabIndex = 3
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "BancaClie", True))
        Me.TextEdit6.Location = New System.Drawing.Point(107, 19)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 50
        Me.TextEdit6.Size = New System.Drawing.Size(297, 20)
        Me.TextEdit6.TabIndex = 0
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IBANclie", True))
        Me.TextEdit5.Location = New System.Drawing.Point(109, 123)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit5.Properties.MaxLength = 27
        Me.TextEdit5.Size = New System.Drawing.Size(149, 20)
        Me.TextEdit5.TabIndex = 5
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ComuneBancaClie", True))
        Me.TextEdit4.Location = New System.Drawing.Point(109, 97)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit4.Properties.MaxLength = 50
        Me.TextEdit4.Size = New System.Drawing.Size(297, 20)
        Me.TextEdit4.TabIndex = 4
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IndirBancaClie", True))
        Me.TextEdit3.Location = New System.Drawing.Point(109, 71)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit3.Properties.MaxLength = 50
        Me.TextEdit3.Size = New System.Drawing.Size(297, 20)
        Me.TextEdit3.TabIndex = 3
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CABclie", True))
        Me.TextEdit2.Location = New System.Drawing.Point(211, 45)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.MaxLength = 5
        Me.TextEdit2.Size = New System.Drawing.Size(47, 20)
        Me.TextEdit2.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ABIClie", True))
        Me.TextEdit1.Location = New System.Drawing.Point(107, 45)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.MaxLength = 5
        Me.TextEdit1.Size = New System.Drawing.Size(47, 20)
        Me.TextEdit1.TabIndex = 1
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnToggle, Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1, Me.BtnContatti, Me.ToolStripLabel5, Me.BtnPreview})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.VS2005
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1025, 47)
        Me.BarMng.TabIndex = 196
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Metro
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Enabled = False
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel1.Text = "  "
        '
        'BtnToggle
        '
        Me.BtnToggle.Image = CType(resources.GetObject("BtnToggle.Image"), System.Drawing.Image)
        Me.BtnToggle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnToggle.Name = "BtnToggle"
        Me.BtnToggle.Size = New System.Drawing.Size(63, 44)
        Me.BtnToggle.Text = "Dettaglio"
        Me.BtnToggle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel2.Enabled = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel2.Text = "  "
        '
        'BtnEdit
        '
        Me.BtnEdit.Image = CType(resources.GetObject("BtnEdit.Image"), System.Drawing.Image)
        Me.BtnEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(60, 44)
        Me.BtnEdit.Text = "Modifica"
        Me.BtnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnNew
        '
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(71, 44)
        Me.BtnNew.Text = "   Nuovo   "
        Me.BtnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnDel
        '
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnDel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(55, 44)
        Me.BtnDel.Text = "Elimina"
        Me.BtnDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LbSpace
        '
        Me.LbSpace.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LbSpace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LbSpace.Enabled = False
        Me.LbSpace.Name = "LbSpace"
        Me.LbSpace.Size = New System.Drawing.Size(16, 44)
        Me.LbSpace.Text = "  "
        '
        'BtnSave
        '
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(60, 44)
        Me.BtnSave.Text = "Registra"
        Me.BtnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnUndo
        '
        Me.BtnUndo.Image = CType(resources.GetObject("BtnUndo.Image"), System.Drawing.Image)
        Me.BtnUndo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnUndo.Name = "BtnUndo"
        Me.BtnUndo.Size = New System.Drawing.Size(55, 44)
        Me.BtnUndo.Text = "Annulla"
        Me.BtnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LbSpace1
        '
        Me.LbSpace1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LbSpace1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LbSpace1.Enabled = False
        Me.LbSpace1.Name = "LbSpace1"
        Me.LbSpace1.Size = New System.Drawing.Size(16, 44)
        Me.LbSpace1.Text = "  "
        '
        'BtnContatti
        '
        Me.BtnContatti.Image = CType(resources.GetObject("BtnContatti.Image"), System.Drawing.Image)
        Me.BtnContatti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnContatti.Name = "BtnContatti"
        Me.BtnContatti.Size = New System.Drawing.Size(57, 44)
        Me.BtnContatti.Text = "Contatti"
        Me.BtnContatti.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel5.Enabled = False
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel5.Text = "  "
        '
        'BtnPreview
        '
        Me.BtnPreview.Image = CType(resources.GetObject("BtnPreview.Image"), System.Drawing.Image)
        Me.BtnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPreview.Name = "BtnPreview"
        Me.BtnPreview.Size = New System.Drawing.Size(73, 44)
        Me.BtnPreview.Text = "  Stampe  "
        Me.BtnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DataNavImg
        '
        Me.DataNavImg.ImageStream = CType(resources.GetObject("DataNavImg.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.DataNavImg.TransparentColor = System.Drawing.Color.Transparent
        Me.DataNavImg.Images.SetKeyName(0, "FirstS.png")
        Me.DataNavImg.Images.SetKeyName(1, "LastS.png")
        Me.DataNavImg.Images.SetKeyName(2, "NextS.png")
        Me.DataNavImg.Images.SetKeyName(3, "PrevS.png")
        '
        'DataNav
        '
        Me.DataNav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataNav.Appearance.BackColor = System.Drawing.Color.White
        Me.DataNav.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataNav.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataNav.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DataNav.Appearance.Options.UseBackColor = True
        Me.DataNav.Appearance.Options.UseBorderColor = True
        Me.DataNav.Appearance.Options.UseFont = True
        Me.DataNav.Appearance.Options.UseForeColor = True
        Me.DataNav.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DataNav.Buttons.Append.Hint = "Nuovo record"
        Me.DataNav.Buttons.Append.Visible = False
        Me.DataNav.Buttons.CancelEdit.Visible = False
        Me.DataNav.Buttons.EndEdit.Visible = False
        Me.DataNav.Buttons.First.ImageIndex = 0
        Me.DataNav.Buttons.ImageList = Me.DataNavImg
        Me.DataNav.Buttons.Last.ImageIndex = 1
        Me.DataNav.Buttons.Next.ImageIndex = 2
        Me.DataNav.Buttons.NextPage.Visible = False
        Me.DataNav.Buttons.Prev.ImageIndex = 3
        Me.DataNav.Buttons.PrevPage.Visible = False
        Me.DataNav.Buttons.Remove.Visible = False
        Me.DataNav.DataSource = Me.BS
        Me.DataNav.Location = New System.Drawing.Point(377, 817)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 197
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
        '
        'DataList
        '
        Me.DataList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataList.DataMember = Nothing
        Me.DataList.DataSource = Me.BS
        Me.DataList.Location = New System.Drawing.Point(578, 295)
        Me.DataList.LookAndFeel.SkinName = "Metropolis"
        Me.DataList.MainView = Me.BandedGridView1
        Me.DataList.Name = "DataList"
        Me.DataList.Size = New System.Drawing.Size(354, 275)
        Me.DataList.TabIndex = 198
        Me.DataList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1, Me.CardView1, Me.GridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
        Me.BandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.Gainsboro
        Me.BandedGridView1.Appearance.Empty.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.BandedGridView1.Appearance.Row.Options.UseBackColor = True
        Me.BandedGridView1.Appearance.VertLine.BackColor = System.Drawing.Color.White
        Me.BandedGridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.BandedGridView1.BandPanelRowHeight = 30
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCliente, Me.colDescr1, Me.colDescr2, Me.colIndirizzo, Me.colRifComune, Me.colComuneEstero, Me.colRifNazione, Me.colCodFis, Me.colPIVA, Me.colTel1, Me.colTel2, Me.colCell, Me.colFax, Me.colEmail, Me.colWeb})
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.BandedGridView1.GridControl = Me.DataList
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsDetail.AllowZoomDetail = False
        Me.BandedGridView1.OptionsFind.AllowFindPanel = False
        Me.BandedGridView1.OptionsFind.ShowFindButton = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.OptionsView.ShowBands = False
        Me.BandedGridView1.OptionsView.ShowDetailButtons = False
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.BandedGridView1.OptionsView.ShowIndicator = False
        Me.BandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Elenco CLIENTI"
        Me.GridBand1.Columns.Add(Me.colIDCliente)
        Me.GridBand1.Columns.Add(Me.colDescr1)
        Me.GridBand1.Columns.Add(Me.colDescr2)
        Me.GridBand1.Columns.Add(Me.colIndirizzo)
        Me.GridBand1.Columns.Add(Me.colRifComune)
        Me.GridBand1.Columns.Add(Me.colComuneEstero)
        Me.GridBand1.Columns.Add(Me.colRifNazione)
        Me.GridBand1.Columns.Add(Me.colCodFis)
        Me.GridBand1.Columns.Add(Me.colPIVA)
        Me.GridBand1.Columns.Add(Me.colTel1)
        Me.GridBand1.Columns.Add(Me.colTel2)
        Me.GridBand1.Columns.Add(Me.colCell)
        Me.GridBand1.Columns.Add(Me.colFax)
        Me.GridBand1.Columns.Add(Me.colEmail)
        Me.GridBand1.Columns.Add(Me.colWeb)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 1040
        '
        'colIDCliente
        '
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Name = "colIDCliente"
        Me.colIDCliente.OptionsColumn.ReadOnly = True
        '
        'colDescr1
        '
        Me.colDescr1.Caption = "Nominativo / Ragione sociale"
        Me.colDescr1.FieldName = "Descr1"
        Me.colDescr1.Name = "colDescr1"
        Me.colDescr1.OptionsColumn.FixedWidth = True
        Me.colDescr1.Visible = True
        Me.colDescr1.Width = 270
        '
        'colDescr2
        '
        Me.colDescr2.Caption = "Descrizione (2)"
        Me.colDescr2.FieldName = "Descr2"
        Me.colDescr2.Name = "colDescr2"
        Me.colDescr2.OptionsColumn.FixedWidth = True
        Me.colDescr2.Visible = True
        Me.colDescr2.Width = 270
        '
        'colIndirizzo
        '
        Me.colIndirizzo.FieldName = "Indirizzo"
        Me.colIndirizzo.Name = "colIndirizzo"
        '
        'colRifComune
        '
        Me.colRifComune.FieldName = "RifComune"
        Me.colRifComune.Name = "colRifComune"
        '
        'colComuneEstero
        '
        Me.colComuneEstero.FieldName = "ComuneEstero"
        Me.colComuneEstero.Name = "colComuneEstero"
        '
        'colRifNazione
        '
        Me.colRifNazione.FieldName = "RifNazione"
        Me.colRifNazione.Name = "colRifNazione"
        '
        'colCodFis
        '
        Me.colCodFis.FieldName = "CodFis"
        Me.colCodFis.Name = "colCodFis"
        '
        'colPIVA
        '
        Me.colPIVA.FieldName = "PIVA"
        Me.colPIVA.Name = "colPIVA"
        '
        'colTel1
        '
        Me.colTel1.Caption = "Tel. (1)"
        Me.colTel1.FieldName = "Tel1"
        Me.colTel1.Name = "colTel1"
        Me.colTel1.OptionsColumn.FixedWidth = True
        Me.colTel1.Visible = True
        Me.colTel1.Width = 160
        '
        'colTel2
        '
        Me.colTel2.Caption = "Tel. (2)"
        Me.colTel2.FieldName = "Tel2"
        Me.colTel2.Name = "colTel2"
        Me.colTel2.OptionsColumn.FixedWidth = True
        Me.colTel2.Visible = True
        Me.colTel2.Width = 160
        '
        'colCell
        '
        Me.colCell.Caption = "Cellulare"
        Me.colCell.FieldName = "Cell"
        Me.colCell.Name = "colCell"
        Me.colCell.OptionsColumn.FixedWidth = True
        Me.colCell.Visible = True
        Me.colCell.Width = 160
        '
        'colFax
        '
        Me.colFax.Caption = "Fax"
        Me.colFax.FieldName = "Fax"
        Me.colFax.Name = "colFax"
        Me.colFax.Visible = True
        Me.colFax.Width = 20
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        '
        'colWeb
        '
        Me.colWeb.FieldName = "Web"
        Me.colWeb.Name = "colWeb"
        '
        'CardView1
        '
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDref, Me.colNomRef, Me.colTelRef, Me.colCellRef, Me.colRifCli})
        Me.CardView1.FocusedCardTopFieldIndex = 0
        Me.CardView1.GridControl = Me.DataList
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.Editable = False
        Me.CardView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'colIDref
        '
        Me.colIDref.FieldName = "IDref"
        Me.colIDref.Name = "colIDref"
        Me.colIDref.Visible = True
        Me.colIDref.VisibleIndex = 0
        '
        'colNomRef
        '
        Me.colNomRef.Caption = "Nominativo"
        Me.colNomRef.FieldName = "NomRef"
        Me.colNomRef.Name = "colNomRef"
        Me.colNomRef.Visible = True
        Me.colNomRef.VisibleIndex = 1
        '
        'colTelRef
        '
        Me.colTelRef.Caption = "Telefono"
        Me.colTelRef.FieldName = "TelRef"
        Me.colTelRef.Name = "colTelRef"
        Me.colTelRef.Visible = True
        Me.colTelRef.VisibleIndex = 2
        '
        'colCellRef
        '
        Me.colCellRef.Caption = "Cellulare"
        Me.colCellRef.FieldName = "CellRef"
        Me.colCellRef.Name = "colCellRef"
        Me.colCellRef.Visible = True
        Me.colCellRef.VisibleIndex = 3
        '
        'colRifCli
        '
        Me.colRifCli.FieldName = "RifCli"
        Me.colRifCli.Name = "colRifCli"
        Me.colRifCli.Visible = True
        Me.colRifCli.VisibleIndex = 4
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDref1, Me.colNomRef1, Me.colTelRef1, Me.colCellRef1, Me.colRifCli1})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.DataList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsDetail.AllowZoomDetail = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView1.ViewCaption = "Contatti"
        '
        'colIDref1
        '
        Me.colIDref1.FieldName = "IDref"
        Me.colIDref1.Name = "colIDref1"
        Me.colIDref1.Visible = True
        Me.colIDref1.VisibleIndex = 3
        '
        'colNomRef1
        '
        Me.colNomRef1.Caption = "Nominativo"
        Me.colNomRef1.FieldName = "NomRef"
        Me.colNomRef1.Name = "colNomRef1"
        Me.colNomRef1.OptionsColumn.FixedWidth = True
        Me.colNomRef1.Visible = True
        Me.colNomRef1.VisibleIndex = 0
        Me.colNomRef1.Width = 400
        '
        'colTelRef1
        '
        Me.colTelRef1.Caption = "Telefono"
        Me.colTelRef1.FieldName = "TelRef"
        Me.colTelRef1.Name = "colTelRef1"
        Me.colTelRef1.OptionsColumn.FixedWidth = True
        Me.colTelRef1.Visible = True
        Me.colTelRef1.VisibleIndex = 1
        Me.colTelRef1.Width = 200
        '
        'colCellRef1
        '
        Me.colCellRef1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCellRef1.AppearanceHeader.Options.UseFont = True
        Me.colCellRef1.Caption = "Cellulare"
        Me.colCellRef1.FieldName = "CellRef"
        Me.colCellRef1.Name = "colCellRef1"
        Me.colCellRef1.OptionsColumn.FixedWidth = True
        Me.colCellRef1.Visible = True
        Me.colCellRef1.VisibleIndex = 2
        Me.colCellRef1.Width = 200
        '
        'colRifCli1
        '
        Me.colRifCli1.FieldName = "RifCli"
        Me.colRifCli1.Name = "colRifCli1"
        '
        'ClientiFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1025, 874)
        Me.Controls.Add(Me.DataList)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.TabDataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ClientiFRM"
        Me.Text = "ClientiFRM"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatiEstDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatiEsteriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniITBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDataPanel.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BrthDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrthDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatoNasc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SexRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifTipoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIVATextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodFisText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifNazioneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuneEsteroTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAPAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifComuneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndirizzoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descr2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descr1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitoloComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NoteCliMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaxTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
