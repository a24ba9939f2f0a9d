Namespace FACTURAprj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BkRstFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BkRstFrm))
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BkDefBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BkCustBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.folderDlg = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.TbPanelImg = New DevExpress.Utils.ImageCollection(Me.components)
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.RstDefBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RstCustBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager2 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "BackupW.png")
        Me.ImageCollection1.Images.SetKeyName(1, "DataRefreshW.png")
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BkDefBtn, Me.BkCustBtn})
        Me.BarManager1.MaxItemId = 20
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(462, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 224)
        Me.barDockControlBottom.Size = New System.Drawing.Size(462, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 224)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(462, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 224)
        '
        'BkDefBtn
        '
        Me.BkDefBtn.Caption = "Nella posizione di default"
        Me.BkDefBtn.Id = 18
        Me.BkDefBtn.Name = "BkDefBtn"
        '
        'BkCustBtn
        '
        Me.BkCustBtn.Caption = "In altra posizione"
        Me.BkCustBtn.Id = 19
        Me.BkCustBtn.Name = "BkCustBtn"
        '
        'folderDlg
        '
        Me.folderDlg.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Panel1.Controls.Add(Me.BtnClose)
        Me.Panel1.Controls.Add(Me.LblCaption)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(462, 44)
        Me.Panel1.TabIndex = 169
        '
        'BtnClose
        '
        Me.BtnClose.AllowFocus = False
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.ImageIndex = 0
        Me.BtnClose.ImageList = Me.TbPanelImg
        Me.BtnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnClose.Location = New System.Drawing.Point(332, 14)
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
        'LblCaption
        '
        Me.LblCaption.AutoSize = True
        Me.LblCaption.BackColor = System.Drawing.Color.Transparent
        Me.LblCaption.Font = New System.Drawing.Font("Verdana", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblCaption.Location = New System.Drawing.Point(62, 12)
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(247, 18)
        Me.LblCaption.TabIndex = 123
        Me.LblCaption.Text = "Backup / Ripristino Database"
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
        'DropDownButton1
        '
        Me.DropDownButton1.AllowFocus = False
        Me.DropDownButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DropDownButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.DropDownButton1.Appearance.Options.UseBackColor = True
        Me.DropDownButton1.Appearance.Options.UseBorderColor = True
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.Appearance.Options.UseForeColor = True
        Me.DropDownButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.ImageIndex = 0
        Me.DropDownButton1.ImageList = Me.ImageCollection1
        Me.DropDownButton1.Location = New System.Drawing.Point(52, 104)
        Me.DropDownButton1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.DropDownButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton1.MenuManager = Me.BarManager1
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.DropDownButton1.Size = New System.Drawing.Size(142, 43)
        Me.DropDownButton1.TabIndex = 170
        Me.DropDownButton1.Text = "Backup"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BkDefBtn), New DevExpress.XtraBars.LinkPersistInfo(Me.BkCustBtn)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.AllowFocus = False
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DropDownButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseBorderColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.Appearance.Options.UseForeColor = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DropDownButton2.DropDownControl = Me.PopupMenu2
        Me.DropDownButton2.ImageIndex = 1
        Me.DropDownButton2.ImageList = Me.ImageCollection1
        Me.DropDownButton2.Location = New System.Drawing.Point(266, 104)
        Me.DropDownButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DropDownButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton2.MenuManager = Me.BarManager2
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.DropDownButton2.Size = New System.Drawing.Size(142, 43)
        Me.DropDownButton2.TabIndex = 171
        Me.DropDownButton2.Text = "Ripristino"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.RstDefBtn), New DevExpress.XtraBars.LinkPersistInfo(Me.RstCustBtn)})
        Me.PopupMenu2.Manager = Me.BarManager2
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'RstDefBtn
        '
        Me.RstDefBtn.Caption = "Dalla posizione di default"
        Me.RstDefBtn.Id = 7
        Me.RstDefBtn.Name = "RstDefBtn"
        '
        'RstCustBtn
        '
        Me.RstCustBtn.Caption = "Da altra posizione"
        Me.RstCustBtn.Id = 8
        Me.RstCustBtn.Name = "RstCustBtn"
        '
        'BarManager2
        '
        Me.BarManager2.DockControls.Add(Me.BarDockControl1)
        Me.BarManager2.DockControls.Add(Me.BarDockControl2)
        Me.BarManager2.DockControls.Add(Me.BarDockControl3)
        Me.BarManager2.DockControls.Add(Me.BarDockControl4)
        Me.BarManager2.Form = Me
        Me.BarManager2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RstDefBtn, Me.RstCustBtn})
        Me.BarManager2.MaxItemId = 9
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(462, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 224)
        Me.BarDockControl2.Size = New System.Drawing.Size(462, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 224)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(462, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 224)
        '
        'BkRstFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(462, 224)
        Me.ControlBox = False
        Me.Controls.Add(Me.DropDownButton2)
        Me.Controls.Add(Me.DropDownButton1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BkRstFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbPanelImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents folderDlg As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TbPanelImg As DevExpress.Utils.ImageCollection
    Friend WithEvents DropDownButton2 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager2 As DevExpress.XtraBars.BarManager
    Friend WithEvents RstDefBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RstCustBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BkDefBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BkCustBtn As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
