Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnagDittaFRM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label19 As System.Windows.Forms.Label
        Dim CodFisLabel As System.Windows.Forms.Label
        Dim CAPAzLabel As System.Windows.Forms.Label
        Dim ComuneAzLabel As System.Windows.Forms.Label
        Dim IndirizzoAzLabel As System.Windows.Forms.Label
        Dim DescrAz2Label As System.Windows.Forms.Label
        Dim DescrAz1Label As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim DesMarcaLabel As System.Windows.Forms.Label
        Dim DefIvaRifLabel As System.Windows.Forms.Label
        Dim ImpMinMarcaLabel As System.Windows.Forms.Label
        Dim MarcaBolloLabel As System.Windows.Forms.Label
        Dim ImpPrevSoggettoRALabel As System.Windows.Forms.Label
        Dim DescrRitAccLabel As System.Windows.Forms.Label
        Dim PercImponRitAccLabel As System.Windows.Forms.Label
        Dim RitAccPCLabel As System.Windows.Forms.Label
        Dim DescrCassaPrevLabel As System.Windows.Forms.Label
        Dim CassaPrevPCLabel As System.Windows.Forms.Label
        Dim DesRegimeMinLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnagDittaFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.AnagDittaDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.AnagDittaDSTableAdapters.AnagDittaTableAdapter()
        Me.IvaDS = New FACTURAprj.IvaDS()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IvaTableAdapter = New FACTURAprj.IvaDSTableAdapters.IvaTableAdapter()
        Me.ComuniDS = New FACTURAprj.ComuniDS()
        Me.ComuniITBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComuniITTableAdapter = New FACTURAprj.ComuniDSTableAdapters.ComuniITTableAdapter()
        Me.TabDataPanel = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.DesRegimeMinMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.RegimeMinimiRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.TipoAzRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LogoPic = New System.Windows.Forms.PictureBox()
        Me.DelLogoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LogoPathTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LogoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RifComuneLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.WebAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FaxAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel2AzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1AzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PivaAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodFisAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ProvAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CAPAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IndirizzoAzTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescrAz2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescrAz1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.RitEnasarcoPCSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.DescrRivInpsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RivInpsPCSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.EnasarcoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.ContribInpsRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DesMarcaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.DefIvaRifLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ImpMinMarcaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.MarcaBolloSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.DescrRitAccTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ImponRitAccPCSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.RitAccPCSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.DescrCassaPrevTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CassaPrevPCSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.RitAccontoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.CassaPrevRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ImpPrevSoggettoRACheckEdit = New DevExpress.XtraEditors.RadioGroup()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.BtnDel = New System.Windows.Forms.ToolStripButton()
        Me.LbSpace = New System.Windows.Forms.ToolStripLabel()
        Me.BtnSave = New System.Windows.Forms.ToolStripButton()
        Me.BtnUndo = New System.Windows.Forms.ToolStripButton()
        Me.LbSpace1 = New System.Windows.Forms.ToolStripLabel()
        Label19 = New System.Windows.Forms.Label()
        Dim WebAzLabel As System.Windows.Forms.Label
        Dim EmailAzLabel As System.Windows.Forms.Label
        Dim FaxAzLabel As System.Windows.Forms.Label
        Dim Tel2AzLabel As System.Windows.Forms.Label
        Dim Tel1AzLabel As System.Windows.Forms.Label
        Dim PivaAzLabel As System.Windows.Forms.Label
        Dim ProvAzLabel As System.Windows.Forms.Label
        WebAzLabel = New System.Windows.Forms.Label()
        EmailAzLabel = New System.Windows.Forms.Label()
        FaxAzLabel = New System.Windows.Forms.Label()
        Tel2AzLabel = New System.Windows.Forms.Label()
        Tel1AzLabel = New System.Windows.Forms.Label()
        PivaAzLabel = New System.Windows.Forms.Label()
        CodFisLabel = New System.Windows.Forms.Label()
        ProvAzLabel = New System.Windows.Forms.Label()
        CAPAzLabel = New System.Windows.Forms.Label()
        ComuneAzLabel = New System.Windows.Forms.Label()
        IndirizzoAzLabel = New System.Windows.Forms.Label()
        DescrAz2Label = New System.Windows.Forms.Label()
        DescrAz1Label = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        DesMarcaLabel = New System.Windows.Forms.Label()
        DefIvaRifLabel = New System.Windows.Forms.Label()
        ImpMinMarcaLabel = New System.Windows.Forms.Label()
        MarcaBolloLabel = New System.Windows.Forms.Label()
        ImpPrevSoggettoRALabel = New System.Windows.Forms.Label()
        DescrRitAccLabel = New System.Windows.Forms.Label()
        PercImponRitAccLabel = New System.Windows.Forms.Label()
        RitAccPCLabel = New System.Windows.Forms.Label()
        DescrCassaPrevLabel = New System.Windows.Forms.Label()
        CassaPrevPCLabel = New System.Windows.Forms.Label()
        DesRegimeMinLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniITBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDataPanel.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        CType(Me.DesRegimeMinMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegimeMinimiRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAzRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPathTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifComuneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaxAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel2AzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1AzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivaAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodFisAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAPAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndirizzoAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrAz2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrAz1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RitEnasarcoPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrRivInpsTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RivInpsPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnasarcoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContribInpsRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesMarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefIvaRifLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpMinMarcaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBolloSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrRitAccTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImponRitAccPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RitAccPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrCassaPrevTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CassaPrevPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RitAccontoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CassaPrevRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpPrevSoggettoRACheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Label19.Location = New System.Drawing.Point(576, 76)
        Label19.Name = "Label3"
        Label19.Size = New System.Drawing.Size(93, 13)
        Label19.TabIndex = 69
        Label19.Text = "Logo aziendale"
        '
        'WebAzLabel
        '
        WebAzLabel.AutoSize = True
        WebAzLabel.Location = New System.Drawing.Point(110, 362)
        WebAzLabel.Name = "WebAzLabel"
        WebAzLabel.Size = New System.Drawing.Size(54, 13)
        WebAzLabel.TabIndex = 24
        WebAzLabel.Text = "Sito Web:"
        '
        'EmailAzLabel
        '
        EmailAzLabel.AutoSize = True
        EmailAzLabel.Location = New System.Drawing.Point(126, 336)
        EmailAzLabel.Name = "EmailAzLabel"
        EmailAzLabel.Size = New System.Drawing.Size(39, 13)
        EmailAzLabel.TabIndex = 22
        EmailAzLabel.Text = "E-mail:"
        '
        'FaxAzLabel
        '
        FaxAzLabel.AutoSize = True
        FaxAzLabel.Location = New System.Drawing.Point(137, 310)
        FaxAzLabel.Name = "FaxAzLabel"
        FaxAzLabel.Size = New System.Drawing.Size(29, 13)
        FaxAzLabel.TabIndex = 20
        FaxAzLabel.Text = "Fax:"
        '
        'Tel2AzLabel
        '
        Tel2AzLabel.AutoSize = True
        Tel2AzLabel.Location = New System.Drawing.Point(103, 284)
        Tel2AzLabel.Name = "Tel2AzLabel"
        Tel2AzLabel.Size = New System.Drawing.Size(62, 13)
        Tel2AzLabel.TabIndex = 18
        Tel2AzLabel.Text = "Telefono 2:"
        '
        'Tel1AzLabel
        '
        Tel1AzLabel.AutoSize = True
        Tel1AzLabel.Location = New System.Drawing.Point(103, 258)
        Tel1AzLabel.Name = "Tel1AzLabel"
        Tel1AzLabel.Size = New System.Drawing.Size(62, 13)
        Tel1AzLabel.TabIndex = 16
        Tel1AzLabel.Text = "Telefono 1:"
        '
        'PivaAzLabel
        '
        PivaAzLabel.AutoSize = True
        PivaAzLabel.Location = New System.Drawing.Point(104, 232)
        PivaAzLabel.Name = "PivaAzLabel"
        PivaAzLabel.Size = New System.Drawing.Size(63, 13)
        PivaAzLabel.TabIndex = 14
        PivaAzLabel.Text = "Partita IVA:"
        '
        'CodFisLabel
        '
        CodFisLabel.AutoSize = True
        CodFisLabel.Location = New System.Drawing.Point(88, 206)
        CodFisLabel.Name = "CodFisAzLabel"
        CodFisLabel.Size = New System.Drawing.Size(76, 13)
        CodFisLabel.TabIndex = 12
        CodFisLabel.Text = "Codice fiscale:"
        '
        'ProvAzLabel
        '
        ProvAzLabel.AutoSize = True
        ProvAzLabel.Location = New System.Drawing.Point(292, 180)
        ProvAzLabel.Name = "ProvAzLabel"
        ProvAzLabel.Size = New System.Drawing.Size(79, 13)
        ProvAzLabel.TabIndex = 10
        ProvAzLabel.Text = "Sigla provincia:"
        '
        'CAPAzLabel
        '
        CAPAzLabel.AutoSize = True
        CAPAzLabel.Location = New System.Drawing.Point(124, 180)
        CAPAzLabel.Name = "CAPAzLabel"
        CAPAzLabel.Size = New System.Drawing.Size(43, 13)
        CAPAzLabel.TabIndex = 8
        CAPAzLabel.Text = "C.A.P.:"
        '
        'ComuneAzLabel
        '
        ComuneAzLabel.AutoSize = True
        ComuneAzLabel.Location = New System.Drawing.Point(115, 154)
        ComuneAzLabel.Name = "ComuneAzLabel"
        ComuneAzLabel.Size = New System.Drawing.Size(50, 13)
        ComuneAzLabel.TabIndex = 6
        ComuneAzLabel.Text = "Comune:"
        '
        'IndirizzoAzLabel
        '
        IndirizzoAzLabel.AutoSize = True
        IndirizzoAzLabel.Location = New System.Drawing.Point(116, 128)
        IndirizzoAzLabel.Name = "IndirizzoAzLabel"
        IndirizzoAzLabel.Size = New System.Drawing.Size(51, 13)
        IndirizzoAzLabel.TabIndex = 4
        IndirizzoAzLabel.Text = "Indirizzo:"
        '
        'DescrAz2Label
        '
        DescrAz2Label.AutoSize = True
        DescrAz2Label.Location = New System.Drawing.Point(67, 102)
        DescrAz2Label.Name = "DescrAz2Label"
        DescrAz2Label.Size = New System.Drawing.Size(95, 13)
        DescrAz2Label.TabIndex = 2
        DescrAz2Label.Text = "Ragione Sociale 2:"
        '
        'DescrAz1Label
        '
        DescrAz1Label.AutoSize = True
        DescrAz1Label.Location = New System.Drawing.Point(67, 76)
        DescrAz1Label.Name = "DescrAz1Label"
        DescrAz1Label.Size = New System.Drawing.Size(95, 13)
        DescrAz1Label.TabIndex = 0
        DescrAz1Label.Text = "Ragione Sociale 1:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(375, 45)
        Label8.Name = "Label2"
        Label8.Size = New System.Drawing.Size(76, 13)
        Label8.TabIndex = 101
        Label8.Text = "IVA di default:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(181, 170)
        Label22.Name = "Label4"
        Label22.Size = New System.Drawing.Size(113, 13)
        Label22.TabIndex = 100
        Label22.Text = "Descrizione in fattura:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(155, 144)
        Label10.Name = "RitEnasarcoPCLabel"
        Label10.Size = New System.Drawing.Size(138, 13)
        Label10.TabIndex = 99
        Label10.Text = "Ritenuta ENASARCO ( % ):"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(181, 71)
        Label13.Name = "DescrRivInpsLabel"
        Label13.Size = New System.Drawing.Size(113, 13)
        Label13.TabIndex = 98
        Label13.Text = "Descrizione in fattura:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(194, 45)
        Label25.Name = "RivInpsPCLabel"
        Label25.Size = New System.Drawing.Size(99, 13)
        Label25.TabIndex = 97
        Label25.Text = "Rivalsa INPS ( % ):"
        '
        'DesMarcaLabel
        '
        DesMarcaLabel.AutoSize = True
        DesMarcaLabel.Location = New System.Drawing.Point(205, 297)
        DesMarcaLabel.Name = "DesMarcaLabel"
        DesMarcaLabel.Size = New System.Drawing.Size(119, 13)
        DesMarcaLabel.TabIndex = 0
        DesMarcaLabel.Text = "Annotazione in fattura:"
        '
        'DefIvaRifLabel
        '
        DefIvaRifLabel.AutoSize = True
        DefIvaRifLabel.Location = New System.Drawing.Point(409, 60)
        DefIvaRifLabel.Name = "DefIvaRifLabel"
        DefIvaRifLabel.Size = New System.Drawing.Size(76, 13)
        DefIvaRifLabel.TabIndex = 58
        DefIvaRifLabel.Text = "IVA di default:"
        '
        'ImpMinMarcaLabel
        '
        ImpMinMarcaLabel.AutoSize = True
        ImpMinMarcaLabel.Location = New System.Drawing.Point(402, 271)
        ImpMinMarcaLabel.Name = "ImpMinMarcaLabel"
        ImpMinMarcaLabel.Size = New System.Drawing.Size(204, 13)
        ImpMinMarcaLabel.TabIndex = 0
        ImpMinMarcaLabel.Text = "Minimo imponibile per applicazione marca:"
        '
        'MarcaBolloLabel
        '
        MarcaBolloLabel.AutoSize = True
        MarcaBolloLabel.Location = New System.Drawing.Point(203, 271)
        MarcaBolloLabel.Name = "MarcaBolloLabel"
        MarcaBolloLabel.Size = New System.Drawing.Size(121, 13)
        MarcaBolloLabel.TabIndex = 0
        MarcaBolloLabel.Text = "Importo marca da bollo:"
        '
        'ImpPrevSoggettoRALabel
        '
        ImpPrevSoggettoRALabel.AutoSize = True
        ImpPrevSoggettoRALabel.Location = New System.Drawing.Point(41, 202)
        ImpPrevSoggettoRALabel.Name = "ImpPrevSoggettoRALabel"
        ImpPrevSoggettoRALabel.Size = New System.Drawing.Size(283, 13)
        ImpPrevSoggettoRALabel.TabIndex = 48
        ImpPrevSoggettoRALabel.Text = "Contributo previdenziale soggetto alla ritenuta d'acconto:"
        '
        'DescrRitAccLabel
        '
        DescrRitAccLabel.AutoSize = True
        DescrRitAccLabel.Location = New System.Drawing.Point(211, 173)
        DescrRitAccLabel.Name = "DescrRitAccLabel"
        DescrRitAccLabel.Size = New System.Drawing.Size(113, 13)
        DescrRitAccLabel.TabIndex = 47
        DescrRitAccLabel.Text = "Descrizione in fattura:"
        '
        'PercImponRitAccLabel
        '
        PercImponRitAccLabel.AutoSize = True
        PercImponRitAccLabel.Location = New System.Drawing.Point(433, 147)
        PercImponRitAccLabel.Name = "PercImponRitAccLabel"
        PercImponRitAccLabel.Size = New System.Drawing.Size(196, 13)
        PercImponRitAccLabel.TabIndex = 46
        PercImponRitAccLabel.Text = "Imponibile per ritenuta d'acconto ( % ):"
        '
        'RitAccPCLabel
        '
        RitAccPCLabel.AutoSize = True
        RitAccPCLabel.Location = New System.Drawing.Point(195, 147)
        RitAccPCLabel.Name = "RitAccPCLabel"
        RitAccPCLabel.Size = New System.Drawing.Size(129, 13)
        RitAccPCLabel.TabIndex = 44
        RitAccPCLabel.Text = "Ritenuta d'acconto ( % ):"
        '
        'DescrCassaPrevLabel
        '
        DescrCassaPrevLabel.AutoSize = True
        DescrCassaPrevLabel.Location = New System.Drawing.Point(211, 86)
        DescrCassaPrevLabel.Name = "DescrCassaPrevLabel"
        DescrCassaPrevLabel.Size = New System.Drawing.Size(113, 13)
        DescrCassaPrevLabel.TabIndex = 41
        DescrCassaPrevLabel.Text = "Descrizione in fattura:"
        '
        'CassaPrevPCLabel
        '
        CassaPrevPCLabel.AutoSize = True
        CassaPrevPCLabel.Location = New System.Drawing.Point(148, 60)
        CassaPrevPCLabel.Name = "CassaPrevPCLabel"
        CassaPrevPCLabel.Size = New System.Drawing.Size(176, 13)
        CassaPrevPCLabel.TabIndex = 40
        CassaPrevPCLabel.Text = "Contributo cassa previdenza ( % ):"
        CassaPrevPCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DesRegimeMinLabel
        '
        DesRegimeMinLabel.AutoSize = True
        DesRegimeMinLabel.Location = New System.Drawing.Point(171, 445)
        DesRegimeMinLabel.Name = "DesRegimeMinLabel"
        DesRegimeMinLabel.Size = New System.Drawing.Size(119, 13)
        DesRegimeMinLabel.TabIndex = 74
        DesRegimeMinLabel.Text = "Annotazione in fattura:"
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Files immagini ((*.jpg, *.bmp, *.png,)|*.jpg;*.bmp;*.png;|All Files (*.*)|*.*"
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
        Me.Panel1.Size = New System.Drawing.Size(1092, 44)
        Me.Panel1.TabIndex = 177
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(468, 6)
        Me.BtnClose.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(34, 18)
        Me.BtnClose.TabIndex = 129
        '
        'BtnMin
        '
        Me.BtnMin.AllowFocus = False
        Me.BtnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMin.ImageIndex = 1
        Me.BtnMin.ImageList = Me.TbPanelImg
        Me.BtnMin.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnMin.Location = New System.Drawing.Point(423, 6)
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
        Me.LblCaption.Size = New System.Drawing.Size(276, 18)
        Me.LblCaption.TabIndex = 123
        Me.LblCaption.Text = "Anagrafica Ditta / Professionista"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'DS
        '
        Me.DS.DataSetName = "AnagDittaDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "AnagDitta"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'IvaDS
        '
        Me.IvaDS.DataSetName = "IvaDS"
        Me.IvaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IvaBindingSource
        '
        Me.IvaBindingSource.DataMember = "Iva"
        Me.IvaBindingSource.DataSource = Me.IvaDS
        '
        'IvaTableAdapter
        '
        Me.IvaTableAdapter.ClearBeforeFill = True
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
        Me.TabDataPanel.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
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
        Me.TabDataPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabDataPanel.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabDataPanel.Location = New System.Drawing.Point(98, 135)
        Me.TabDataPanel.Name = "TabDataPanel"
        Me.TabDataPanel.PaintStyleName = "PropertyView"
        Me.TabDataPanel.SelectedTabPage = Me.XtraTabPage1
        Me.TabDataPanel.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[False]
        Me.TabDataPanel.Size = New System.Drawing.Size(874, 636)
        Me.TabDataPanel.TabIndex = 182
        Me.TabDataPanel.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.TabDataPanel.TabPageWidth = 150
        Me.TabDataPanel.Visible = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Controls.Add(Me.DataNav)
        Me.XtraTabPage1.Controls.Add(Me.DataPanel)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(874, 615)
        Me.XtraTabPage1.TabPageWidth = 150
        Me.XtraTabPage1.Text = "Anagrafica"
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
        Me.DataNav.Location = New System.Drawing.Point(429, 560)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 183
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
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
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.Transparent
        Me.DataPanel.Controls.Add(DesRegimeMinLabel)
        Me.DataPanel.Controls.Add(Me.DesRegimeMinMemoEdit)
        Me.DataPanel.Controls.Add(Me.LabelControl5)
        Me.DataPanel.Controls.Add(Me.RegimeMinimiRadioGroup)
        Me.DataPanel.Controls.Add(Me.TipoAzRadioGroup)
        Me.DataPanel.Controls.Add(Me.LogoPic)
        Me.DataPanel.Controls.Add(Me.DelLogoBtn)
        Me.DataPanel.Controls.Add(Label19)
        Me.DataPanel.Controls.Add(Me.LogoPathTextEdit)
        Me.DataPanel.Controls.Add(Me.LogoBtn)
        Me.DataPanel.Controls.Add(Me.RifComuneLookUpEdit)
        Me.DataPanel.Controls.Add(WebAzLabel)
        Me.DataPanel.Controls.Add(Me.WebAzTextEdit)
        Me.DataPanel.Controls.Add(EmailAzLabel)
        Me.DataPanel.Controls.Add(Me.EmailAzTextEdit)
        Me.DataPanel.Controls.Add(FaxAzLabel)
        Me.DataPanel.Controls.Add(Me.FaxAzTextEdit)
        Me.DataPanel.Controls.Add(Tel2AzLabel)
        Me.DataPanel.Controls.Add(Me.Tel2AzTextEdit)
        Me.DataPanel.Controls.Add(Tel1AzLabel)
        Me.DataPanel.Controls.Add(Me.Tel1AzTextEdit)
        Me.DataPanel.Controls.Add(PivaAzLabel)
        Me.DataPanel.Controls.Add(Me.PivaAzTextEdit)
        Me.DataPanel.Controls.Add(CodFisLabel)
        Me.DataPanel.Controls.Add(Me.CodFisAzTextEdit)
        Me.DataPanel.Controls.Add(ProvAzLabel)
        Me.DataPanel.Controls.Add(Me.ProvAzTextEdit)
        Me.DataPanel.Controls.Add(CAPAzLabel)
        Me.DataPanel.Controls.Add(Me.CAPAzTextEdit)
        Me.DataPanel.Controls.Add(ComuneAzLabel)
        Me.DataPanel.Controls.Add(IndirizzoAzLabel)
        Me.DataPanel.Controls.Add(Me.IndirizzoAzTextEdit)
        Me.DataPanel.Controls.Add(DescrAz2Label)
        Me.DataPanel.Controls.Add(Me.DescrAz2TextEdit)
        Me.DataPanel.Controls.Add(DescrAz1Label)
        Me.DataPanel.Controls.Add(Me.DescrAz1TextEdit)
        Me.DataPanel.Location = New System.Drawing.Point(39, 36)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(794, 518)
        Me.DataPanel.TabIndex = 62
        '
        'DesRegimeMinMemoEdit
        '
        Me.DesRegimeMinMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DesRegimeMin", True))
        Me.DesRegimeMinMemoEdit.Location = New System.Drawing.Point(290, 442)
        Me.DesRegimeMinMemoEdit.Name = "DesRegimeMinMemoEdit"
        Me.DesRegimeMinMemoEdit.Size = New System.Drawing.Size(392, 55)
        Me.DesRegimeMinMemoEdit.TabIndex = 15
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(119, 411)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl5.TabIndex = 73
        Me.LabelControl5.Text = "Regime minimi"
        '
        'RegimeMinimiRadioGroup
        '
        Me.RegimeMinimiRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RegimeMinimi", True))
        Me.RegimeMinimiRadioGroup.EditValue = False
        Me.RegimeMinimiRadioGroup.Location = New System.Drawing.Point(290, 410)
        Me.RegimeMinimiRadioGroup.Name = "RegimeMinimiRadioGroup"
        Me.RegimeMinimiRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RegimeMinimiRadioGroup.Size = New System.Drawing.Size(100, 26)
        Me.RegimeMinimiRadioGroup.TabIndex = 14
        '
        'TipoAzRadioGroup
        '
        Me.TipoAzRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "TipoAz", True))
        Me.TipoAzRadioGroup.EditValue = CShort(1)
        Me.TipoAzRadioGroup.Location = New System.Drawing.Point(290, 30)
        Me.TipoAzRadioGroup.Name = "TipoAzRadioGroup"
        Me.TipoAzRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Ditta individuale"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Libero Professionista")})
        Me.TipoAzRadioGroup.Size = New System.Drawing.Size(249, 23)
        Me.TipoAzRadioGroup.TabIndex = 0
        '
        'LogoPic
        '
        Me.LogoPic.BackColor = System.Drawing.Color.WhiteSmoke
        ' FormattingEnabled set again: Mono's Binding constructor drops it, and a company with no logo (DBNull) then fails to open.
        Me.LogoPic.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BS, "LogoAz", True) With {.FormattingEnabled = True})
        Me.LogoPic.Location = New System.Drawing.Point(482, 102)
        Me.LogoPic.Name = "LogoPic"
        Me.LogoPic.Size = New System.Drawing.Size(270, 56)
        Me.LogoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LogoPic.TabIndex = 68
        Me.LogoPic.TabStop = False
        '
        'DelLogoBtn
        '
        Me.DelLogoBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DelLogoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelLogoBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.DelLogoBtn.Appearance.Options.UseBackColor = True
        Me.DelLogoBtn.Appearance.Options.UseFont = True
        Me.DelLogoBtn.Appearance.Options.UseForeColor = True
        Me.DelLogoBtn.Image = CType(resources.GetObject("DelLogoBtn.Image"), System.Drawing.Image)
        Me.DelLogoBtn.ImageIndex = 16
        Me.DelLogoBtn.Location = New System.Drawing.Point(636, 164)
        Me.DelLogoBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DelLogoBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DelLogoBtn.Name = "DelLogoBtn"
        Me.DelLogoBtn.Size = New System.Drawing.Size(98, 34)
        Me.DelLogoBtn.TabIndex = 70
        Me.DelLogoBtn.Text = "Elimina"
        '
        'LogoPathTextEdit
        '
        Me.LogoPathTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "LogoPath", True))
        Me.LogoPathTextEdit.Location = New System.Drawing.Point(544, 122)
        Me.LogoPathTextEdit.Name = "LogoPathTextEdit"
        Me.LogoPathTextEdit.Size = New System.Drawing.Size(179, 20)
        Me.LogoPathTextEdit.TabIndex = 67
        '
        'LogoBtn
        '
        Me.LogoBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LogoBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.LogoBtn.Appearance.Options.UseBackColor = True
        Me.LogoBtn.Appearance.Options.UseFont = True
        Me.LogoBtn.Appearance.Options.UseForeColor = True
        Me.LogoBtn.Image = My.Resources.Resources.OkW
        Me.LogoBtn.ImageIndex = 16
        Me.LogoBtn.Location = New System.Drawing.Point(522, 164)
        Me.LogoBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LogoBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LogoBtn.Name = "LogoBtn"
        Me.LogoBtn.Size = New System.Drawing.Size(98, 34)
        Me.LogoBtn.TabIndex = 64
        Me.LogoBtn.Text = "Inserisci"
        '
        'RifComuneLookUpEdit
        '
        Me.RifComuneLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ComuneAz", True))
        Me.RifComuneLookUpEdit.Location = New System.Drawing.Point(170, 151)
        Me.RifComuneLookUpEdit.Name = "RifComuneLookUpEdit"
        Me.RifComuneLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifComuneLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.RifComuneLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDComune", "ID Comune", 76, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Comune", "Comune", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Provincia", "Provincia", 53, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Regione", "Regione", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CAP", "CAP", 30, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodCat", "Cod Cat", 49, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifComuneLookUpEdit.Properties.DataSource = Me.ComuniITBindingSource
        Me.RifComuneLookUpEdit.Properties.DisplayMember = "Comune"
        Me.RifComuneLookUpEdit.Properties.DropDownRows = 20
        Me.RifComuneLookUpEdit.Properties.NullText = ""
        Me.RifComuneLookUpEdit.Properties.ValueMember = "Comune"
        Me.RifComuneLookUpEdit.Size = New System.Drawing.Size(243, 20)
        Me.RifComuneLookUpEdit.TabIndex = 4
        '
        'WebAzTextEdit
        '
        Me.WebAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "WebAz", True))
        Me.WebAzTextEdit.Location = New System.Drawing.Point(170, 359)
        Me.WebAzTextEdit.Name = "WebAzTextEdit"
        Me.WebAzTextEdit.Properties.MaxLength = 50
        Me.WebAzTextEdit.Size = New System.Drawing.Size(243, 20)
        Me.WebAzTextEdit.TabIndex = 13
        '
        'EmailAzTextEdit
        '
        Me.EmailAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "EmailAz", True))
        Me.EmailAzTextEdit.Location = New System.Drawing.Point(170, 333)
        Me.EmailAzTextEdit.Name = "EmailAzTextEdit"
        Me.EmailAzTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.EmailAzTextEdit.Properties.MaxLength = 50
        Me.EmailAzTextEdit.Size = New System.Drawing.Size(243, 20)
        Me.EmailAzTextEdit.TabIndex = 12
        '
        'FaxAzTextEdit
        '
        Me.FaxAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "FaxAz", True))
        Me.FaxAzTextEdit.Location = New System.Drawing.Point(170, 307)
        Me.FaxAzTextEdit.Name = "FaxAzTextEdit"
        Me.FaxAzTextEdit.Properties.MaxLength = 15
        Me.FaxAzTextEdit.Size = New System.Drawing.Size(136, 20)
        Me.FaxAzTextEdit.TabIndex = 11
        '
        'Tel2AzTextEdit
        '
        Me.Tel2AzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Tel2Az", True))
        Me.Tel2AzTextEdit.Location = New System.Drawing.Point(170, 281)
        Me.Tel2AzTextEdit.Name = "Tel2AzTextEdit"
        Me.Tel2AzTextEdit.Properties.MaxLength = 15
        Me.Tel2AzTextEdit.Size = New System.Drawing.Size(136, 20)
        Me.Tel2AzTextEdit.TabIndex = 10
        '
        'Tel1AzTextEdit
        '
        Me.Tel1AzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Tel1Az", True))
        Me.Tel1AzTextEdit.Location = New System.Drawing.Point(170, 255)
        Me.Tel1AzTextEdit.Name = "Tel1AzTextEdit"
        Me.Tel1AzTextEdit.Properties.MaxLength = 15
        Me.Tel1AzTextEdit.Size = New System.Drawing.Size(136, 20)
        Me.Tel1AzTextEdit.TabIndex = 9
        '
        'PivaAzTextEdit
        '
        Me.PivaAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "PivaAz", True))
        Me.PivaAzTextEdit.Location = New System.Drawing.Point(170, 229)
        Me.PivaAzTextEdit.Name = "PivaAzTextEdit"
        Me.PivaAzTextEdit.Properties.MaxLength = 11
        Me.PivaAzTextEdit.Size = New System.Drawing.Size(136, 20)
        Me.PivaAzTextEdit.TabIndex = 8
        '
        'CodFisAzTextEdit
        '
        Me.CodFisAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CodFisAz", True))
        Me.CodFisAzTextEdit.Location = New System.Drawing.Point(170, 203)
        Me.CodFisAzTextEdit.Name = "CodFisAzTextEdit"
        Me.CodFisAzTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodFisAzTextEdit.Properties.MaxLength = 16
        Me.CodFisAzTextEdit.Size = New System.Drawing.Size(174, 20)
        Me.CodFisAzTextEdit.TabIndex = 7
        '
        'ProvAzTextEdit
        '
        Me.ProvAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ProvAz", True))
        Me.ProvAzTextEdit.Location = New System.Drawing.Point(377, 177)
        Me.ProvAzTextEdit.Name = "ProvAzTextEdit"
        Me.ProvAzTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ProvAzTextEdit.Properties.MaxLength = 2
        Me.ProvAzTextEdit.Size = New System.Drawing.Size(36, 20)
        Me.ProvAzTextEdit.TabIndex = 6
        '
        'CAPAzTextEdit
        '
        Me.CAPAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CAPAz", True))
        Me.CAPAzTextEdit.Location = New System.Drawing.Point(170, 177)
        Me.CAPAzTextEdit.Name = "CAPAzTextEdit"
        Me.CAPAzTextEdit.Properties.MaxLength = 5
        Me.CAPAzTextEdit.Size = New System.Drawing.Size(58, 20)
        Me.CAPAzTextEdit.TabIndex = 5
        '
        'IndirizzoAzTextEdit
        '
        Me.IndirizzoAzTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IndirizzoAz", True))
        Me.IndirizzoAzTextEdit.Location = New System.Drawing.Point(170, 125)
        Me.IndirizzoAzTextEdit.Name = "IndirizzoAzTextEdit"
        Me.IndirizzoAzTextEdit.Properties.MaxLength = 50
        Me.IndirizzoAzTextEdit.Size = New System.Drawing.Size(243, 20)
        Me.IndirizzoAzTextEdit.TabIndex = 3
        '
        'DescrAz2TextEdit
        '
        Me.DescrAz2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrAz2", True))
        Me.DescrAz2TextEdit.Location = New System.Drawing.Point(170, 99)
        Me.DescrAz2TextEdit.Name = "DescrAz2TextEdit"
        Me.DescrAz2TextEdit.Properties.MaxLength = 40
        Me.DescrAz2TextEdit.Size = New System.Drawing.Size(243, 20)
        Me.DescrAz2TextEdit.TabIndex = 2
        '
        'DescrAz1TextEdit
        '
        Me.DescrAz1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrAz1", True))
        Me.DescrAz1TextEdit.Location = New System.Drawing.Point(170, 73)
        Me.DescrAz1TextEdit.Name = "DescrAz1TextEdit"
        Me.DescrAz1TextEdit.Properties.MaxLength = 40
        Me.DescrAz1TextEdit.Size = New System.Drawing.Size(243, 20)
        Me.DescrAz1TextEdit.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.AutoScroll = True
        Me.XtraTabPage2.Controls.Add(Me.Panel2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(874, 615)
        Me.XtraTabPage2.Text = "Parametri di calcolo"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(DesMarcaLabel)
        Me.Panel2.Controls.Add(Me.DesMarcaTextEdit)
        Me.Panel2.Controls.Add(Me.LabelControl6)
        Me.Panel2.Controls.Add(Me.RadioGroup1)
        Me.Panel2.Controls.Add(DefIvaRifLabel)
        Me.Panel2.Controls.Add(Me.DefIvaRifLookUpEdit)
        Me.Panel2.Controls.Add(ImpMinMarcaLabel)
        Me.Panel2.Controls.Add(Me.ImpMinMarcaSpinEdit)
        Me.Panel2.Controls.Add(MarcaBolloLabel)
        Me.Panel2.Controls.Add(Me.MarcaBolloSpinEdit)
        Me.Panel2.Controls.Add(ImpPrevSoggettoRALabel)
        Me.Panel2.Controls.Add(DescrRitAccLabel)
        Me.Panel2.Controls.Add(Me.DescrRitAccTextEdit)
        Me.Panel2.Controls.Add(Me.ImponRitAccPCSpinEdit)
        Me.Panel2.Controls.Add(PercImponRitAccLabel)
        Me.Panel2.Controls.Add(RitAccPCLabel)
        Me.Panel2.Controls.Add(Me.RitAccPCSpinEdit)
        Me.Panel2.Controls.Add(DescrCassaPrevLabel)
        Me.Panel2.Controls.Add(Me.DescrCassaPrevTextEdit)
        Me.Panel2.Controls.Add(CassaPrevPCLabel)
        Me.Panel2.Controls.Add(Me.CassaPrevPCSpinEdit)
        Me.Panel2.Controls.Add(Me.RitAccontoRadioGroup)
        Me.Panel2.Controls.Add(Me.CassaPrevRadioGroup)
        Me.Panel2.Controls.Add(Me.LabelControl1)
        Me.Panel2.Controls.Add(Me.LabelControl2)
        Me.Panel2.Controls.Add(Me.ImpPrevSoggettoRACheckEdit)
        Me.Panel2.Location = New System.Drawing.Point(52, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(788, 555)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Label8)
        Me.Panel3.Controls.Add(Me.LookUpEdit1)
        Me.Panel3.Controls.Add(Label22)
        Me.Panel3.Controls.Add(Me.TextEdit1)
        Me.Panel3.Controls.Add(Label10)
        Me.Panel3.Controls.Add(Me.RitEnasarcoPCSpinEdit)
        Me.Panel3.Controls.Add(Label13)
        Me.Panel3.Controls.Add(Me.DescrRivInpsTextEdit)
        Me.Panel3.Controls.Add(Label25)
        Me.Panel3.Controls.Add(Me.RivInpsPCSpinEdit)
        Me.Panel3.Controls.Add(Me.EnasarcoRadioGroup)
        Me.Panel3.Controls.Add(Me.ContribInpsRadioGroup)
        Me.Panel3.Controls.Add(Me.LabelControl4)
        Me.Panel3.Controls.Add(Me.LabelControl3)
        Me.Panel3.Location = New System.Drawing.Point(34, 320)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(705, 199)
        Me.Panel3.TabIndex = 62
        Me.Panel3.Visible = False
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IvaRivInps", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(454, 42)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AllowFocused = False
        Me.LookUpEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod.", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descrizione", 150, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq.", 46, DevExpress.Utils.FormatType.Numeric, "0.0", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.LookUpEdit1.Properties.DataSource = Me.IvaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "DescrIva"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "IDiva"
        Me.LookUpEdit1.Size = New System.Drawing.Size(156, 20)
        Me.LookUpEdit1.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrEnasarco", True))
        Me.TextEdit1.Location = New System.Drawing.Point(296, 167)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.MaxLength = 50
        Me.TextEdit1.Size = New System.Drawing.Size(278, 20)
        Me.TextEdit1.TabIndex = 6
        '
        'RitEnasarcoPCSpinEdit
        '
        Me.RitEnasarcoPCSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RitEnasarcoPC", True))
        Me.RitEnasarcoPCSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.RitEnasarcoPCSpinEdit.Location = New System.Drawing.Point(296, 141)
        Me.RitEnasarcoPCSpinEdit.Name = "RitEnasarcoPCSpinEdit"
        Me.RitEnasarcoPCSpinEdit.Properties.DisplayFormat.FormatString = "f3"
        Me.RitEnasarcoPCSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RitEnasarcoPCSpinEdit.Properties.EditFormat.FormatString = "d"
        Me.RitEnasarcoPCSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RitEnasarcoPCSpinEdit.Size = New System.Drawing.Size(49, 20)
        Me.RitEnasarcoPCSpinEdit.TabIndex = 5
        '
        'DescrRivInpsTextEdit
        '
        Me.DescrRivInpsTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrRivInps", True))
        Me.DescrRivInpsTextEdit.Location = New System.Drawing.Point(296, 68)
        Me.DescrRivInpsTextEdit.Name = "DescrRivInpsTextEdit"
        Me.DescrRivInpsTextEdit.Properties.MaxLength = 50
        Me.DescrRivInpsTextEdit.Size = New System.Drawing.Size(278, 20)
        Me.DescrRivInpsTextEdit.TabIndex = 3
        '
        'RivInpsPCSpinEdit
        '
        Me.RivInpsPCSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RivInpsPC", True))
        Me.RivInpsPCSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.RivInpsPCSpinEdit.Location = New System.Drawing.Point(296, 42)
        Me.RivInpsPCSpinEdit.Name = "RivInpsPCSpinEdit"
        Me.RivInpsPCSpinEdit.Properties.DisplayFormat.FormatString = "f3"
        Me.RivInpsPCSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RivInpsPCSpinEdit.Properties.EditFormat.FormatString = "f3"
        Me.RivInpsPCSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RivInpsPCSpinEdit.Size = New System.Drawing.Size(49, 20)
        Me.RivInpsPCSpinEdit.TabIndex = 1
        '
        'EnasarcoRadioGroup
        '
        Me.EnasarcoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "Enasarco", True))
        Me.EnasarcoRadioGroup.EditValue = False
        Me.EnasarcoRadioGroup.Location = New System.Drawing.Point(296, 106)
        Me.EnasarcoRadioGroup.Name = "EnasarcoRadioGroup"
        Me.EnasarcoRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.EnasarcoRadioGroup.Size = New System.Drawing.Size(100, 26)
        Me.EnasarcoRadioGroup.TabIndex = 4
        '
        'ContribInpsRadioGroup
        '
        Me.ContribInpsRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContribInps", True))
        Me.ContribInpsRadioGroup.EditValue = False
        Me.ContribInpsRadioGroup.Location = New System.Drawing.Point(296, 9)
        Me.ContribInpsRadioGroup.Name = "ContribInpsRadioGroup"
        Me.ContribInpsRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.ContribInpsRadioGroup.Size = New System.Drawing.Size(100, 26)
        Me.ContribInpsRadioGroup.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(125, 107)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl4.TabIndex = 96
        Me.LabelControl4.Text = "ENASARCO"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(125, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl3.TabIndex = 95
        Me.LabelControl3.Text = "Gestione separata INPS"
        '
        'DesMarcaTextEdit
        '
        Me.DesMarcaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DesMarca", True))
        Me.DesMarcaTextEdit.Location = New System.Drawing.Point(330, 294)
        Me.DesMarcaTextEdit.Name = "DesMarcaTextEdit"
        Me.DesMarcaTextEdit.Properties.MaxLength = 50
        Me.DesMarcaTextEdit.Size = New System.Drawing.Size(278, 20)
        Me.DesMarcaTextEdit.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(159, 229)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl6.TabIndex = 61
        Me.LabelControl6.Text = "Marca da bollo"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "MarcaBollo", True))
        Me.RadioGroup1.EditValue = False
        Me.RadioGroup1.Location = New System.Drawing.Point(330, 228)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup1.Size = New System.Drawing.Size(100, 26)
        Me.RadioGroup1.TabIndex = 9
        '
        'DefIvaRifLookUpEdit
        '
        Me.DefIvaRifLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "IvaCassaPrev", True))
        Me.DefIvaRifLookUpEdit.Location = New System.Drawing.Point(488, 57)
        Me.DefIvaRifLookUpEdit.Name = "DefIvaRifLookUpEdit"
        Me.DefIvaRifLookUpEdit.Properties.AllowFocused = False
        Me.DefIvaRifLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.DefIvaRifLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.DefIvaRifLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDiva", "IDiva", 48, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CodIva", "Cod.", 48, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DescrIva", "Descrizione", 150, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AliqIva", "Aliq.", 46, DevExpress.Utils.FormatType.Numeric, "0.0", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.DefIvaRifLookUpEdit.Properties.DataSource = Me.IvaBindingSource
        Me.DefIvaRifLookUpEdit.Properties.DisplayMember = "DescrIva"
        Me.DefIvaRifLookUpEdit.Properties.NullText = ""
        Me.DefIvaRifLookUpEdit.Properties.ValueMember = "IDiva"
        Me.DefIvaRifLookUpEdit.Size = New System.Drawing.Size(156, 20)
        Me.DefIvaRifLookUpEdit.TabIndex = 2
        '
        'ImpMinMarcaSpinEdit
        '
        Me.ImpMinMarcaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImpMinMarca", True))
        Me.ImpMinMarcaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImpMinMarcaSpinEdit.Location = New System.Drawing.Point(612, 268)
        Me.ImpMinMarcaSpinEdit.Name = "ImpMinMarcaSpinEdit"
        Me.ImpMinMarcaSpinEdit.Properties.DisplayFormat.FormatString = "c"
        Me.ImpMinMarcaSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ImpMinMarcaSpinEdit.Properties.EditFormat.FormatString = "c"
        Me.ImpMinMarcaSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ImpMinMarcaSpinEdit.Size = New System.Drawing.Size(100, 20)
        Me.ImpMinMarcaSpinEdit.TabIndex = 11
        '
        'MarcaBolloSpinEdit
        '
        Me.MarcaBolloSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "MarcaBolloImp", True))
        Me.MarcaBolloSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MarcaBolloSpinEdit.Location = New System.Drawing.Point(330, 268)
        Me.MarcaBolloSpinEdit.Name = "MarcaBolloSpinEdit"
        Me.MarcaBolloSpinEdit.Properties.DisplayFormat.FormatString = "c"
        Me.MarcaBolloSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MarcaBolloSpinEdit.Properties.EditFormat.FormatString = "c"
        Me.MarcaBolloSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MarcaBolloSpinEdit.Size = New System.Drawing.Size(55, 20)
        Me.MarcaBolloSpinEdit.TabIndex = 10
        '
        'DescrRitAccTextEdit
        '
        Me.DescrRitAccTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrRitAcc", True))
        Me.DescrRitAccTextEdit.Location = New System.Drawing.Point(330, 170)
        Me.DescrRitAccTextEdit.Name = "DescrRitAccTextEdit"
        Me.DescrRitAccTextEdit.Properties.MaxLength = 50
        Me.DescrRitAccTextEdit.Size = New System.Drawing.Size(278, 20)
        Me.DescrRitAccTextEdit.TabIndex = 7
        '
        'ImponRitAccPCSpinEdit
        '
        Me.ImponRitAccPCSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImponRitAccPC", True))
        Me.ImponRitAccPCSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ImponRitAccPCSpinEdit.Location = New System.Drawing.Point(625, 144)
        Me.ImponRitAccPCSpinEdit.Name = "ImponRitAccPCSpinEdit"
        Me.ImponRitAccPCSpinEdit.Properties.DisplayFormat.FormatString = "f2"
        Me.ImponRitAccPCSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ImponRitAccPCSpinEdit.Properties.EditFormat.FormatString = "f2"
        Me.ImponRitAccPCSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ImponRitAccPCSpinEdit.Size = New System.Drawing.Size(49, 20)
        Me.ImponRitAccPCSpinEdit.TabIndex = 6
        '
        'RitAccPCSpinEdit
        '
        Me.RitAccPCSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RitAccPC", True))
        Me.RitAccPCSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.RitAccPCSpinEdit.Location = New System.Drawing.Point(330, 144)
        Me.RitAccPCSpinEdit.Name = "RitAccPCSpinEdit"
        Me.RitAccPCSpinEdit.Properties.DisplayFormat.FormatString = "f2"
        Me.RitAccPCSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RitAccPCSpinEdit.Properties.EditFormat.FormatString = "f2"
        Me.RitAccPCSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RitAccPCSpinEdit.Size = New System.Drawing.Size(49, 20)
        Me.RitAccPCSpinEdit.TabIndex = 5
        '
        'DescrCassaPrevTextEdit
        '
        Me.DescrCassaPrevTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "DescrCassaPrev", True))
        Me.DescrCassaPrevTextEdit.Location = New System.Drawing.Point(330, 83)
        Me.DescrCassaPrevTextEdit.Name = "DescrCassaPrevTextEdit"
        Me.DescrCassaPrevTextEdit.Properties.MaxLength = 50
        Me.DescrCassaPrevTextEdit.Size = New System.Drawing.Size(278, 20)
        Me.DescrCassaPrevTextEdit.TabIndex = 3
        '
        'CassaPrevPCSpinEdit
        '
        Me.CassaPrevPCSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CassaPrevPC", True))
        Me.CassaPrevPCSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CassaPrevPCSpinEdit.Location = New System.Drawing.Point(330, 57)
        Me.CassaPrevPCSpinEdit.Name = "CassaPrevPCSpinEdit"
        Me.CassaPrevPCSpinEdit.Properties.DisplayFormat.FormatString = "f3"
        Me.CassaPrevPCSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CassaPrevPCSpinEdit.Properties.EditFormat.FormatString = "f3"
        Me.CassaPrevPCSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CassaPrevPCSpinEdit.Size = New System.Drawing.Size(49, 20)
        Me.CassaPrevPCSpinEdit.TabIndex = 1
        '
        'RitAccontoRadioGroup
        '
        Me.RitAccontoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RitAcconto", True))
        Me.RitAccontoRadioGroup.EditValue = False
        Me.RitAccontoRadioGroup.Location = New System.Drawing.Point(330, 112)
        Me.RitAccontoRadioGroup.Name = "RitAccontoRadioGroup"
        Me.RitAccontoRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RitAccontoRadioGroup.Size = New System.Drawing.Size(100, 26)
        Me.RitAccontoRadioGroup.TabIndex = 4
        '
        'CassaPrevRadioGroup
        '
        Me.CassaPrevRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "CassaPrev", True))
        Me.CassaPrevRadioGroup.EditValue = False
        Me.CassaPrevRadioGroup.Location = New System.Drawing.Point(330, 25)
        Me.CassaPrevRadioGroup.Name = "CassaPrevRadioGroup"
        Me.CassaPrevRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.CassaPrevRadioGroup.Size = New System.Drawing.Size(100, 26)
        Me.CassaPrevRadioGroup.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl1.Location = New System.Drawing.Point(159, 113)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Ritenuta d'acconto"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(159, 25)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.ShowLineShadow = False
        Me.LabelControl2.Size = New System.Drawing.Size(165, 24)
        Me.LabelControl2.TabIndex = 31
        Me.LabelControl2.Text = "Cassa di Previdenza"
        '
        'ImpPrevSoggettoRACheckEdit
        '
        Me.ImpPrevSoggettoRACheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ImpPrevSoggettoRA", True))
        Me.ImpPrevSoggettoRACheckEdit.EditValue = False
        Me.ImpPrevSoggettoRACheckEdit.Location = New System.Drawing.Point(330, 196)
        Me.ImpPrevSoggettoRACheckEdit.Name = "ImpPrevSoggettoRACheckEdit"
        Me.ImpPrevSoggettoRACheckEdit.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Si"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.ImpPrevSoggettoRACheckEdit.Size = New System.Drawing.Size(97, 26)
        Me.ImpPrevSoggettoRACheckEdit.TabIndex = 8
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo, Me.LbSpace1})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1092, 47)
        Me.BarMng.TabIndex = 184
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2013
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
        'AnagDittaFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 874)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.TabDataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AnagDittaFRM"
        Me.Text = "AnagDittaFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniITBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDataPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDataPanel.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.DesRegimeMinMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegimeMinimiRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAzRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPathTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifComuneLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaxAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel2AzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1AzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivaAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodFisAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAPAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndirizzoAzTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrAz2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrAz1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RitEnasarcoPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrRivInpsTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RivInpsPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnasarcoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContribInpsRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesMarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefIvaRifLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpMinMarcaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBolloSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrRitAccTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImponRitAccPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RitAccPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrCassaPrevTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CassaPrevPCSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RitAccontoRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CassaPrevRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpPrevSoggettoRACheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabDataPanel As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents TipoAzRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LogoPic As System.Windows.Forms.PictureBox
    Friend WithEvents DelLogoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LogoPathTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LogoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RifComuneLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents WebAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FaxAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel2AzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1AzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PivaAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodFisAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProvAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CAPAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IndirizzoAzTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescrAz2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescrAz1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RitEnasarcoPCSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescrRivInpsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RivInpsPCSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents EnasarcoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ContribInpsRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DesMarcaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DefIvaRifLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ImpMinMarcaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MarcaBolloSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescrRitAccTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImponRitAccPCSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RitAccPCSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescrCassaPrevTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CassaPrevPCSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RitAccontoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CassaPrevRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImpPrevSoggettoRACheckEdit As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DesRegimeMinMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RegimeMinimiRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
    Private WithEvents DataNavImg As System.Windows.Forms.ImageList
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents LbSpace As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents LbSpace1 As System.Windows.Forms.ToolStripLabel
    Private WithEvents BS As System.Windows.Forms.BindingSource
    Private WithEvents DS As FACTURAprj.AnagDittaDS
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private WithEvents TA As FACTURAprj.AnagDittaDSTableAdapters.AnagDittaTableAdapter
    Private WithEvents IvaDS As FACTURAprj.IvaDS
    Private WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents IvaTableAdapter As FACTURAprj.IvaDSTableAdapters.IvaTableAdapter
    Private WithEvents ComuniDS As FACTURAprj.ComuniDS
    Private WithEvents ComuniITBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents ComuniITTableAdapter As FACTURAprj.ComuniDSTableAdapters.ComuniITTableAdapter
    Private WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Private WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
End Class
End Namespace
