Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrNotaSrcFRM
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RifBancaLabel As System.Windows.Forms.Label
        Dim DescrOpLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrNotaSrcFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BancheDS = New FACTURAprj.BancheDS()
        Me.BancheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancheTableAdapter = New FACTURAprj.BancheDSTableAdapters.BancheTableAdapter()
        Me.PrimaNotaDS = New FACTURAprj.PrimaNotaDS()
        Me.PrimaNotaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrimaNotaTableAdapter = New FACTURAprj.PrimaNotaDSTableAdapters.PrimaNotaTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.RifBancaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DescrOpMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.DateIn = New DevExpress.XtraEditors.TextEdit()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnApplyFilter = New System.Windows.Forms.ToolStripButton()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        DataLabel = New System.Windows.Forms.Label()
        RifBancaLabel = New System.Windows.Forms.Label()
        DescrOpLabel = New System.Windows.Forms.Label()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancheDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaNotaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaNotaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RifBancaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescrOpMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(118, 50)
        DataLabel.Name = "Label2"
        DataLabel.Size = New System.Drawing.Size(33, 13)
        DataLabel.TabIndex = 15
        DataLabel.Text = "Data:"
        '
        'RifBancaLabel
        '
        RifBancaLabel.AutoSize = True
        RifBancaLabel.Location = New System.Drawing.Point(111, 76)
        RifBancaLabel.Name = "RifBancaLabel"
        RifBancaLabel.Size = New System.Drawing.Size(41, 13)
        RifBancaLabel.TabIndex = 14
        RifBancaLabel.Text = "Banca:"
        '
        'DescrOpLabel
        '
        DescrOpLabel.AutoSize = True
        DescrOpLabel.Location = New System.Drawing.Point(31, 102)
        DescrOpLabel.Name = "DescrOpLabel"
        DescrOpLabel.Size = New System.Drawing.Size(120, 13)
        DescrOpLabel.TabIndex = 10
        DescrOpLabel.Text = "Descrizione operazione:"
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'BancheDS
        '
        Me.BancheDS.DataSetName = "BancheDS"
        Me.BancheDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BancheBindingSource
        '
        Me.BancheBindingSource.DataMember = "Banche"
        Me.BancheBindingSource.DataSource = Me.BancheDS
        '
        'BancheTableAdapter
        '
        Me.BancheTableAdapter.ClearBeforeFill = True
        '
        'PrimaNotaDS
        '
        Me.PrimaNotaDS.DataSetName = "PrimaNotaDS"
        Me.PrimaNotaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrimaNotaBindingSource
        '
        Me.PrimaNotaBindingSource.DataMember = "PrimaNota"
        Me.PrimaNotaBindingSource.DataSource = Me.PrimaNotaDS
        '
        'PrimaNotaTableAdapter
        '
        Me.PrimaNotaTableAdapter.ClearBeforeFill = True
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
        Me.Panel1.Size = New System.Drawing.Size(552, 44)
        Me.Panel1.TabIndex = 169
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Filtro PRIME NOTE"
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
        Me.DataPanel.Controls.Add(DataLabel)
        Me.DataPanel.Controls.Add(Me.RadioGroup1)
        Me.DataPanel.Controls.Add(RifBancaLabel)
        Me.DataPanel.Controls.Add(Me.RifBancaLookUpEdit)
        Me.DataPanel.Controls.Add(DescrOpLabel)
        Me.DataPanel.Controls.Add(Me.DescrOpMemoEdit)
        Me.DataPanel.Controls.Add(Me.DateIn)
        Me.DataPanel.Location = New System.Drawing.Point(28, 110)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(502, 193)
        Me.DataPanel.TabIndex = 170
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PrimaNotaBindingSource, "Destinazione", True))
        Me.RadioGroup1.Location = New System.Drawing.Point(157, 150)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RadioGroup1.Properties.Appearance.Options.UseBorderColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Movimenti CASSA"), New DevExpress.XtraEditors.Controls.RadioGroupItem("B", "Movimenti BANCA")})
        Me.RadioGroup1.Size = New System.Drawing.Size(256, 22)
        Me.RadioGroup1.TabIndex = 5
        '
        'RifBancaLookUpEdit
        '
        Me.RifBancaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PrimaNotaBindingSource, "RifBanca", True))
        Me.RifBancaLookUpEdit.Location = New System.Drawing.Point(157, 73)
        Me.RifBancaLookUpEdit.Name = "RifBancaLookUpEdit"
        Me.RifBancaLookUpEdit.Properties.AllowFocused = False
        Me.RifBancaLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.RifBancaLookUpEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RifBancaLookUpEdit.Properties.Appearance.Options.UseBorderColor = True
        Me.RifBancaLookUpEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RifBancaLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RifBancaLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDbanca", "IDbanca", 63, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DesBanca", "Banca", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ComuneBanca", "Comune Banca", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.RifBancaLookUpEdit.Properties.DataSource = Me.BancheBindingSource
        Me.RifBancaLookUpEdit.Properties.DisplayMember = "DesBanca"
        Me.RifBancaLookUpEdit.Properties.NullText = ""
        Me.RifBancaLookUpEdit.Properties.ValueMember = "IDbanca"
        Me.RifBancaLookUpEdit.Size = New System.Drawing.Size(291, 20)
        Me.RifBancaLookUpEdit.TabIndex = 2
        '
        'DescrOpMemoEdit
        '
        Me.DescrOpMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PrimaNotaBindingSource, "DescrOp", True))
        Me.DescrOpMemoEdit.Location = New System.Drawing.Point(157, 99)
        Me.DescrOpMemoEdit.Name = "DescrOpMemoEdit"
        Me.DescrOpMemoEdit.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DescrOpMemoEdit.Properties.Appearance.Options.UseBorderColor = True
        Me.DescrOpMemoEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DescrOpMemoEdit.Size = New System.Drawing.Size(291, 45)
        Me.DescrOpMemoEdit.TabIndex = 4
        '
        'DateIn
        '
        Me.DateIn.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PrimaNotaBindingSource, "DataPrNota", True))
        Me.DateIn.Location = New System.Drawing.Point(157, 47)
        Me.DateIn.Name = "DateIn"
        Me.DateIn.Properties.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DateIn.Properties.Appearance.Options.UseBorderColor = True
        Me.DateIn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateIn.Properties.Mask.EditMask = "d"
        Me.DateIn.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.DateIn.Size = New System.Drawing.Size(131, 20)
        Me.DateIn.TabIndex = 0
        '
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel7, Me.BtnApplyFilter, Me.BtnRefresh})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Microsoft11
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(552, 47)
        Me.BarMng.TabIndex = 187
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Office2010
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
        'PrNotaSrcFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(552, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrNotaSrcFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancheDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaNotaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaNotaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RifBancaLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescrOpMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents BancheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancheDS As FACTURAprj.BancheDS
    Friend WithEvents BancheTableAdapter As FACTURAprj.BancheDSTableAdapters.BancheTableAdapter
    Friend WithEvents PrimaNotaDS As FACTURAprj.PrimaNotaDS
    Friend WithEvents PrimaNotaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimaNotaTableAdapter As FACTURAprj.PrimaNotaDSTableAdapters.PrimaNotaTableAdapter
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RifBancaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DescrOpMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DateIn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnApplyFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
End Class
End Namespace
