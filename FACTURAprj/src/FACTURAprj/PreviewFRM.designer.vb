Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PreviewFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreviewFRM))
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BarMng = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.FirstPg = New System.Windows.Forms.ToolStripButton()
        Me.PrevPg = New System.Windows.Forms.ToolStripButton()
        Me.NextPg = New System.Windows.Forms.ToolStripButton()
        Me.LastPg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnZoomOut = New System.Windows.Forms.ToolStripButton()
        Me.BtnZoomIn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel()
        Me.BtnPrint = New System.Windows.Forms.ToolStripButton()
        Me.DocView = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarMng.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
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
        Me.Panel1.Size = New System.Drawing.Size(962, 44)
        Me.Panel1.TabIndex = 160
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 18)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Anteprima di stampa"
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
        'BarMng
        '
        Me.BarMng.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMng.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BarMng.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarMng.Image = Nothing
        Me.BarMng.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BarMng.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstPg, Me.PrevPg, Me.NextPg, Me.LastPg, Me.ToolStripLabel11, Me.BtnExport, Me.ToolStripLabel12, Me.BtnZoomOut, Me.BtnZoomIn, Me.ToolStripLabel13, Me.BtnPrint})
        Me.BarMng.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Office12
        Me.BarMng.Location = New System.Drawing.Point(0, 44)
        Me.BarMng.Name = "BarMng"
        Me.BarMng.Office12Mode = False
        Me.BarMng.ShowCaption = False
        Me.BarMng.ShowLauncher = False
        Me.BarMng.Size = New System.Drawing.Size(962, 47)
        Me.BarMng.TabIndex = 190
        Me.BarMng.Text = "TB"
        Me.BarMng.VisualStyle = Syncfusion.Windows.Forms.Tools.ToolStripExStyle.Metro
        '
        'FirstPg
        '
        Me.FirstPg.Image = CType(resources.GetObject("FirstPg.Image"), System.Drawing.Image)
        Me.FirstPg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FirstPg.Name = "FirstPg"
        Me.FirstPg.Size = New System.Drawing.Size(88, 44)
        Me.FirstPg.Text = "Prima pagina"
        Me.FirstPg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrevPg
        '
        Me.PrevPg.Image = CType(resources.GetObject("PrevPg.Image"), System.Drawing.Image)
        Me.PrevPg.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrevPg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrevPg.Name = "PrevPg"
        Me.PrevPg.Size = New System.Drawing.Size(99, 44)
        Me.PrevPg.Text = "Pagina preced."
        Me.PrevPg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'NextPg
        '
        Me.NextPg.Image = CType(resources.GetObject("NextPg.Image"), System.Drawing.Image)
        Me.NextPg.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NextPg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NextPg.Name = "NextPg"
        Me.NextPg.Size = New System.Drawing.Size(109, 44)
        Me.NextPg.Text = "Pagina success."
        Me.NextPg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LastPg
        '
        Me.LastPg.Image = CType(resources.GetObject("LastPg.Image"), System.Drawing.Image)
        Me.LastPg.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LastPg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LastPg.Name = "LastPg"
        Me.LastPg.Size = New System.Drawing.Size(91, 44)
        Me.LastPg.Text = "Ultima pagina"
        Me.LastPg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel11.Enabled = False
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel11.Text = "  "
        '
        'BtnExport
        '
        Me.BtnExport.Image = CType(resources.GetObject("BtnExport.Image"), System.Drawing.Image)
        Me.BtnExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(101, 44)
        Me.BtnExport.Text = "Esporta in PDF"
        Me.BtnExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel12.Enabled = False
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel12.Text = "  "
        '
        'BtnZoomOut
        '
        Me.BtnZoomOut.Image = CType(resources.GetObject("BtnZoomOut.Image"), System.Drawing.Image)
        Me.BtnZoomOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnZoomOut.Name = "BtnZoomOut"
        Me.BtnZoomOut.Size = New System.Drawing.Size(74, 44)
        Me.BtnZoomOut.Text = "Ingrandisci"
        Me.BtnZoomOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnZoomIn
        '
        Me.BtnZoomIn.Image = CType(resources.GetObject("BtnZoomIn.Image"), System.Drawing.Image)
        Me.BtnZoomIn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnZoomIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnZoomIn.Name = "BtnZoomIn"
        Me.BtnZoomIn.Size = New System.Drawing.Size(80, 44)
        Me.BtnZoomIn.Text = "    Riduci    "
        Me.BtnZoomIn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripLabel13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel13.Enabled = False
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(16, 44)
        Me.ToolStripLabel13.Text = "  "
        '
        'BtnPrint
        '
        Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
        Me.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(73, 44)
        Me.BtnPrint.Text = "  Stampa  "
        Me.BtnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DocView
        '
        Me.DocView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocView.IsMetric = True
        Me.DocView.Location = New System.Drawing.Point(0, 91)
        Me.DocView.Name = "DocView"
        Me.DocView.Size = New System.Drawing.Size(962, 498)
        Me.DocView.TabIndex = 191
        '
        'PreviewFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.DocView)
        Me.Controls.Add(Me.BarMng)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PreviewFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarMng.ResumeLayout(False)
        Me.BarMng.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As SimpleButton
    Friend WithEvents BtnMin As SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BarMng As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents FirstPg As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrevPg As System.Windows.Forms.ToolStripButton
    Friend WithEvents NextPg As System.Windows.Forms.ToolStripButton
    Friend WithEvents LastPg As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel12 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnZoomOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnZoomIn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel13 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocView As DevExpress.XtraPrinting.Preview.DocumentViewer
End Class
End Namespace
