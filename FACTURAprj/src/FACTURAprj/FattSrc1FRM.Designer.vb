Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FattSrc1FRM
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
        Dim RifSedeLabel As System.Windows.Forms.Label
        Dim NrDocLabel As System.Windows.Forms.Label
        Dim RifClienteLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FattSrc1FRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.RifSedeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DocTestataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FattMasterDS = New FACTURAprj.FattMasterDS()
        Me.SediBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SediDS = New FACTURAprj.SediDS()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.RifClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiDS = New FACTURAprj.ClientiDS()
        Me.DocTestataTableAdapter = New FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter()
        Me.RicevuteDS = New FACTURAprj.RicevuteDS()
        Me.RfisTestataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RfisTestataTableAdapter = New FACTURAprj.RicevuteDSTableAdapters.RfisTestataTableAdapter()
        Me.ClientiTableAdapter = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
        Me.SediTableAdapter = New FACTURAprj.SediDSTableAdapters.SediTableAdapter()
        Me.BarMng2 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnApplyFilter = New System.Windows.Forms.ToolStripButton()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        RifSedeLabel = New System.Windows.Forms.Label()
        NrDocLabel = New System.Windows.Forms.Label()
        RifClienteLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocTestataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattMasterDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RicevuteDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RfisTestataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RifSedeLabel
        '
        RifSedeLabel.AutoSize = True
        RifSedeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RifSedeLabel.Location = New System.Drawing.Point(19, 33)
        RifSedeLabel.Name = "RifSedeLabel"
        RifSedeLabel.Size = New System.Drawing.Size(39, 15)
        RifSedeLabel.TabIndex = 96
        RifSedeLabel.Text = "Sede:"
        '
        'NrDocLabel
        '
        NrDocLabel.AutoSize = True
        NrDocLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NrDocLabel.Location = New System.Drawing.Point(260, 61)
        NrDocLabel.Name = "NrDocLabel"
        NrDocLabel.Size = New System.Drawing.Size(47, 13)
        NrDocLabel.TabIndex = 92
        NrDocLabel.Text = "Numero:"
        '
        'RifClienteLabel
        '
        RifClienteLabel.AutoSize = True
        RifClienteLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        RifClienteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RifClienteLabel.ForeColor = System.Drawing.Color.Black
        RifClienteLabel.Location = New System.Drawing.Point(21, 87)
        RifClienteLabel.Name = "RifClienteLabel"
        RifClienteLabel.Size = New System.Drawing.Size(42, 13)
        RifClienteLabel.TabIndex = 91
        RifClienteLabel.Tag = "CLIENTIfrm"
        RifClienteLabel.Text = "Cliente:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(30, 61)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(33, 13)
        Label2.TabIndex = 89
        Label2.Text = "Data:"
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.BtnMin)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 44)
        Me.Panel1.TabIndex = 177
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(460, 9)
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
        Me.BtnMin.Location = New System.Drawing.Point(415, 9)
        Me.BtnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(34, 18)
        Me.BtnMin.TabIndex = 128
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Filtro DOCUMENTI"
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
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.Controls.Add(RifSedeLabel)
        Me.DataPanel.Controls.Add(Me.RifSedeLookUpEdit)
        Me.DataPanel.Controls.Add(Me.TextEdit1)
        Me.DataPanel.Controls.Add(Me.TextEdit2)
        Me.DataPanel.Controls.Add(NrDocLabel)
        Me.DataPanel.Controls.Add(Me.RifClienteLookUpEdit)
        Me.DataPanel.Controls.Add(RifClienteLabel)
        Me.DataPanel.Controls.Add(Label2)
        Me.DataPanel.Location = New System.Drawing.Point(23, 121)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(471, 134)
        Me.DataPanel.TabIndex = 182
        '
        'RifSedeLookUpEdit
        '
        Me.RifSedeLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocTestataBindingSource, "RifSede", True))
        Me.RifSedeLookUpEdit.Location = New System.Drawing.Point(69, 32)
        Me.RifSedeLookUpEdit.Name = "RifSedeLookUpEdit"
        Me.RifSedeLookUpEdit.Properties.AllowFocused = False
        Me.RifSedeLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RifSedeLookUpEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RifSedeLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RifSedeLookUpEdit.Properties.Appearance.Options.UseBorderColor = True
        Me.RifSedeLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.RifSedeLookUpEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RifSedeLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RifSedeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDsede", "IDsede", 57, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SedeComp", "Sede")})
        Me.RifSedeLookUpEdit.Properties.DataSource = Me.SediBindingSource
        Me.RifSedeLookUpEdit.Properties.DisplayMember = "SedeComp"
        Me.RifSedeLookUpEdit.Properties.NullText = ""
        Me.RifSedeLookUpEdit.Properties.ValueMember = "IDsede"
        Me.RifSedeLookUpEdit.Size = New System.Drawing.Size(301, 20)
        Me.RifSedeLookUpEdit.TabIndex = 0
        '
        'DocTestataBindingSource
        '
        Me.DocTestataBindingSource.DataMember = "DocTestata"
        Me.DocTestataBindingSource.DataSource = Me.FattMasterDS
        '
        'FattMasterDS
        '
        Me.FattMasterDS.DataSetName = "FattMasterDS"
        Me.FattMasterDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SediBindingSource
        '
        Me.SediBindingSource.DataMember = "Sedi"
        Me.SediBindingSource.DataSource = Me.SediDS
        '
        'SediDS
        '
        Me.SediDS.DataSetName = "SediDS"
        Me.SediDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocTestataBindingSource, "NrDocExt", True))
        Me.TextEdit1.Location = New System.Drawing.Point(313, 58)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit1.Properties.Mask.EditMask = "d"
        Me.TextEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.TextEdit1.Size = New System.Drawing.Size(131, 20)
        Me.TextEdit1.TabIndex = 2
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocTestataBindingSource, "DataDoc", True))
        Me.TextEdit2.Location = New System.Drawing.Point(69, 58)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TextEdit2.Properties.Appearance.Options.UseBorderColor = True
        Me.TextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit2.Properties.Mask.EditMask = "d"
        Me.TextEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.TextEdit2.Size = New System.Drawing.Size(131, 20)
        Me.TextEdit2.TabIndex = 1
        '
        'RifClienteLookUpEdit
        '
        Me.RifClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocTestataBindingSource, "RifCliente", True))
        Me.RifClienteLookUpEdit.Location = New System.Drawing.Point(69, 84)
        Me.RifClienteLookUpEdit.Name = "RifClienteLookUpEdit"
        Me.RifClienteLookUpEdit.Properties.AllowFocused = False
        Me.RifClienteLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifClienteLookUpEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RifClienteLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseBorderColor = True
        Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.RifClienteLookUpEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RifClienteLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RifClienteLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 78, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RifTipo", "Rif Tipo", 52, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Denominazione", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifClienteLookUpEdit.Properties.DataSource = Me.ClientiBindingSource
        Me.RifClienteLookUpEdit.Properties.DisplayMember = "Nominativo"
        Me.RifClienteLookUpEdit.Properties.DropDownRows = 15
        Me.RifClienteLookUpEdit.Properties.NullText = ""
        Me.RifClienteLookUpEdit.Properties.ValueMember = "IDCliente"
        Me.RifClienteLookUpEdit.Size = New System.Drawing.Size(318, 20)
        Me.RifClienteLookUpEdit.TabIndex = 3
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.ClientiDS
        '
        'ClientiDS
        '
        Me.ClientiDS.DataSetName = "ClientiDS"
        Me.ClientiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocTestataTableAdapter
        '
        Me.DocTestataTableAdapter.ClearBeforeFill = True
        '
        'RicevuteDS
        '
        Me.RicevuteDS.DataSetName = "RicevuteDS"
        Me.RicevuteDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RfisTestataBindingSource
        '
        Me.RfisTestataBindingSource.DataMember = "RfisTestata"
        Me.RfisTestataBindingSource.DataSource = Me.RicevuteDS
        '
        'RfisTestataTableAdapter
        '
        Me.RfisTestataTableAdapter.ClearBeforeFill = True
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'SediTableAdapter
        '
        Me.SediTableAdapter.ClearBeforeFill = True
        '
        'BarMng2
        '
        Me.BarMng2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng2.Image = Nothing
        Me.BarMng2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel7, Me.BtnApplyFilter, Me.BtnRefresh})
        Me.BarMng2.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.VS2005
        Me.BarMng2.Location = New System.Drawing.Point(0, 44)
        Me.BarMng2.Name = "BarMng2"
        Me.BarMng2.Office12Mode = False
        Me.BarMng2.ShowCaption = False
        Me.BarMng2.ShowLauncher = False
        Me.BarMng2.Size = New System.Drawing.Size(533, 47)
        Me.BarMng2.TabIndex = 187
        Me.BarMng2.Text = "TB"
        Me.BarMng2.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2007Blue
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel7.Enabled = False
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel7.Text = "  "
        '
        'BtnApplyFilter
        '
        Me.BtnApplyFilter.Image = CType(resources.GetObject("BtnApplyFilter.Image"), System.Drawing.Image)
        Me.BtnApplyFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnApplyFilter.Name = "BtnApplyFilter"
        Me.BtnApplyFilter.Size = New System.Drawing.Size(83, 44)
        Me.BtnApplyFilter.Text = "Applica filtro"
        Me.BtnApplyFilter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Image = CType(resources.GetObject("BtnRefresh.Image"), System.Drawing.Image)
        Me.BtnRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(83, 44)
        Me.BtnRefresh.Text = "Annulla filtro"
        Me.BtnRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FattSrc1FRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(533, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.BarMng2)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FattSrc1FRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.RifSedeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocTestataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattMasterDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RicevuteDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RfisTestataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng2.ResumeLayout(False)
        Me.BarMng2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents RifSedeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RifClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarMng2 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnApplyFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Private WithEvents DocTestataBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents FattMasterDS As FACTURAprj.FattMasterDS
    Private WithEvents DocTestataTableAdapter As FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter
    Private WithEvents RicevuteDS As FACTURAprj.RicevuteDS
    Private WithEvents RfisTestataBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents RfisTestataTableAdapter As FACTURAprj.RicevuteDSTableAdapters.RfisTestataTableAdapter
    Private WithEvents ClientiDS As FACTURAprj.ClientiDS
    Private WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents ClientiTableAdapter As FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter
    Private WithEvents SediDS As FACTURAprj.SediDS
    Private WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
End Class
End Namespace
