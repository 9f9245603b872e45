Partial Class Album
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Album))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListViewImg = New System.Windows.Forms.ListView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImgNoTx = New System.Windows.Forms.TextBox()
        Me.ImageBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRixDataSet()
        Me.PicFileTx = New System.Windows.Forms.TextBox()
        Me.Add_New = New System.Windows.Forms.Label()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.ItemIDTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PicturViw = New System.Windows.Forms.PictureBox()
        Me.CntMnuImgList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.RotatePic = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomPic = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom250 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zoom25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BinNavig = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Bhid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.PrntImg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.SelectImg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ResetImg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.RotatImg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.Z00M = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.PanImg = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.Z0M = New System.Windows.Forms.TrackBar()
        Me.OpenFileImg = New System.Windows.Forms.OpenFileDialog()
        Me.DltCmd = New System.Data.OleDb.OleDbCommand()
        Me.InsrCmd = New System.Data.OleDb.OleDbCommand()
        Me.SlctCmd = New System.Data.OleDb.OleDbCommand()
        Me.UpdtCmd = New System.Data.OleDb.OleDbCommand()
        Me.ImageTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.PrintImgDocm = New System.Drawing.Printing.PrintDocument()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ImageBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PicturViw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CntMnuImgList.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BinNavig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BinNavig.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.Z0M, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ListViewImg, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(971, 483)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ListViewImg
        '
        Me.ListViewImg.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListViewImg.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewImg.Location = New System.Drawing.Point(0, 392)
        Me.ListViewImg.Margin = New System.Windows.Forms.Padding(0)
        Me.ListViewImg.MultiSelect = False
        Me.ListViewImg.Name = "ListViewImg"
        Me.ListViewImg.RightToLeftLayout = True
        Me.ListViewImg.Size = New System.Drawing.Size(971, 91)
        Me.ListViewImg.TabIndex = 0
        Me.ListViewImg.UseCompatibleStateImageBehavior = False
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.ImgNoTx)
        Me.Panel3.Controls.Add(Me.PicFileTx)
        Me.Panel3.Controls.Add(Me.Add_New)
        Me.Panel3.Controls.Add(Me.TypTx)
        Me.Panel3.Controls.Add(Me.AqarIDTx)
        Me.Panel3.Controls.Add(Me.MalkIDTx)
        Me.Panel3.Controls.Add(Me.ItemIDTx)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(965, 25)
        Me.Panel3.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(713, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "عنوان الصورة"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(871, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "رقم الصورة"
        '
        'ImgNoTx
        '
        Me.ImgNoTx.BackColor = System.Drawing.Color.White
        Me.ImgNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "ImgNo", True))
        Me.ImgNoTx.Location = New System.Drawing.Point(794, 1)
        Me.ImgNoTx.Name = "ImgNoTx"
        Me.ImgNoTx.Size = New System.Drawing.Size(74, 20)
        Me.ImgNoTx.TabIndex = 12
        '
        'ImageBS
        '
        Me.ImageBS.DataMember = "Album"
        Me.ImageBS.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PicFileTx
        '
        Me.PicFileTx.BackColor = System.Drawing.Color.White
        Me.PicFileTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "PicFile", True))
        Me.PicFileTx.Location = New System.Drawing.Point(278, 3)
        Me.PicFileTx.Name = "PicFileTx"
        Me.PicFileTx.ReadOnly = True
        Me.PicFileTx.Size = New System.Drawing.Size(432, 20)
        Me.PicFileTx.TabIndex = 11
        '
        'Add_New
        '
        Me.Add_New.BackColor = System.Drawing.SystemColors.Control
        Me.Add_New.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Add_New.Location = New System.Drawing.Point(430, 8)
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(10, 10)
        Me.Add_New.TabIndex = 16
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "Typ", True))
        Me.TypTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(430, 8)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(10, 10)
        Me.TypTx.TabIndex = 15
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(430, 8)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(10, 10)
        Me.AqarIDTx.TabIndex = 14
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(430, 8)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(10, 10)
        Me.MalkIDTx.TabIndex = 13
        '
        'ItemIDTx
        '
        Me.ItemIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImageBS, "ItemID", True))
        Me.ItemIDTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.ItemIDTx.Location = New System.Drawing.Point(430, 8)
        Me.ItemIDTx.Name = "ItemIDTx"
        Me.ItemIDTx.Size = New System.Drawing.Size(10, 10)
        Me.ItemIDTx.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.PicturViw)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(965, 323)
        Me.Panel2.TabIndex = 8
        '
        'PicturViw
        '
        Me.PicturViw.ContextMenuStrip = Me.CntMnuImgList
        Me.PicturViw.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicturViw.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.ImageBS, "PicFile", True))
        Me.PicturViw.Location = New System.Drawing.Point(0, 0)
        Me.PicturViw.Name = "PicturViw"
        Me.PicturViw.Size = New System.Drawing.Size(956, 321)
        Me.PicturViw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicturViw.TabIndex = 0
        Me.PicturViw.TabStop = False
        '
        'CntMnuImgList
        '
        Me.CntMnuImgList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyPic, Me.LoadPic, Me.PanPic, Me.PrintPic, Me.ResetPic, Me.RotatePic, Me.SelectPic, Me.ZoomPic})
        Me.CntMnuImgList.Name = "CntMnuImgList"
        Me.CntMnuImgList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CntMnuImgList.Size = New System.Drawing.Size(177, 180)
        '
        'CopyPic
        '
        Me.CopyPic.Name = "CopyPic"
        Me.CopyPic.Size = New System.Drawing.Size(176, 22)
        Me.CopyPic.Text = "نسخ"
        '
        'LoadPic
        '
        Me.LoadPic.Name = "LoadPic"
        Me.LoadPic.Size = New System.Drawing.Size(176, 22)
        Me.LoadPic.Text = "تحميل صورة جديدة"
        '
        'PanPic
        '
        Me.PanPic.Name = "PanPic"
        Me.PanPic.Size = New System.Drawing.Size(176, 22)
        Me.PanPic.Text = "تحريك دون تكبير"
        '
        'PrintPic
        '
        Me.PrintPic.Name = "PrintPic"
        Me.PrintPic.Size = New System.Drawing.Size(176, 22)
        Me.PrintPic.Text = "طباعة المرفقات"
        '
        'ResetPic
        '
        Me.ResetPic.Name = "ResetPic"
        Me.ResetPic.Size = New System.Drawing.Size(176, 22)
        Me.ResetPic.Text = "تقليص حجم الصورة"
        '
        'RotatePic
        '
        Me.RotatePic.Name = "RotatePic"
        Me.RotatePic.Size = New System.Drawing.Size(176, 22)
        Me.RotatePic.Text = "تدوير الصورة"
        '
        'SelectPic
        '
        Me.SelectPic.Name = "SelectPic"
        Me.SelectPic.Size = New System.Drawing.Size(176, 22)
        Me.SelectPic.Text = "تكبير جزء"
        '
        'ZoomPic
        '
        Me.ZoomPic.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Zoom500, Me.Zoom400, Me.Zoom300, Me.Zoom250, Me.Zoom200, Me.Zoom150, Me.Zoom100, Me.Zoom75, Me.Zoom50, Me.Zoom25})
        Me.ZoomPic.Name = "ZoomPic"
        Me.ZoomPic.Size = New System.Drawing.Size(176, 22)
        Me.ZoomPic.Text = "تقريب وتبعيد الصورة"
        '
        'Zoom500
        '
        Me.Zoom500.Name = "Zoom500"
        Me.Zoom500.RightToLeftAutoMirrorImage = True
        Me.Zoom500.Size = New System.Drawing.Size(120, 22)
        Me.Zoom500.Text = "500%"
        '
        'Zoom400
        '
        Me.Zoom400.Name = "Zoom400"
        Me.Zoom400.RightToLeftAutoMirrorImage = True
        Me.Zoom400.Size = New System.Drawing.Size(120, 22)
        Me.Zoom400.Text = "400%"
        '
        'Zoom300
        '
        Me.Zoom300.Name = "Zoom300"
        Me.Zoom300.RightToLeftAutoMirrorImage = True
        Me.Zoom300.Size = New System.Drawing.Size(120, 22)
        Me.Zoom300.Text = "300%"
        '
        'Zoom250
        '
        Me.Zoom250.Name = "Zoom250"
        Me.Zoom250.RightToLeftAutoMirrorImage = True
        Me.Zoom250.Size = New System.Drawing.Size(120, 22)
        Me.Zoom250.Text = "250%"
        '
        'Zoom200
        '
        Me.Zoom200.Name = "Zoom200"
        Me.Zoom200.RightToLeftAutoMirrorImage = True
        Me.Zoom200.Size = New System.Drawing.Size(120, 22)
        Me.Zoom200.Text = "200%"
        '
        'Zoom150
        '
        Me.Zoom150.Name = "Zoom150"
        Me.Zoom150.RightToLeftAutoMirrorImage = True
        Me.Zoom150.Size = New System.Drawing.Size(120, 22)
        Me.Zoom150.Text = "150%"
        '
        'Zoom100
        '
        Me.Zoom100.Name = "Zoom100"
        Me.Zoom100.RightToLeftAutoMirrorImage = True
        Me.Zoom100.Size = New System.Drawing.Size(120, 22)
        Me.Zoom100.Text = "اصلى"
        '
        'Zoom75
        '
        Me.Zoom75.Name = "Zoom75"
        Me.Zoom75.RightToLeftAutoMirrorImage = True
        Me.Zoom75.Size = New System.Drawing.Size(120, 22)
        Me.Zoom75.Text = "75%"
        '
        'Zoom50
        '
        Me.Zoom50.Name = "Zoom50"
        Me.Zoom50.RightToLeftAutoMirrorImage = True
        Me.Zoom50.Size = New System.Drawing.Size(120, 22)
        Me.Zoom50.Text = "50%"
        '
        'Zoom25
        '
        Me.Zoom25.Name = "Zoom25"
        Me.Zoom25.RightToLeftAutoMirrorImage = True
        Me.Zoom25.Size = New System.Drawing.Size(120, 22)
        Me.Zoom25.Text = "25%"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BinNavig)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(965, 26)
        Me.Panel1.TabIndex = 1
        '
        'BinNavig
        '
        Me.BinNavig.AddNewItem = Nothing
        Me.BinNavig.AutoSize = False
        Me.BinNavig.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BinNavig.BindingSource = Me.ImageBS
        Me.BinNavig.CountItem = Nothing
        Me.BinNavig.DeleteItem = Nothing
        Me.BinNavig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BinNavig.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BinNavig.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator4, Me.BDelt, Me.ToolStripSeparator5, Me.BPrnt, Me.ToolStripSeparator3, Me.BExt, Me.ToolStripLabel1, Me.Bhid, Me.ToolStripLabel9, Me.PrntImg, Me.ToolStripLabel10, Me.SelectImg, Me.ToolStripLabel4, Me.ResetImg, Me.ToolStripLabel7, Me.RotatImg, Me.ToolStripLabel3, Me.Z00M, Me.ToolStripLabel8, Me.PanImg, Me.ToolStripLabel6, Me.ToolStripLabel2})
        Me.BinNavig.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.BinNavig.Location = New System.Drawing.Point(209, 0)
        Me.BinNavig.MoveFirstItem = Nothing
        Me.BinNavig.MoveLastItem = Nothing
        Me.BinNavig.MoveNextItem = Nothing
        Me.BinNavig.MovePreviousItem = Nothing
        Me.BinNavig.Name = "BinNavig"
        Me.BinNavig.PositionItem = Nothing
        Me.BinNavig.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BinNavig.Size = New System.Drawing.Size(756, 26)
        Me.BinNavig.TabIndex = 125
        Me.BinNavig.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.DarkBlue
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(65, 23)
        Me.BNew.Text = "اضافة جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 26)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.DarkBlue
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(65, 23)
        Me.BSav.Text = "اضافة حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 26)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.DarkBlue
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.EDIT
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(71, 23)
        Me.BEdt.Text = "تعديل حفظ"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 26)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.DarkBlue
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(67, 23)
        Me.BDelt.Text = "حذف صورة"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 26)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.DarkBlue
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Printer
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(89, 23)
        Me.BPrnt.Text = "طباعة الصور"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 26)
        '
        'BExt
        '
        Me.BExt.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.BExt.ForeColor = System.Drawing.Color.DarkBlue
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit1
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(86, 23)
        Me.BExt.Text = "اغلاق - خروج"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel1.Text = " "
        '
        'Bhid
        '
        Me.Bhid.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Bhid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Bhid.Image = Global.ZenmeRix.My.Resources.Resources.Hide
        Me.Bhid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Bhid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Bhid.Name = "Bhid"
        Me.Bhid.RightToLeftAutoMirrorImage = True
        Me.Bhid.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel9.AutoSize = False
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel9.Text = " "
        '
        'PrntImg
        '
        Me.PrntImg.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.PrntImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrntImg.Image = Global.ZenmeRix.My.Resources.Resources.Print_icon
        Me.PrntImg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrntImg.Name = "PrntImg"
        Me.PrntImg.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel10.AutoSize = False
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel10.Text = " "
        '
        'SelectImg
        '
        Me.SelectImg.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SelectImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SelectImg.Image = Global.ZenmeRix.My.Resources.Resources.ImageForm
        Me.SelectImg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelectImg.Name = "SelectImg"
        Me.SelectImg.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel4.AutoSize = False
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel4.Text = " "
        '
        'ResetImg
        '
        Me.ResetImg.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ResetImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResetImg.Image = Global.ZenmeRix.My.Resources.Resources.Reset_Zoom_icon
        Me.ResetImg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResetImg.Name = "ResetImg"
        Me.ResetImg.Size = New System.Drawing.Size(23, 23)
        Me.ResetImg.Text = "اعادة الحجم"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel7.AutoSize = False
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel7.Text = " "
        '
        'RotatImg
        '
        Me.RotatImg.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.RotatImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RotatImg.Image = Global.ZenmeRix.My.Resources.Resources.Rotat_Image_Icon1
        Me.RotatImg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RotatImg.Name = "RotatImg"
        Me.RotatImg.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel3.Text = " "
        '
        'Z00M
        '
        Me.Z00M.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Z00M.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Z00M.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.Z00M.Image = Global.ZenmeRix.My.Resources.Resources.Z0OM
        Me.Z00M.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Z00M.Name = "Z00M"
        Me.Z00M.Size = New System.Drawing.Size(32, 23)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShowShortcutKeys = False
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripMenuItem2.Text = "0"
        Me.ToolStripMenuItem2.Visible = False
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel8.AutoSize = False
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel8.Text = " "
        '
        'PanImg
        '
        Me.PanImg.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.PanImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PanImg.Image = Global.ZenmeRix.My.Resources.Resources.Pan
        Me.PanImg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PanImg.Name = "PanImg"
        Me.PanImg.Size = New System.Drawing.Size(23, 20)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel6.AutoSize = False
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel6.Text = " "
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel2.Text = " "
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Tnql)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(209, 26)
        Me.Panel4.TabIndex = 126
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.AutoSize = False
        Me.Tnql.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tnql.BindingSource = Me.ImageBS
        Me.Tnql.CountItem = Me.ToolStripLabel11
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tnql.Enabled = False
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel11, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast})
        Me.Tnql.Location = New System.Drawing.Point(0, 0)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(209, 26)
        Me.Tnql.TabIndex = 40
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel11.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(49, 23)
        Me.ToolStripLabel11.Text = "من {0}"
        Me.ToolStripLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel11.ToolTipText = "العدد الكلى"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.Last__End_
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 23)
        Me.MovFrst.Text = "النقلة الاخيرة"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.Next1
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 23)
        Me.Movprv.Text = "النقلة التالية"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(30, 26)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الوضعية الحالية"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 26)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources._Next
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 23)
        Me.MovNxt.Text = "النقلة التالية"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.First__Home
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 23)
        Me.MovLast.Text = "النقلة الاولى"
        '
        'Z0M
        '
        Me.Z0M.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Z0M.AutoSize = False
        Me.Z0M.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Z0M.LargeChange = 50
        Me.Z0M.Location = New System.Drawing.Point(544, 26)
        Me.Z0M.Maximum = 500
        Me.Z0M.Minimum = 25
        Me.Z0M.Name = "Z0M"
        Me.Z0M.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Z0M.RightToLeftLayout = True
        Me.Z0M.Size = New System.Drawing.Size(29, 151)
        Me.Z0M.SmallChange = 25
        Me.Z0M.TabIndex = 12
        Me.Z0M.TickFrequency = 25
        Me.Z0M.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Z0M.Value = 25
        Me.Z0M.Visible = False
        '
        'OpenFileImg
        '
        Me.OpenFileImg.FileName = "OpenFileImg"
        '
        'ImageTA
        '
        Me.ImageTA.DeleteCommand = Me.DltCmd
        Me.ImageTA.InsertCommand = Me.InsrCmd
        Me.ImageTA.SelectCommand = Me.SlctCmd
        Me.ImageTA.UpdateCommand = Me.UpdtCmd
        '
        'Album
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 483)
        Me.Controls.Add(Me.Z0M)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Image"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.Text = "الصور"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ImageBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PicturViw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CntMnuImgList.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.BinNavig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BinNavig.ResumeLayout(False)
        Me.BinNavig.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.Z0M, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
