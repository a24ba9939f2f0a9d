Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFRM))
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.DefStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem4 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup6 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem13 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem14 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem16 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem12 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem8 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem5 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem6 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem9 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem15 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup4 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem10 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem11 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup5 = New DevExpress.XtraEditors.TileGroup()
        Me.Rep = New DevExpress.XtraEditors.TileItem()
        Me.BkRest = New DevExpress.XtraEditors.TileItem()
        CType(Me.DefStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DefStyleController
        '
        Me.DefStyleController.Appearance.BackColor = System.Drawing.Color.White
        Me.DefStyleController.Appearance.Options.UseBackColor = True
        Me.DefStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.DefStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.DodgerBlue
        Me.DefStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.DefStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.DefStyleController.AppearanceReadOnly.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DefStyleController.AppearanceReadOnly.ForeColor = System.Drawing.Color.DodgerBlue
        Me.DefStyleController.AppearanceReadOnly.Options.UseBackColor = True
        Me.DefStyleController.AppearanceReadOnly.Options.UseForeColor = True
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "Docum.png")
        Me.ImageCollection1.Images.SetKeyName(1, "Clienti.png")
        Me.ImageCollection1.Images.SetKeyName(2, "Bank.png")
        Me.ImageCollection1.Images.SetKeyName(3, "PrNota.png")
        Me.ImageCollection1.Images.SetKeyName(4, "Pagam.png")
        Me.ImageCollection1.Images.SetKeyName(5, "Gear.png")
        Me.ImageCollection1.Images.SetKeyName(6, "Abacus.png")
        Me.ImageCollection1.Images.SetKeyName(7, "Printer.png")
        Me.ImageCollection1.Images.SetKeyName(8, "Backup.png")
        Me.ImageCollection1.Images.SetKeyName(9, "Data-Network.png")
        Me.ImageCollection1.Images.SetKeyName(10, "Calendar.png")
        Me.ImageCollection1.Images.SetKeyName(11, "VociFatt.png")
        Me.ImageCollection1.Images.SetKeyName(12, "TabIva.png")
        Me.ImageCollection1.Images.SetKeyName(13, "UnMis.png")
        Me.ImageCollection1.Images.SetKeyName(14, "Sedi.png")
        '
        'TbPanelImg
        '
        Me.TbPanelImg.ImageSize = New System.Drawing.Size(34, 18)
        Me.TbPanelImg.ImageStream = CType(resources.GetObject("TbPanelImg.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TbPanelImg.Images.SetKeyName(0, "Close16A.png")
        Me.TbPanelImg.Images.SetKeyName(1, "Minus16A.png")
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.PanelControl1.Controls.Add(Me.BtnClose)
        Me.PanelControl1.Controls.Add(Me.BtnMin)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.SkinName = "Metropolis"
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1169, 99)
        Me.PanelControl1.TabIndex = 22
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnClose.Location = New System.Drawing.Point(558, 23)
        Me.BtnClose.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(34, 18)
        Me.BtnClose.TabIndex = 131
        '
        'BtnMin
        '
        Me.BtnMin.AllowFocus = False
        Me.BtnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMin.ImageIndex = 1
        Me.BtnMin.ImageList = Me.TbPanelImg
        Me.BtnMin.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnMin.Location = New System.Drawing.Point(513, 23)
        Me.BtnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(34, 18)
        Me.BtnMin.TabIndex = 130
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(353, 73)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 559)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1169, 79)
        Me.Panel1.TabIndex = 23
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Image = My.Resources.Resources.web
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 25)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(363, 20)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(249, 36)
        Me.LinkLabel2.TabIndex = 6
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Aggiornamento software"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Image = My.Resources.Resources.Certificate
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(690, 20)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(226, 36)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Registrazione software"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(31, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Factura  V. 1.8"
        '
        'TileControl1
        '
        Me.TileControl1.AppearanceGroupText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TileControl1.AppearanceGroupText.Options.UseFont = True
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Groups.Add(Me.TileGroup6)
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Groups.Add(Me.TileGroup4)
        Me.TileControl1.Groups.Add(Me.TileGroup5)
        Me.TileControl1.Images = Me.ImageCollection1
        Me.TileControl1.IndentBetweenGroups = 2
        Me.TileControl1.IndentBetweenItems = 2
        Me.TileControl1.ItemImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        Me.TileControl1.ItemSize = 90
        Me.TileControl1.Location = New System.Drawing.Point(0, 99)
        Me.TileControl1.MaxId = 76
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.RowCount = 4
        Me.TileControl1.Size = New System.Drawing.Size(1169, 460)
        Me.TileControl1.TabIndex = 24
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.TileItem1)
        Me.TileGroup1.Items.Add(Me.TileItem3)
        Me.TileGroup1.Items.Add(Me.TileItem2)
        Me.TileGroup1.Items.Add(Me.TileItem4)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "Fatture - Preventivi"
        '
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.TileItem1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem1.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement13.ImageIndex = 0
        TileItemElement13.Text = "Fatture"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem1.Elements.Add(TileItemElement13)
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        Me.TileItem1.Tag = "FattMasterFRM"
        '
        'TileItem3
        '
        Me.TileItem3.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.TileItem3.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem3.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem3.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem3.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement1.ImageIndex = 0
        TileItemElement1.Text = "Note di credito"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem3.Elements.Add(TileItemElement1)
        Me.TileItem3.Id = 0
        Me.TileItem3.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem3.Name = "TileItem3"
        Me.TileItem3.Tag = "NotaCredFRM"
        '
        'TileItem2
        '
        Me.TileItem2.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.TileItem2.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem2.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem2.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem2.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement3.ImageIndex = 0
        TileItemElement3.Text = "Fatture proforma"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem2.Elements.Add(TileItemElement3)
        Me.TileItem2.Id = 1
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        Me.TileItem2.Tag = "PrevProFormFRM|2"
        '
        'TileItem4
        '
        Me.TileItem4.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.TileItem4.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem4.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem4.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem4.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement2.ImageIndex = 0
        TileItemElement2.Text = "Preventivi"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem4.Elements.Add(TileItemElement2)
        Me.TileItem4.Id = 2
        Me.TileItem4.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem4.Name = "TileItem4"
        Me.TileItem4.Tag = "PrevProFormFRM|4"
        '
        'TileGroup6
        '
        Me.TileGroup6.Items.Add(Me.TileItem13)
        Me.TileGroup6.Items.Add(Me.TileItem14)
        Me.TileGroup6.Name = "TileGroup6"
        Me.TileGroup6.Text = "Ricevute"
        '
        'TileItem13
        '
        Me.TileItem13.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TileItem13.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem13.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem13.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem13.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement4.ImageIndex = 0
        TileItemElement4.Text = "Ricevute fiscali"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem13.Elements.Add(TileItemElement4)
        Me.TileItem13.Id = 64
        Me.TileItem13.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem13.Name = "TileItem13"
        Me.TileItem13.Tag = "RicevuteFRM|5"
        '
        'TileItem14
        '
        Me.TileItem14.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TileItem14.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem14.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem14.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem14.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement14.ImageIndex = 0
        TileItemElement14.Text = "Ricevute sanitarie"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem14.Elements.Add(TileItemElement14)
        Me.TileItem14.Id = 66
        Me.TileItem14.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem14.Name = "TileItem14"
        Me.TileItem14.Tag = "RicevuteFRM|6"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.TileItem16)
        Me.TileGroup2.Items.Add(Me.TileItem12)
        Me.TileGroup2.Items.Add(Me.TileItem8)
        Me.TileGroup2.Items.Add(Me.TileItem5)
        Me.TileGroup2.Items.Add(Me.TileItem6)
        Me.TileGroup2.Items.Add(Me.TileItem9)
        Me.TileGroup2.Items.Add(Me.TileItem15)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "Archivi e Tabelle"
        '
        'TileItem16
        '
        Me.TileItem16.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem16.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.TileItem16.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement7.ImageIndex = 1
        TileItemElement7.Text = "Clienti"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem16.Elements.Add(TileItemElement7)
        Me.TileItem16.Id = 71
        Me.TileItem16.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem16.Name = "TileItem16"
        Me.TileItem16.Tag = "ClientiFRM"
        '
        'TileItem12
        '
        Me.TileItem12.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem12.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem12.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem12.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem12.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement8.ImageIndex = 2
        TileItemElement8.Text = "Banche"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem12.Elements.Add(TileItemElement8)
        Me.TileItem12.Id = 43
        Me.TileItem12.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem12.Name = "TileItem12"
        Me.TileItem12.Tag = "BancheFRM"
        '
        'TileItem8
        '
        Me.TileItem8.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem8.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem8.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem8.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem8.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement9.ImageIndex = 3
        TileItemElement9.Text = "Prime Note"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem8.Elements.Add(TileItemElement9)
        Me.TileItem8.Id = 28
        Me.TileItem8.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem8.Name = "TileItem8"
        Me.TileItem8.Tag = "PrimeNoteFRM"
        '
        'TileItem5
        '
        Me.TileItem5.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem5.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem5.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem5.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem5.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem5.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileItem5.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement6.ImageIndex = 12
        TileItemElement6.Text = "I.V.A."
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem5.Elements.Add(TileItemElement6)
        Me.TileItem5.Id = 38
        Me.TileItem5.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem5.Name = "TileItem5"
        Me.TileItem5.Tag = "IvaFRM"
        '
        'TileItem6
        '
        Me.TileItem6.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem6.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem6.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem6.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem6.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem6.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileItem6.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement10.ImageIndex = 11
        TileItemElement10.Text = "Voci documento"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem6.Elements.Add(TileItemElement10)
        Me.TileItem6.Id = 39
        Me.TileItem6.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem6.Name = "TileItem6"
        Me.TileItem6.Tag = "VociDocFRM"
        '
        'TileItem9
        '
        Me.TileItem9.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem9.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileItem9.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem9.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem9.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem9.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem9.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem9.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileItem9.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement11.ImageIndex = 4
        TileItemElement11.Text = "Metodi di pagamento"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem9.Elements.Add(TileItemElement11)
        Me.TileItem9.Id = 44
        Me.TileItem9.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem9.Name = "TileItem9"
        Me.TileItem9.Tag = "TipipagFRM"
        '
        'TileItem15
        '
        Me.TileItem15.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem15.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileItem15.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TileItem15.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem15.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem15.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem15.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem15.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileItem15.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement5.ImageIndex = 13
        TileItemElement5.Text = "Unità di misura"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem15.Elements.Add(TileItemElement5)
        Me.TileItem15.Id = 70
        Me.TileItem15.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem15.Name = "TileItem15"
        Me.TileItem15.Tag = "UnMisFRM"
        '
        'TileGroup4
        '
        Me.TileGroup4.Items.Add(Me.TileItem10)
        Me.TileGroup4.Items.Add(Me.TileItem7)
        Me.TileGroup4.Items.Add(Me.TileItem11)
        Me.TileGroup4.Name = "TileGroup4"
        Me.TileGroup4.Text = "Configurazione"
        '
        'TileItem10
        '
        Me.TileItem10.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.TileItem10.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem10.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem10.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem10.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement12.ImageIndex = 5
        TileItemElement12.Text = "Anagrafica"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem10.Elements.Add(TileItemElement12)
        Me.TileItem10.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem10.Name = "TileItem10"
        Me.TileItem10.Tag = "AnagDittaFRM"
        '
        'TileItem7
        '
        Me.TileItem7.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.TileItem7.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem7.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem7.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem7.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileItem7.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement15.ImageIndex = 14
        TileItemElement15.Text = "Sedi"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem7.Elements.Add(TileItemElement15)
        Me.TileItem7.Id = 74
        Me.TileItem7.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem7.Name = "TileItem7"
        Me.TileItem7.Tag = "SediFRM"
        '
        'TileItem11
        '
        Me.TileItem11.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.TileItem11.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileItem11.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileItem11.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem11.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement16.ImageIndex = 6
        TileItemElement16.Text = "Contatori"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem11.Elements.Add(TileItemElement16)
        Me.TileItem11.Id = 48
        Me.TileItem11.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem11.Name = "TileItem11"
        Me.TileItem11.Tag = "ContatoriFRM"
        '
        'TileGroup5
        '
        Me.TileGroup5.Items.Add(Me.Rep)
        Me.TileGroup5.Items.Add(Me.BkRest)
        Me.TileGroup5.Name = "TileGroup5"
        Me.TileGroup5.Text = "Stampe / Utility"
        '
        'Rep
        '
        Me.Rep.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.Rep.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.Rep.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Rep.AppearanceItem.Normal.Options.UseBackColor = True
        Me.Rep.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement17.ImageIndex = 7
        TileItemElement17.Text = "Stampe"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.Rep.Elements.Add(TileItemElement17)
        Me.Rep.Id = 46
        Me.Rep.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.Rep.Name = "Rep"
        Me.Rep.Tag = "SelRepFRM"
        '
        'BkRest
        '
        Me.BkRest.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.BkRest.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.BkRest.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.BkRest.AppearanceItem.Normal.Options.UseBackColor = True
        Me.BkRest.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement18.ImageIndex = 8
        TileItemElement18.Text = "Backup / Restore dati"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.BkRest.Elements.Add(TileItemElement18)
        Me.BkRest.Id = 47
        Me.BkRest.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.BkRest.Name = "BkRest"
        Me.BkRest.Tag = "BkRstFrm"
        '
        'MainFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1169, 638)
        Me.ControlBox = False
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Factura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DefStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents DefStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup6 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem13 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem14 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem16 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem12 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem8 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem6 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem9 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem15 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup4 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem10 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem7 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem11 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup5 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents Rep As DevExpress.XtraEditors.TileItem
    Friend WithEvents BkRest As DevExpress.XtraEditors.TileItem

End Class
End Namespace
