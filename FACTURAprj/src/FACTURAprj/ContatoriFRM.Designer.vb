Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContatoriFRM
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
        Dim Label14 As System.Windows.Forms.Label
        Dim RifSedeLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim AnnoContLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim SufissoFattLabel As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContatoriFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DS = New FACTURAprj.ContatoriDS()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TA = New FACTURAprj.ContatoriDSTableAdapters.ContatoriTableAdapter()
        Me.TipoDocDS = New FACTURAprj.TipoDocDS()
        Me.TipiDocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipiDocTableAdapter = New FACTURAprj.TipoDocDSTableAdapters.TipiDocTableAdapter()
        Me.SediDS = New FACTURAprj.SediDS()
        Me.SediBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SediTableAdapter = New FACTURAprj.SediDSTableAdapters.SediTableAdapter()
        Me.DocListPanel = New System.Windows.Forms.Panel()
        Me.BtnNo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.DocList = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesTipoDoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.RadioGroup13 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup12 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup11 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup10 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup9 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup8 = New DevExpress.XtraEditors.RadioGroup()
        Me.RifSedeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProgrRicSan = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup7 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgrRicFis = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup6 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgrPrev = New DevExpress.XtraEditors.SpinEdit()
        Me.ProgrPf = New DevExpress.XtraEditors.SpinEdit()
        Me.ProgrNcr = New DevExpress.XtraEditors.SpinEdit()
        Me.ProgrFatt = New DevExpress.XtraEditors.SpinEdit()
        Me.AnnoContTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RadioGroup5 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup4 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.BtnDel = New System.Windows.Forms.ToolStripButton()
        Me.LbSpace = New System.Windows.Forms.ToolStripLabel()
        Me.BtnSave = New System.Windows.Forms.ToolStripButton()
        Me.BtnUndo = New System.Windows.Forms.ToolStripButton()
        Me.DataNavImg = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNav = New DevExpress.XtraEditors.DataNavigator()
        Label14 = New System.Windows.Forms.Label()
        RifSedeLabel = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        AnnoContLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        SufissoFattLabel = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipiDocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DocListPanel.SuspendLayout()
        CType(Me.DocList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.RadioGroup13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrRicSan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrRicFis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrPrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrPf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrNcr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgrFatt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnoContTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Navy
        Label14.Location = New System.Drawing.Point(14, 14)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(302, 15)
        Label14.TabIndex = 192
        Label14.Text = "Selezionare i documenti da eliminare per l'anno e la sede  scelta"
        '
        'RifSedeLabel
        '
        RifSedeLabel.AutoSize = True
        RifSedeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RifSedeLabel.Location = New System.Drawing.Point(242, 23)
        RifSedeLabel.Name = "RifSedeLabel"
        RifSedeLabel.Size = New System.Drawing.Size(44, 15)
        RifSedeLabel.TabIndex = 55
        RifSedeLabel.Text = "Sede:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(78, 559)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(147, 13)
        Label12.TabIndex = 55
        Label12.Text = "Nr. progressivo Ric. Sanitarie:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(380, 588)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(92, 13)
        Label13.TabIndex = 54
        Label13.Text = "Suffisso  (/Anno) :"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(90, 465)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(135, 13)
        Label10.TabIndex = 50
        Label10.Text = "Nr. progressivo Ric. Fiscali:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(380, 494)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(92, 13)
        Label11.TabIndex = 49
        Label11.Text = "Suffisso  (/Anno) :"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(94, 374)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(131, 13)
        Label8.TabIndex = 45
        Label8.Text = "Nr. progressivo Preventivi:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(64, 283)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(161, 13)
        Label7.TabIndex = 44
        Label7.Text = "Nr. progressivo Fatture proforma:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(83, 189)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(142, 13)
        Label6.TabIndex = 43
        Label6.Text = "Nr. progressivo Note credito:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(108, 99)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(117, 13)
        Label5.TabIndex = 42
        Label5.Text = "Nr. progressivo Fatture:"
        '
        'AnnoContLabel
        '
        AnnoContLabel.AutoSize = True
        AnnoContLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnnoContLabel.Location = New System.Drawing.Point(20, 23)
        AnnoContLabel.Name = "AnnoContLabel"
        AnnoContLabel.Size = New System.Drawing.Size(141, 15)
        AnnoContLabel.TabIndex = 37
        AnnoContLabel.Text = "Anno di competenza:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(380, 403)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(92, 13)
        Label4.TabIndex = 36
        Label4.Text = "Suffisso  (/Anno) :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(380, 312)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(92, 13)
        Label3.TabIndex = 33
        Label3.Text = "Suffisso  (/Anno) :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(380, 219)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(92, 13)
        Label2.TabIndex = 30
        Label2.Text = "Suffisso  (/Anno) :"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(309, 189)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(163, 13)
        Label9.TabIndex = 28
        Label9.Text = "Stessa numerazione delle fatture:"
        '
        'SufissoFattLabel
        '
        SufissoFattLabel.AutoSize = True
        SufissoFattLabel.Location = New System.Drawing.Point(380, 127)
        SufissoFattLabel.Name = "SufissoFattLabel"
        SufissoFattLabel.Size = New System.Drawing.Size(92, 13)
        SufissoFattLabel.TabIndex = 24
        SufissoFattLabel.Text = "Suffisso  (/Anno) :"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(93, 127)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(132, 13)
        Label15.TabIndex = 57
        Label15.Text = "Suffisso  ( - Codice Sede) :"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(93, 217)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(132, 13)
        Label16.TabIndex = 59
        Label16.Text = "Suffisso  ( - Codice Sede) :"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(93, 311)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(132, 13)
        Label17.TabIndex = 61
        Label17.Text = "Suffisso  ( - Codice Sede) :"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(93, 402)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(132, 13)
        Label18.TabIndex = 63
        Label18.Text = "Suffisso  ( - Codice Sede) :"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(93, 493)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(132, 13)
        Label19.TabIndex = 65
        Label19.Text = "Suffisso  ( - Codice Sede) :"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(93, 587)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(132, 13)
        Label20.TabIndex = 67
        Label20.Text = "Suffisso  ( - Codice Sede) :"
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "RefreshW.png")
        Me.ImageCollection1.Images.SetKeyName(1, "DeleteW.png")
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
        Me.Panel1.Size = New System.Drawing.Size(1073, 44)
        Me.Panel1.TabIndex = 182
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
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
        Me.BtnMin.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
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
        Me.LblCaption.Size = New System.Drawing.Size(84, 18)
        Me.LblCaption.TabIndex = 123
        Me.LblCaption.Text = "Contatori"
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
        Me.DS.DataSetName = "ContatoriDS"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS
        '
        Me.BS.DataMember = "Contatori"
        Me.BS.DataSource = Me.DS
        '
        'TA
        '
        Me.TA.ClearBeforeFill = True
        '
        'TipoDocDS
        '
        Me.TipoDocDS.DataSetName = "TipoDocDS"
        Me.TipoDocDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipiDocBindingSource
        '
        Me.TipiDocBindingSource.DataMember = "TipiDoc"
        Me.TipiDocBindingSource.DataSource = Me.TipoDocDS
        '
        'TipiDocTableAdapter
        '
        Me.TipiDocTableAdapter.ClearBeforeFill = True
        '
        'SediDS
        '
        Me.SediDS.DataSetName = "SediDS"
        Me.SediDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SediBindingSource
        '
        Me.SediBindingSource.DataMember = "Sedi"
        Me.SediBindingSource.DataSource = Me.SediDS
        '
        'SediTableAdapter
        '
        Me.SediTableAdapter.ClearBeforeFill = True
        '
        'DocListPanel
        '
        Me.DocListPanel.BackColor = System.Drawing.Color.White
        Me.DocListPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocListPanel.Controls.Add(Label14)
        Me.DocListPanel.Controls.Add(Me.BtnNo)
        Me.DocListPanel.Controls.Add(Me.BtnOk)
        Me.DocListPanel.Controls.Add(Me.DocList)
        Me.DocListPanel.Location = New System.Drawing.Point(20, 165)
        Me.DocListPanel.Name = "DocListPanel"
        Me.DocListPanel.Size = New System.Drawing.Size(336, 354)
        Me.DocListPanel.TabIndex = 197
        Me.DocListPanel.Visible = False
        '
        'BtnNo
        '
        Me.BtnNo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BtnNo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNo.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnNo.Appearance.Options.UseBackColor = True
        Me.BtnNo.Appearance.Options.UseFont = True
        Me.BtnNo.Appearance.Options.UseForeColor = True
        Me.BtnNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNo.ImageIndex = 0
        Me.BtnNo.ImageList = Me.ImageCollection1
        Me.BtnNo.Location = New System.Drawing.Point(188, 286)
        Me.BtnNo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BtnNo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnNo.Name = "BtnNo"
        Me.BtnNo.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BtnNo.Size = New System.Drawing.Size(92, 31)
        Me.BtnNo.TabIndex = 191
        Me.BtnNo.Text = "Annulla"
        '
        'BtnOk
        '
        Me.BtnOk.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BtnOk.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnOk.Appearance.Options.UseBackColor = True
        Me.BtnOk.Appearance.Options.UseFont = True
        Me.BtnOk.Appearance.Options.UseForeColor = True
        Me.BtnOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOk.ImageIndex = 1
        Me.BtnOk.ImageList = Me.ImageCollection1
        Me.BtnOk.Location = New System.Drawing.Point(56, 286)
        Me.BtnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BtnOk.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BtnOk.Size = New System.Drawing.Size(92, 31)
        Me.BtnOk.TabIndex = 190
        Me.BtnOk.Text = "Elimina"
        '
        'DocList
        '
        Me.DocList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DocList.DataSource = Me.TipiDocBindingSource
        Me.DocList.Location = New System.Drawing.Point(29, 60)
        Me.DocList.MainView = Me.GridView1
        Me.DocList.Name = "DocList"
        Me.DocList.Size = New System.Drawing.Size(277, 206)
        Me.DocList.TabIndex = 189
        Me.DocList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.Empty.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.Empty.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HorzLine.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.HorzLine.Options.UseBorderColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.GridView1.Appearance.Row.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.VertLine.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Appearance.VertLine.Options.UseBorderColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDtd, Me.colDesTipoDoc})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.DocList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.RowHeight = 25
        '
        'colIDtd
        '
        Me.colIDtd.FieldName = "IDtd"
        Me.colIDtd.Name = "colIDtd"
        Me.colIDtd.OptionsColumn.ReadOnly = True
        Me.colIDtd.Width = 90
        '
        'colDesTipoDoc
        '
        Me.colDesTipoDoc.Caption = "Tipo documento"
        Me.colDesTipoDoc.FieldName = "DesTipoDoc"
        Me.colDesTipoDoc.Name = "colDesTipoDoc"
        Me.colDesTipoDoc.Visible = True
        Me.colDesTipoDoc.VisibleIndex = 1
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(Me.RadioGroup13)
        Me.DataPanel.Controls.Add(Label20)
        Me.DataPanel.Controls.Add(Me.RadioGroup12)
        Me.DataPanel.Controls.Add(Label19)
        Me.DataPanel.Controls.Add(Me.RadioGroup11)
        Me.DataPanel.Controls.Add(Label18)
        Me.DataPanel.Controls.Add(Me.RadioGroup10)
        Me.DataPanel.Controls.Add(Label17)
        Me.DataPanel.Controls.Add(Me.RadioGroup9)
        Me.DataPanel.Controls.Add(Label16)
        Me.DataPanel.Controls.Add(Me.RadioGroup8)
        Me.DataPanel.Controls.Add(Label15)
        Me.DataPanel.Controls.Add(RifSedeLabel)
        Me.DataPanel.Controls.Add(Me.RifSedeLookUpEdit)
        Me.DataPanel.Controls.Add(Label12)
        Me.DataPanel.Controls.Add(Me.ProgrRicSan)
        Me.DataPanel.Controls.Add(Me.RadioGroup7)
        Me.DataPanel.Controls.Add(Label13)
        Me.DataPanel.Controls.Add(Me.LabelControl6)
        Me.DataPanel.Controls.Add(Label10)
        Me.DataPanel.Controls.Add(Me.ProgrRicFis)
        Me.DataPanel.Controls.Add(Me.RadioGroup6)
        Me.DataPanel.Controls.Add(Label11)
        Me.DataPanel.Controls.Add(Me.LabelControl5)
        Me.DataPanel.Controls.Add(Label8)
        Me.DataPanel.Controls.Add(Label7)
        Me.DataPanel.Controls.Add(Label6)
        Me.DataPanel.Controls.Add(Label5)
        Me.DataPanel.Controls.Add(Me.ProgrPrev)
        Me.DataPanel.Controls.Add(Me.ProgrPf)
        Me.DataPanel.Controls.Add(Me.ProgrNcr)
        Me.DataPanel.Controls.Add(Me.ProgrFatt)
        Me.DataPanel.Controls.Add(AnnoContLabel)
        Me.DataPanel.Controls.Add(Me.AnnoContTextEdit)
        Me.DataPanel.Controls.Add(Me.RadioGroup5)
        Me.DataPanel.Controls.Add(Label4)
        Me.DataPanel.Controls.Add(Me.LabelControl4)
        Me.DataPanel.Controls.Add(Me.RadioGroup4)
        Me.DataPanel.Controls.Add(Label3)
        Me.DataPanel.Controls.Add(Me.LabelControl3)
        Me.DataPanel.Controls.Add(Me.RadioGroup3)
        Me.DataPanel.Controls.Add(Label2)
        Me.DataPanel.Controls.Add(Me.RadioGroup2)
        Me.DataPanel.Controls.Add(Label9)
        Me.DataPanel.Controls.Add(Me.LabelControl2)
        Me.DataPanel.Controls.Add(Me.LabelControl1)
        Me.DataPanel.Controls.Add(Me.RadioGroup1)
        Me.DataPanel.Controls.Add(SufissoFattLabel)
        Me.DataPanel.Location = New System.Drawing.Point(333, 112)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(676, 643)
        Me.DataPanel.TabIndex = 196
        '
        'RadioGroup13
        '
        Me.RadioGroup13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffRicSanSede", True))
        Me.RadioGroup13.EditValue = False
        Me.RadioGroup13.Location = New System.Drawing.Point(231, 582)
        Me.RadioGroup13.Name = "RadioGroup13"
        Me.RadioGroup13.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup13.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup13.TabIndex = 19
        '
        'RadioGroup12
        '
        Me.RadioGroup12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffRicFisSede", True))
        Me.RadioGroup12.EditValue = False
        Me.RadioGroup12.Location = New System.Drawing.Point(231, 488)
        Me.RadioGroup12.Name = "RadioGroup12"
        Me.RadioGroup12.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup12.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup12.TabIndex = 16
        '
        'RadioGroup11
        '
        Me.RadioGroup11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffPrevSede", True))
        Me.RadioGroup11.EditValue = False
        Me.RadioGroup11.Location = New System.Drawing.Point(231, 397)
        Me.RadioGroup11.Name = "RadioGroup11"
        Me.RadioGroup11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup11.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup11.TabIndex = 13
        '
        'RadioGroup10
        '
        Me.RadioGroup10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffFattPfSede", True))
        Me.RadioGroup10.EditValue = False
        Me.RadioGroup10.Location = New System.Drawing.Point(231, 306)
        Me.RadioGroup10.Name = "RadioGroup10"
        Me.RadioGroup10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup10.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup10.TabIndex = 10
        '
        'RadioGroup9
        '
        Me.RadioGroup9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffNoteCrSede", True))
        Me.RadioGroup9.EditValue = False
        Me.RadioGroup9.Location = New System.Drawing.Point(231, 212)
        Me.RadioGroup9.Name = "RadioGroup9"
        Me.RadioGroup9.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup9.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup9.TabIndex = 7
        '
        'RadioGroup8
        '
        Me.RadioGroup8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffFattSede", True))
        Me.RadioGroup8.EditValue = False
        Me.RadioGroup8.Location = New System.Drawing.Point(231, 122)
        Me.RadioGroup8.Name = "RadioGroup8"
        Me.RadioGroup8.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup8.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup8.TabIndex = 3
        '
        'RifSedeLookUpEdit
        '
        Me.RifSedeLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "RifSede", True))
        Me.RifSedeLookUpEdit.Location = New System.Drawing.Point(292, 22)
        Me.RifSedeLookUpEdit.Name = "RifSedeLookUpEdit"
        Me.RifSedeLookUpEdit.Properties.AllowFocused = False
        Me.RifSedeLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RifSedeLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifSedeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDsede", "IDsede", 57, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SedeComp", "Sede")})
        Me.RifSedeLookUpEdit.Properties.DataSource = Me.SediBindingSource
        Me.RifSedeLookUpEdit.Properties.DisplayMember = "SedeComp"
        Me.RifSedeLookUpEdit.Properties.NullText = ""
        Me.RifSedeLookUpEdit.Properties.ValueMember = "IDsede"
        Me.RifSedeLookUpEdit.Size = New System.Drawing.Size(301, 20)
        Me.RifSedeLookUpEdit.TabIndex = 1
        '
        'ProgrRicSan
        '
        Me.ProgrRicSan.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContRicSan", True))
        Me.ProgrRicSan.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrRicSan.Location = New System.Drawing.Point(231, 556)
        Me.ProgrRicSan.Name = "ProgrRicSan"
        Me.ProgrRicSan.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrRicSan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrRicSan.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrRicSan.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrRicSan.Properties.EditFormat.FormatString = "N00"
        Me.ProgrRicSan.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrRicSan.Properties.IsFloatValue = False
        Me.ProgrRicSan.Properties.Mask.EditMask = "N00"
        Me.ProgrRicSan.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrRicSan.Size = New System.Drawing.Size(59, 20)
        Me.ProgrRicSan.TabIndex = 18
        '
        'RadioGroup7
        '
        Me.RadioGroup7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoRicSan", True))
        Me.RadioGroup7.EditValue = False
        Me.RadioGroup7.Location = New System.Drawing.Point(478, 582)
        Me.RadioGroup7.Name = "RadioGroup7"
        Me.RadioGroup7.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup7.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup7.TabIndex = 20
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(37, 530)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(556, 21)
        Me.LabelControl6.TabIndex = 51
        Me.LabelControl6.Text = "Ricevute sanitarie                                                                                                                    "
        '
        'ProgrRicFis
        '
        Me.ProgrRicFis.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContRicFis", True))
        Me.ProgrRicFis.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrRicFis.Location = New System.Drawing.Point(231, 462)
        Me.ProgrRicFis.Name = "ProgrRicFis"
        Me.ProgrRicFis.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrRicFis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrRicFis.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrRicFis.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrRicFis.Properties.EditFormat.FormatString = "N00"
        Me.ProgrRicFis.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrRicFis.Properties.IsFloatValue = False
        Me.ProgrRicFis.Properties.Mask.EditMask = "N00"
        Me.ProgrRicFis.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrRicFis.Size = New System.Drawing.Size(59, 20)
        Me.ProgrRicFis.TabIndex = 15
        '
        'RadioGroup6
        '
        Me.RadioGroup6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoRicFis", True))
        Me.RadioGroup6.EditValue = False
        Me.RadioGroup6.Location = New System.Drawing.Point(478, 488)
        Me.RadioGroup6.Name = "RadioGroup6"
        Me.RadioGroup6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup6.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup6.TabIndex = 17
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(37, 436)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(556, 21)
        Me.LabelControl5.TabIndex = 46
        Me.LabelControl5.Text = "Ricevute fiscali                                                                                                                          "
        '
        'ProgrPrev
        '
        Me.ProgrPrev.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContPrev", True))
        Me.ProgrPrev.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrPrev.Location = New System.Drawing.Point(231, 371)
        Me.ProgrPrev.Name = "ProgrPrev"
        Me.ProgrPrev.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrPrev.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrPrev.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrPrev.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrPrev.Properties.EditFormat.FormatString = "N00"
        Me.ProgrPrev.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrPrev.Properties.IsFloatValue = False
        Me.ProgrPrev.Properties.Mask.EditMask = "N00"
        Me.ProgrPrev.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrPrev.Size = New System.Drawing.Size(59, 20)
        Me.ProgrPrev.TabIndex = 12
        '
        'ProgrPf
        '
        Me.ProgrPf.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContFattPf", True))
        Me.ProgrPf.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrPf.Location = New System.Drawing.Point(231, 280)
        Me.ProgrPf.Name = "ProgrPf"
        Me.ProgrPf.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrPf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrPf.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrPf.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrPf.Properties.EditFormat.FormatString = "N00"
        Me.ProgrPf.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrPf.Properties.IsFloatValue = False
        Me.ProgrPf.Properties.Mask.EditMask = "N00"
        Me.ProgrPf.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrPf.Size = New System.Drawing.Size(59, 20)
        Me.ProgrPf.TabIndex = 9
        '
        'ProgrNcr
        '
        Me.ProgrNcr.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContNoteCr", True))
        Me.ProgrNcr.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrNcr.Location = New System.Drawing.Point(231, 186)
        Me.ProgrNcr.Name = "ProgrNcr"
        Me.ProgrNcr.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrNcr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrNcr.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrNcr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrNcr.Properties.EditFormat.FormatString = "N00"
        Me.ProgrNcr.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrNcr.Properties.IsFloatValue = False
        Me.ProgrNcr.Properties.Mask.EditMask = "N00"
        Me.ProgrNcr.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrNcr.Size = New System.Drawing.Size(59, 20)
        Me.ProgrNcr.TabIndex = 5
        '
        'ProgrFatt
        '
        Me.ProgrFatt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "ContFatt", True))
        Me.ProgrFatt.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ProgrFatt.Location = New System.Drawing.Point(231, 96)
        Me.ProgrFatt.Name = "ProgrFatt"
        Me.ProgrFatt.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.ProgrFatt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ProgrFatt.Properties.DisplayFormat.FormatString = "N00"
        Me.ProgrFatt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrFatt.Properties.EditFormat.FormatString = "N00"
        Me.ProgrFatt.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgrFatt.Properties.IsFloatValue = False
        Me.ProgrFatt.Properties.Mask.EditMask = "N00"
        Me.ProgrFatt.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ProgrFatt.Size = New System.Drawing.Size(59, 20)
        Me.ProgrFatt.TabIndex = 2
        '
        'AnnoContTextEdit
        '
        Me.AnnoContTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "AnnoCont", True))
        Me.AnnoContTextEdit.Location = New System.Drawing.Point(167, 20)
        Me.AnnoContTextEdit.Name = "AnnoContTextEdit"
        Me.AnnoContTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnoContTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AnnoContTextEdit.Size = New System.Drawing.Size(43, 20)
        Me.AnnoContTextEdit.TabIndex = 0
        '
        'RadioGroup5
        '
        Me.RadioGroup5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoPrev", True))
        Me.RadioGroup5.EditValue = False
        Me.RadioGroup5.Location = New System.Drawing.Point(478, 397)
        Me.RadioGroup5.Name = "RadioGroup5"
        Me.RadioGroup5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup5.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup5.TabIndex = 14
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(37, 344)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(556, 21)
        Me.LabelControl4.TabIndex = 35
        Me.LabelControl4.Text = "Preventivi                                                                                                                                "
        '
        'RadioGroup4
        '
        Me.RadioGroup4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoFattPf", True))
        Me.RadioGroup4.EditValue = False
        Me.RadioGroup4.Location = New System.Drawing.Point(478, 306)
        Me.RadioGroup4.Name = "RadioGroup4"
        Me.RadioGroup4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup4.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup4.TabIndex = 11
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(37, 253)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(567, 21)
        Me.LabelControl3.TabIndex = 32
        Me.LabelControl3.Text = "Fatture Proforma                                                                                                                "
        '
        'RadioGroup3
        '
        Me.RadioGroup3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoNoteCr", True))
        Me.RadioGroup3.EditValue = False
        Me.RadioGroup3.Location = New System.Drawing.Point(478, 213)
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup3.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup3.TabIndex = 8
        '
        'RadioGroup2
        '
        Me.RadioGroup2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "NrAsFatt", True))
        Me.RadioGroup2.EditValue = False
        Me.RadioGroup2.Location = New System.Drawing.Point(478, 183)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup2.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup2.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Location = New System.Drawing.Point(37, 159)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(556, 21)
        Me.LabelControl2.TabIndex = 27
        Me.LabelControl2.Text = "Note di credito                                                                                                                   "
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(37, 69)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(556, 21)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Fatture                                                                                                                              "
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS, "SuffissoFatt", True))
        Me.RadioGroup1.EditValue = False
        Me.RadioGroup1.Location = New System.Drawing.Point(478, 121)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sì"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "No")})
        Me.RadioGroup1.Size = New System.Drawing.Size(115, 24)
        Me.RadioGroup1.TabIndex = 4
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.BtnEdit, Me.BtnNew, Me.BtnDel, Me.LbSpace, Me.BtnSave, Me.BtnUndo})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Metro
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(1073, 47)
        Me.BarMng.TabIndex = 198
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Metro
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
        Me.DataNav.Location = New System.Drawing.Point(38, 826)
        Me.DataNav.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DataNav.Name = "DataNav"
        Me.DataNav.Size = New System.Drawing.Size(183, 32)
        Me.DataNav.TabIndex = 199
        Me.DataNav.Text = "DataNavigator1"
        Me.DataNav.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNav.TextStringFormat = "Rec. {0} di {1}"
        '
        'ContatoriFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1073, 870)
        Me.Controls.Add(Me.DataNav)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DocListPanel)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContatoriFRM"
        Me.Text = "ContatoriFRM"
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipiDocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DocListPanel.ResumeLayout(False)
        Me.DocListPanel.PerformLayout()
        CType(Me.DocList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.RadioGroup13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrRicSan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrRicFis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrPrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrPf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrNcr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgrFatt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnoContTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BS As System.Windows.Forms.BindingSource
    Friend WithEvents DS As FACTURAprj.ContatoriDS
    Friend WithEvents TA As FACTURAprj.ContatoriDSTableAdapters.ContatoriTableAdapter
    Friend WithEvents TipoDocDS As FACTURAprj.TipoDocDS
    Friend WithEvents TipiDocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipiDocTableAdapter As FACTURAprj.TipoDocDSTableAdapters.TipiDocTableAdapter
    Friend WithEvents SediDS As FACTURAprj.SediDS
    Friend WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
    Friend WithEvents DocListPanel As System.Windows.Forms.Panel
    Friend WithEvents BtnNo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DocList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesTipoDoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents RifSedeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ProgrRicSan As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RadioGroup7 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgrRicFis As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RadioGroup6 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgrPrev As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ProgrPf As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ProgrNcr As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ProgrFatt As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AnnoContTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RadioGroup5 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup4 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup3 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup13 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup12 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup11 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup10 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup9 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup8 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents LbSpace As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnUndo As System.Windows.Forms.ToolStripButton
    Private WithEvents DataNavImg As System.Windows.Forms.ImageList
    Friend WithEvents DataNav As DevExpress.XtraEditors.DataNavigator
End Class
End Namespace
