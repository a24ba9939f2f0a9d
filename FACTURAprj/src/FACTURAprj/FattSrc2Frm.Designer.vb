Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FattSrc2Frm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim RifClienteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FattSrc2Frm))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FattMasterDS = New FACTURAprj.FattMasterDS()
        Me.DocTestataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocTestataTableAdapter = New FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter()
        Me.ClientiDS = New FACTURAprj.ClientiDS()
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiTableAdapter = New FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter()
        Me.MasterDataPanel = New System.Windows.Forms.Panel()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.RifClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BarMng2 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnApplyFilter = New System.Windows.Forms.ToolStripButton()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Label3 = New System.Windows.Forms.Label()
        RifClienteLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattMasterDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocTestataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MasterDataPanel.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(59, 29)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(67, 13)
        Label3.TabIndex = 86
        Label3.Text = "Tutti i Clienti:"
        '
        'RifClienteLabel
        '
        RifClienteLabel.AutoSize = True
        RifClienteLabel.Location = New System.Drawing.Point(35, 55)
        RifClienteLabel.Name = "RifClienteLabel"
        RifClienteLabel.Size = New System.Drawing.Size(91, 13)
        RifClienteLabel.TabIndex = 71
        RifClienteLabel.Text = "Selezione Cliente:"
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
        Me.Panel1.Size = New System.Drawing.Size(575, 44)
        Me.Panel1.TabIndex = 170
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(515, 9)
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
        Me.BtnMin.Location = New System.Drawing.Point(470, 9)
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
        Me.Label1.Size = New System.Drawing.Size(369, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Filtro FATTURE CON PAGAMENTO SCADUTO"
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
        'FattMasterDS
        '
        Me.FattMasterDS.DataSetName = "FattMasterDS"
        Me.FattMasterDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocTestataBindingSource
        '
        Me.DocTestataBindingSource.DataMember = "DocTestata"
        Me.DocTestataBindingSource.DataSource = Me.FattMasterDS
        '
        'DocTestataTableAdapter
        '
        Me.DocTestataTableAdapter.ClearBeforeFill = True
        '
        'ClientiDS
        '
        Me.ClientiDS.DataSetName = "ClientiDS"
        Me.ClientiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.ClientiDS
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'MasterDataPanel
        '
        Me.MasterDataPanel.BackColor = System.Drawing.Color.White
        Me.MasterDataPanel.Controls.Add(Label3)
        Me.MasterDataPanel.Controls.Add(Me.CheckEdit1)
        Me.MasterDataPanel.Controls.Add(RifClienteLabel)
        Me.MasterDataPanel.Controls.Add(Me.RifClienteLookUpEdit)
        Me.MasterDataPanel.Location = New System.Drawing.Point(50, 130)
        Me.MasterDataPanel.Name = "MasterDataPanel"
        Me.MasterDataPanel.Size = New System.Drawing.Size(471, 101)
        Me.MasterDataPanel.TabIndex = 175
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckEdit1.Location = New System.Drawing.Point(132, 27)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CheckEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CheckEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.CheckEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.CheckEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckEdit1.Properties.Caption = ""
        Me.CheckEdit1.Size = New System.Drawing.Size(19, 21)
        Me.CheckEdit1.TabIndex = 0
        '
        'RifClienteLookUpEdit
        '
        Me.RifClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocTestataBindingSource, "RifCliente", True))
        Me.RifClienteLookUpEdit.Location = New System.Drawing.Point(132, 52)
        Me.RifClienteLookUpEdit.Name = "RifClienteLookUpEdit"
        Me.RifClienteLookUpEdit.Properties.AllowFocused = False
        Me.RifClienteLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifClienteLookUpEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RifClienteLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseBorderColor = True
        Me.RifClienteLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.RifClienteLookUpEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RifClienteLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifClienteLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDCliente", "ID Cliente", 70, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nominativo", "Descrizione", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RifClienteLookUpEdit.Properties.DataSource = Me.ClientiBindingSource
        Me.RifClienteLookUpEdit.Properties.DisplayMember = "Nominativo"
        Me.RifClienteLookUpEdit.Properties.DropDownRows = 15
        Me.RifClienteLookUpEdit.Properties.NullText = ""
        Me.RifClienteLookUpEdit.Properties.ValueMember = "IDCliente"
        Me.RifClienteLookUpEdit.Size = New System.Drawing.Size(317, 20)
        Me.RifClienteLookUpEdit.TabIndex = 1
        '
        'BarMng2
        '
        Me.BarMng2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng2.Image = Nothing
        Me.BarMng2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel7, Me.BtnApplyFilter, Me.BtnRefresh})
        Me.BarMng2.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office2007
        Me.BarMng2.Location = New System.Drawing.Point(0, 44)
        Me.BarMng2.Name = "BarMng2"
        Me.BarMng2.Office12Mode = False
        Me.BarMng2.ShowCaption = False
        Me.BarMng2.ShowLauncher = False
        Me.BarMng2.Size = New System.Drawing.Size(575, 47)
        Me.BarMng2.TabIndex = 187
        Me.BarMng2.Text = "TB"
        Me.BarMng2.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2007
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
        'FattSrc2Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(575, 298)
        Me.ControlBox = False
        Me.Controls.Add(Me.BarMng2)
        Me.Controls.Add(Me.MasterDataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FattSrc2Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattMasterDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocTestataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MasterDataPanel.ResumeLayout(False)
        Me.MasterDataPanel.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifClienteLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng2.ResumeLayout(False)
        Me.BarMng2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DocTestataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FattMasterDS As FACTURAprj.FattMasterDS
    Friend WithEvents DocTestataTableAdapter As FACTURAprj.FattMasterDSTableAdapters.DocTestataTableAdapter
    Friend WithEvents ClientiDS As FACTURAprj.ClientiDS
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientiTableAdapter As FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter
    Friend WithEvents MasterDataPanel As System.Windows.Forms.Panel
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RifClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarMng2 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnApplyFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
End Class
End Namespace
