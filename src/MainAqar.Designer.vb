Partial Class MainAqar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainAqar))
        Me.TablHom = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.HeadrBN = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MHom = New System.Windows.Forms.ToolStripButton()
        Me.MAqar = New System.Windows.Forms.ToolStripButton()
        Me.MEgar = New System.Windows.Forms.ToolStripButton()
        Me.MSand = New System.Windows.Forms.ToolStripButton()
        Me.MSerch = New System.Windows.Forms.ToolStripButton()
        Me.Lok = New System.Windows.Forms.ToolStripButton()
        Me.BtnHelp = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TelFrend = New System.Windows.Forms.ToolStripMenuItem()
        Me.Araa = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wizrd_But = New System.Windows.Forms.ToolStripMenuItem()
        Me.Activ = New System.Windows.Forms.ToolStripMenuItem()
        Me.chekupdat = New System.Windows.Forms.ToolStripMenuItem()
        Me.About_Us = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالآمرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MSeting = New System.Windows.Forms.ToolStripButton()
        Me.MReport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryAmaer = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatAmaer = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryShaqq = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatShaqq = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryGrf = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatGrf = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryMahlat = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatMahlat = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryVill = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatVill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryMrakez = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatMrakez = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryMard = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatMard = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryArady = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatArady = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryWrsh = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatWrsh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryMstoda = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatMstoda = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryMathra = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatMathra = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MstagryEstrha = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_MosafatEstrha = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالآمرToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Opton = New System.Windows.Forms.ToolStripButton()
        Me.MapGogl = New System.Windows.Forms.ToolStripButton()
        Me.BtnCall = New System.Windows.Forms.ToolStripButton()
        Me.Color_ = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HotTrack_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DimGray_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Black_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Brown_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkOrange_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Olive_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkSeaGreen_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkOrchid_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Silver_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wheat_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Thistle_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tan_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkyBlue_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Crimson_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveCaption_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DodgerBlue_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Purple_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Khaki_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeepPink_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkSlateGray_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarMinmaiz = New System.Windows.Forms.ToolStripButton()
        Me.ModmCon = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Hor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tol = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Dat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Dat1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UsrNamLb = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UsrNamTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BrnchLb = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BrnchTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ServerLb = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ServerTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FileLb = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FileTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.VergnTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tol1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ProgresImg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DemoVer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PnlEsharShow = New System.Windows.Forms.Panel()
        Me.PnlViwe = New System.Windows.Forms.Panel()
        Me.AkdDat = New System.Windows.Forms.Label()
        Me.DofDate = New System.Windows.Forms.Label()
        Me.Clos2 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TitlAkd = New System.Windows.Forms.LinkLabel()
        Me.AkdPnl = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdSms = New System.Windows.Forms.Button()
        Me.AkdEmil = New System.Windows.Forms.Button()
        Me.DofPnl = New System.Windows.Forms.TableLayoutPanel()
        Me.DofSms = New System.Windows.Forms.Button()
        Me.DofEmil = New System.Windows.Forms.Button()
        Me.TitlDof = New System.Windows.Forms.LinkLabel()
        Me.PnlSend = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.WaitSend = New System.Windows.Forms.PictureBox()
        Me.SendReslt = New System.Windows.Forms.Label()
        Me.Clos1 = New System.Windows.Forms.LinkLabel()
        Me.ProgStop = New System.Windows.Forms.LinkLabel()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.SendSucesTx = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SendErrTx = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PnlTest = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TablHom.SuspendLayout()
        CType(Me.HeadrBN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeadrBN.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PnlEsharShow.SuspendLayout()
        Me.PnlViwe.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.AkdPnl.SuspendLayout()
        Me.DofPnl.SuspendLayout()
        Me.PnlSend.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.WaitSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTest.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TablHom
        '
        Me.TablHom.BackColor = System.Drawing.Color.Transparent
        Me.TablHom.ColumnCount = 1
        Me.TablHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablHom.Controls.Add(Me.Panel2, 0, 3)
        Me.TablHom.Controls.Add(Me.Panel1, 0, 1)
        Me.TablHom.Controls.Add(Me.TextBox1, 0, 2)
        Me.TablHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablHom.Location = New System.Drawing.Point(0, 0)
        Me.TablHom.Name = "TablHom"
        Me.TablHom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TablHom.RowCount = 4
        Me.TablHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TablHom.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TablHom.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TablHom.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TablHom.Size = New System.Drawing.Size(984, 463)
        Me.TablHom.TabIndex = 23
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 150)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 394)
        Me.Panel2.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(3, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel1.Size = New System.Drawing.Size(978, 90)
        Me.Panel1.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(3, 121)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(978, 23)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'HeadrBN
        '
        Me.HeadrBN.AddNewItem = Nothing
        Me.HeadrBN.AutoSize = False
        Me.HeadrBN.BackColor = System.Drawing.Color.Transparent
        Me.HeadrBN.CountItem = Nothing
        Me.HeadrBN.DeleteItem = Nothing
        Me.HeadrBN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.HeadrBN.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.HeadrBN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MHom, Me.ToolStripSeparator1, Me.MAqar, Me.ToolStripSeparator2, Me.MEgar, Me.ToolStripSeparator3, Me.MSand, Me.ToolStripSeparator5, Me.MSerch, Me.Lok, Me.BtnHelp, Me.ToolStripSeparator7, Me.MSeting, Me.ToolStripSeparator4, Me.MReport, Me.Opton, Me.MapGogl, Me.BtnCall, Me.Color_, Me.BarMinmaiz, Me.ModmCon})
        Me.HeadrBN.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.HeadrBN.Location = New System.Drawing.Point(0, 0)
        Me.HeadrBN.MoveFirstItem = Nothing
        Me.HeadrBN.MoveLastItem = Nothing
        Me.HeadrBN.MoveNextItem = Nothing
        Me.HeadrBN.MovePreviousItem = Nothing
        Me.HeadrBN.Name = "HeadrBN"
        Me.HeadrBN.PositionItem = Nothing
        Me.HeadrBN.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.HeadrBN.Size = New System.Drawing.Size(984, 25)
        Me.HeadrBN.TabIndex = 124
        Me.HeadrBN.Text = "BtnHom"
        '
        'MHom
        '
        Me.MHom.ForeColor = System.Drawing.Color.White
        Me.MHom.Image = My.Resources.Resources.Home
        Me.MHom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MHom.Name = "MHom"
        Me.MHom.Size = New System.Drawing.Size(72, 22)
        Me.MHom.Text = "الرئيسية"
        '
        'MAqar
        '
        Me.MAqar.ForeColor = System.Drawing.Color.White
        Me.MAqar.Image = My.Resources.Resources.Calculator
        Me.MAqar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MAqar.Name = "MAqar"
        Me.MAqar.Size = New System.Drawing.Size(68, 22)
        Me.MAqar.Text = "الحاسبة"
        '
        'MEgar
        '
        Me.MEgar.ForeColor = System.Drawing.Color.White
        Me.MEgar.Image = CType(resources.GetObject("MEgar.Image"), System.Drawing.Image)
        Me.MEgar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MEgar.Name = "MEgar"
        Me.MEgar.Size = New System.Drawing.Size(111, 22)
        Me.MEgar.Text = "صرف ديون"
        '
        'MSand
        '
        Me.MSand.ForeColor = System.Drawing.Color.White
        Me.MSand.Image = CType(resources.GetObject("MSand.Image"), System.Drawing.Image)
        Me.MSand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MSand.Name = "MSand"
        Me.MSand.Size = New System.Drawing.Size(122, 22)
        Me.MSand.Text = "صناديق الزوار"
        '
        'MSerch
        '
        Me.MSerch.ForeColor = System.Drawing.Color.White
        Me.MSerch.Image = CType(resources.GetObject("MSerch.Image"), System.Drawing.Image)
        Me.MSerch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MSerch.Name = "MSerch"
        Me.MSerch.Size = New System.Drawing.Size(94, 22)
        Me.MSerch.Text = "بحث المدن"
        '
        'Lok
        '
        Me.Lok.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Lok.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lok.Image = My.Resources.Resources.Lok
        Me.Lok.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Lok.Name = "Lok"
        Me.Lok.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lok.RightToLeftAutoMirrorImage = True
        Me.Lok.Size = New System.Drawing.Size(23, 22)
        Me.Lok.Text = "قفل"
        '
        'BtnHelp
        '
        Me.BtnHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BtnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TelFrend, Me.Araa, Me.Wizrd_But, Me.Activ, Me.chekupdat, Me.About_Us, Me.ToolStripMenuItem1, Me.إلغاءالآمرToolStripMenuItem})
        Me.BtnHelp.Image = My.Resources.Resources.Faq
        Me.BtnHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnHelp.Name = "BtnHelp"
        Me.BtnHelp.Size = New System.Drawing.Size(35, 22)
        Me.BtnHelp.Text = "المساعدة"
        '
        'TelFrend
        '
        Me.TelFrend.Name = "TelFrend"
        Me.TelFrend.Size = New System.Drawing.Size(182, 24)
        Me.TelFrend.Text = "اتصل بصديقك"
        '
        'Araa
        '
        Me.Araa.Name = "Araa"
        Me.Araa.Size = New System.Drawing.Size(182, 24)
        Me.Araa.Text = "ارائك واهتماماتك"
        '
        'Wizrd_But
        '
        Me.Wizrd_But.Name = "Wizrd_But"
        Me.Wizrd_But.Size = New System.Drawing.Size(182, 24)
        Me.Wizrd_But.Text = "معالج الازرار"
        '
        'Activ
        '
        Me.Activ.Name = "Activ"
        Me.Activ.Size = New System.Drawing.Size(182, 24)
        Me.Activ.Text = "تفعيل البرنامج"
        '
        'chekupdat
        '
        Me.chekupdat.Name = "chekupdat"
        Me.chekupdat.Size = New System.Drawing.Size(182, 24)
        Me.chekupdat.Text = "التحقق من وجود تحديث"
        '
        'About_Us
        '
        Me.About_Us.Name = "About_Us"
        Me.About_Us.Size = New System.Drawing.Size(182, 24)
        Me.About_Us.Text = "حول البرنامج"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(182, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الآمر"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'MSeting
        '
        Me.MSeting.ForeColor = System.Drawing.Color.White
        Me.MSeting.Image = CType(resources.GetObject("MSeting.Image"), System.Drawing.Image)
        Me.MSeting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MSeting.Name = "MSeting"
        Me.MSeting.Size = New System.Drawing.Size(103, 22)
        Me.MSeting.Text = "الإعدادات"
        '
        'MReport
        '
        Me.MReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem25, Me.ToolStripMenuItem22, Me.ToolStripMenuItem19, Me.ToolStripMenuItem16, Me.ToolStripMenuItem13, Me.ToolStripMenuItem3, Me.ToolStripMenuItem10, Me.ToolStripSeparator6, Me.إلغاءالآمرToolStripMenuItem1})
        Me.MReport.ForeColor = System.Drawing.Color.White
        Me.MReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MReport.Name = "MReport"
        Me.MReport.Size = New System.Drawing.Size(94, 22)
        Me.MReport.Text = "التقارير"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryAmaer, Me.RB_MosafatAmaer, Me.RB_MstagryShaqq, Me.RB_MosafatShaqq, Me.RB_MstagryGrf, Me.RB_MosafatGrf, Me.RB_MstagryMahlat, Me.RB_MosafatMahlat})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem2.Text = "عقـارات"
        '
        'RB_MstagryAmaer
        '
        Me.RB_MstagryAmaer.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MstagryAmaer.Name = "RB_MstagryAmaer"
        Me.RB_MstagryAmaer.Size = New System.Drawing.Size(171, 26)
        Me.RB_MstagryAmaer.Text = "المستأجر العمائر"
        '
        'RB_MosafatAmaer
        '
        Me.RB_MosafatAmaer.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MosafatAmaer.Name = "RB_MosafatAmaer"
        Me.RB_MosafatAmaer.Size = New System.Drawing.Size(171, 26)
        Me.RB_MosafatAmaer.Text = "مصاريف العمائر"
        '
        'RB_MstagryShaqq
        '
        Me.RB_MstagryShaqq.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MstagryShaqq.Name = "RB_MstagryShaqq"
        Me.RB_MstagryShaqq.Size = New System.Drawing.Size(171, 26)
        Me.RB_MstagryShaqq.Text = "المستأجر الشقق"
        '
        'RB_MosafatShaqq
        '
        Me.RB_MosafatShaqq.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MosafatShaqq.Name = "RB_MosafatShaqq"
        Me.RB_MosafatShaqq.Size = New System.Drawing.Size(171, 26)
        Me.RB_MosafatShaqq.Text = "مصاريف الشقق"
        '
        'RB_MstagryGrf
        '
        Me.RB_MstagryGrf.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MstagryGrf.Name = "RB_MstagryGrf"
        Me.RB_MstagryGrf.Size = New System.Drawing.Size(171, 26)
        Me.RB_MstagryGrf.Text = "المستأجر الجراجات"
        '
        'RB_MosafatGrf
        '
        Me.RB_MosafatGrf.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MosafatGrf.Name = "RB_MosafatGrf"
        Me.RB_MosafatGrf.Size = New System.Drawing.Size(171, 26)
        Me.RB_MosafatGrf.Text = "مصاريف الجراجات"
        '
        'RB_MstagryMahlat
        '
        Me.RB_MstagryMahlat.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MstagryMahlat.Name = "RB_MstagryMahlat"
        Me.RB_MstagryMahlat.Size = New System.Drawing.Size(171, 26)
        Me.RB_MstagryMahlat.Text = "المستأجر المحلات"
        '
        'RB_MosafatMahlat
        '
        Me.RB_MosafatMahlat.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_MosafatMahlat.Name = "RB_MosafatMahlat"
        Me.RB_MosafatMahlat.Size = New System.Drawing.Size(171, 26)
        Me.RB_MosafatMahlat.Text = "مصاريف المحلات"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryVill, Me.RB_MosafatVill})
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem25.Text = "الاستراحات "
        '
        'RB_MstagryVill
        '
        Me.RB_MstagryVill.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryVill.Name = "RB_MstagryVill"
        Me.RB_MstagryVill.Size = New System.Drawing.Size(155, 26)
        Me.RB_MstagryVill.Text = "المستأجر الفلل"
        '
        'RB_MosafatVill
        '
        Me.RB_MosafatVill.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatVill.Name = "RB_MosafatVill"
        Me.RB_MosafatVill.Size = New System.Drawing.Size(155, 26)
        Me.RB_MosafatVill.Text = "مصاريف الفلل"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryMrakez, Me.RB_MosafatMrakez, Me.RB_MstagryMard, Me.RB_MosafatMard})
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem22.Text = "أراضي"
        '
        'RB_MstagryMrakez
        '
        Me.RB_MstagryMrakez.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryMrakez.Name = "RB_MstagryMrakez"
        Me.RB_MstagryMrakez.Size = New System.Drawing.Size(173, 26)
        Me.RB_MstagryMrakez.Text = "المستأجر المراكز"
        '
        'RB_MosafatMrakez
        '
        Me.RB_MosafatMrakez.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatMrakez.Name = "RB_MosafatMrakez"
        Me.RB_MosafatMrakez.Size = New System.Drawing.Size(173, 26)
        Me.RB_MosafatMrakez.Text = "مصاريف المراكز"
        '
        'RB_MstagryMard
        '
        Me.RB_MstagryMard.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryMard.Name = "RB_MstagryMard"
        Me.RB_MstagryMard.Size = New System.Drawing.Size(173, 26)
        Me.RB_MstagryMard.Text = "المستأجر مرد "
        '
        'RB_MosafatMard
        '
        Me.RB_MosafatMard.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatMard.Name = "RB_MosafatMard"
        Me.RB_MosafatMard.Size = New System.Drawing.Size(173, 26)
        Me.RB_MosafatMard.Text = "مصاريف مرد"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryArady, Me.RB_MosafatArady})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem19.Text = "أراضي عاديه"
        '
        'RB_MstagryArady
        '
        Me.RB_MstagryArady.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryArady.Name = "RB_MstagryArady"
        Me.RB_MstagryArady.Size = New System.Drawing.Size(170, 26)
        Me.RB_MstagryArady.Text = "المستأجر العادي"
        '
        'RB_MosafatArady
        '
        Me.RB_MosafatArady.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatArady.Name = "RB_MosafatArady"
        Me.RB_MosafatArady.Size = New System.Drawing.Size(170, 26)
        Me.RB_MosafatArady.Text = "مصاريف العادي"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryWrsh, Me.RB_MosafatWrsh})
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem16.Text = "ورش"
        '
        'RB_MstagryWrsh
        '
        Me.RB_MstagryWrsh.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryWrsh.Name = "RB_MstagryWrsh"
        Me.RB_MstagryWrsh.Size = New System.Drawing.Size(160, 26)
        Me.RB_MstagryWrsh.Text = "المستأجر الورش"
        '
        'RB_MosafatWrsh
        '
        Me.RB_MosafatWrsh.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatWrsh.Name = "RB_MosafatWrsh"
        Me.RB_MosafatWrsh.Size = New System.Drawing.Size(160, 26)
        Me.RB_MosafatWrsh.Text = "مصاريف الورش"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryMstoda, Me.RB_MosafatMstoda})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem13.Text = "مستودعات"
        '
        'RB_MstagryMstoda
        '
        Me.RB_MstagryMstoda.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryMstoda.Name = "RB_MstagryMstoda"
        Me.RB_MstagryMstoda.Size = New System.Drawing.Size(193, 26)
        Me.RB_MstagryMstoda.Text = "المستأجر المستودعات"
        '
        'RB_MosafatMstoda
        '
        Me.RB_MosafatMstoda.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatMstoda.Name = "RB_MosafatMstoda"
        Me.RB_MosafatMstoda.Size = New System.Drawing.Size(193, 26)
        Me.RB_MosafatMstoda.Text = "مصاريف المستودعات"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryMathra, Me.RB_MosafatMathra})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem3.Text = "مضارب"
        '
        'RB_MstagryMathra
        '
        Me.RB_MstagryMathra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryMathra.Name = "RB_MstagryMathra"
        Me.RB_MstagryMathra.Size = New System.Drawing.Size(165, 26)
        Me.RB_MstagryMathra.Text = "المستأجر المضارب"
        '
        'RB_MosafatMathra
        '
        Me.RB_MosafatMathra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatMathra.Name = "RB_MosafatMathra"
        Me.RB_MosafatMathra.Size = New System.Drawing.Size(165, 26)
        Me.RB_MosafatMathra.Text = "مصاريف المضارب"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_MstagryEstrha, Me.RB_MosafatEstrha})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(130, 24)
        Me.ToolStripMenuItem10.Text = "أستراحات"
        '
        'RB_MstagryEstrha
        '
        Me.RB_MstagryEstrha.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MstagryEstrha.Name = "RB_MstagryEstrha"
        Me.RB_MstagryEstrha.Size = New System.Drawing.Size(189, 26)
        Me.RB_MstagryEstrha.Text = "المستأجر الاستراحات"
        '
        'RB_MosafatEstrha
        '
        Me.RB_MosafatEstrha.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RB_MosafatEstrha.Name = "RB_MosafatEstrha"
        Me.RB_MosafatEstrha.Size = New System.Drawing.Size(189, 26)
        Me.RB_MosafatEstrha.Text = "مصاريف الاستراحات"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(127, 6)
        '
        'إلغاءالآمرToolStripMenuItem1
        '
        Me.إلغاءالآمرToolStripMenuItem1.Name = "إلغاءالآمرToolStripMenuItem1"
        Me.إلغاءالآمرToolStripMenuItem1.Size = New System.Drawing.Size(130, 24)
        Me.إلغاءالآمرToolStripMenuItem1.Text = "إلغاء الآمر"
        '
        'Opton
        '
        Me.Opton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Opton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Opton.Image = My.Resources.Resources.Opton
        Me.Opton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Opton.Name = "Opton"
        Me.Opton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Opton.RightToLeftAutoMirrorImage = True
        Me.Opton.Size = New System.Drawing.Size(23, 22)
        Me.Opton.Text = "خيارات تسجيل الخروج"
        '
        'MapGogl
        '
        Me.MapGogl.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MapGogl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MapGogl.Image = My.Resources.Resources.Go
        Me.MapGogl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MapGogl.Name = "MapGogl"
        Me.MapGogl.RightToLeftAutoMirrorImage = True
        Me.MapGogl.Size = New System.Drawing.Size(23, 22)
        Me.MapGogl.Text = "خريطة"
        '
        'BtnCall
        '
        Me.BtnCall.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BtnCall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnCall.Image = My.Resources.Resources.Support
        Me.BtnCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCall.Name = "BtnCall"
        Me.BtnCall.Size = New System.Drawing.Size(23, 22)
        Me.BtnCall.Text = "طلب المساعدة"
        '
        'Color_
        '
        Me.Color_.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Color_.BackColor = System.Drawing.Color.Transparent
        Me.Color_.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Color_.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HotTrack_, Me.DimGray_, Me.Black_, Me.Brown_, Me.DarkOrange_, Me.Olive_, Me.DarkSeaGreen_, Me.DarkOrchid_, Me.Silver_, Me.Wheat_, Me.Thistle_, Me.Tan_, Me.SkyBlue_, Me.Crimson_, Me.ActiveCaption_, Me.DodgerBlue_, Me.Purple_, Me.Khaki_, Me.DeepPink_, Me.DarkSlateGray_})
        Me.Color_.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color_.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Color_.Image = My.Resources.Resources.Colors
        Me.Color_.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Color_.Margin = New System.Windows.Forms.Padding(0)
        Me.Color_.Name = "Color_"
        Me.Color_.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Color_.Size = New System.Drawing.Size(29, 25)
        Me.Color_.Text = "الوانك المفضلة"
        '
        'HotTrack_
        '
        Me.HotTrack_.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.HotTrack_.Name = "HotTrack_"
        Me.HotTrack_.Size = New System.Drawing.Size(158, 22)
        Me.HotTrack_.Text = "الازرق"
        Me.HotTrack_.ToolTipText = "Blue"
        '
        'DimGray_
        '
        Me.DimGray_.ForeColor = System.Drawing.Color.DimGray
        Me.DimGray_.Name = "DimGray_"
        Me.DimGray_.Size = New System.Drawing.Size(158, 22)
        Me.DimGray_.Text = "الرمادي الداكن"
        '
        'Black_
        '
        Me.Black_.ForeColor = System.Drawing.Color.Black
        Me.Black_.Name = "Black_"
        Me.Black_.Size = New System.Drawing.Size(158, 22)
        Me.Black_.Text = "الاسود"
        Me.Black_.ToolTipText = "Black"
        '
        'Brown_
        '
        Me.Brown_.ForeColor = System.Drawing.Color.Brown
        Me.Brown_.Name = "Brown_"
        Me.Brown_.Size = New System.Drawing.Size(158, 22)
        Me.Brown_.Text = "البني"
        Me.Brown_.ToolTipText = "Brown"
        '
        'DarkOrange_
        '
        Me.DarkOrange_.ForeColor = System.Drawing.Color.DarkOrange
        Me.DarkOrange_.Name = "DarkOrange_"
        Me.DarkOrange_.Size = New System.Drawing.Size(158, 22)
        Me.DarkOrange_.Text = "البرتقالي الداكن"
        Me.DarkOrange_.ToolTipText = "DarkOrange"
        '
        'Olive_
        '
        Me.Olive_.ForeColor = System.Drawing.Color.Olive
        Me.Olive_.Name = "Olive_"
        Me.Olive_.Size = New System.Drawing.Size(158, 22)
        Me.Olive_.Text = "الزيتوني"
        Me.Olive_.ToolTipText = "Olive"
        '
        'DarkSeaGreen_
        '
        Me.DarkSeaGreen_.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.DarkSeaGreen_.Name = "DarkSeaGreen_"
        Me.DarkSeaGreen_.Size = New System.Drawing.Size(158, 22)
        Me.DarkSeaGreen_.Text = "الاخضر البحري الداكن"
        Me.DarkSeaGreen_.ToolTipText = "DarkSeaGreen"
        '
        'DarkOrchid_
        '
        Me.DarkOrchid_.ForeColor = System.Drawing.Color.DarkOrchid
        Me.DarkOrchid_.Name = "DarkOrchid_"
        Me.DarkOrchid_.Size = New System.Drawing.Size(158, 22)
        Me.DarkOrchid_.Text = "الاوركيدي الداكن"
        Me.DarkOrchid_.ToolTipText = "DarkOrchid"
        '
        'Silver_
        '
        Me.Silver_.ForeColor = System.Drawing.Color.Silver
        Me.Silver_.Name = "Silver_"
        Me.Silver_.Size = New System.Drawing.Size(158, 22)
        Me.Silver_.Text = "الفضي"
        '
        'Wheat_
        '
        Me.Wheat_.ForeColor = System.Drawing.Color.Wheat
        Me.Wheat_.Name = "Wheat_"
        Me.Wheat_.Size = New System.Drawing.Size(158, 22)
        Me.Wheat_.Text = "القمحي"
        '
        'Thistle_
        '
        Me.Thistle_.ForeColor = System.Drawing.Color.Thistle
        Me.Thistle_.Name = "Thistle_"
        Me.Thistle_.Size = New System.Drawing.Size(158, 22)
        Me.Thistle_.Text = "الارجواني الفاتح"
        '
        'Tan_
        '
        Me.Tan_.ForeColor = System.Drawing.Color.Tan
        Me.Tan_.Name = "Tan_"
        Me.Tan_.Size = New System.Drawing.Size(158, 22)
        Me.Tan_.Text = "البني الفاتح"
        '
        'SkyBlue_
        '
        Me.SkyBlue_.ForeColor = System.Drawing.Color.SkyBlue
        Me.SkyBlue_.Name = "SkyBlue_"
        Me.SkyBlue_.Size = New System.Drawing.Size(158, 22)
        Me.SkyBlue_.Text = "السماوي"
        '
        'Crimson_
        '
        Me.Crimson_.ForeColor = System.Drawing.Color.Crimson
        Me.Crimson_.Name = "Crimson_"
        Me.Crimson_.Size = New System.Drawing.Size(158, 22)
        Me.Crimson_.Text = "القرمزي"
        '
        'ActiveCaption_
        '
        Me.ActiveCaption_.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ActiveCaption_.Name = "ActiveCaption_"
        Me.ActiveCaption_.Size = New System.Drawing.Size(158, 22)
        Me.ActiveCaption_.Text = "لون العنوان النشط"
        '
        'DodgerBlue_
        '
        Me.DodgerBlue_.ForeColor = System.Drawing.Color.DodgerBlue
        Me.DodgerBlue_.Name = "DodgerBlue_"
        Me.DodgerBlue_.Size = New System.Drawing.Size(158, 22)
        Me.DodgerBlue_.Text = "الازرق الزاهي"
        '
        'Purple_
        '
        Me.Purple_.ForeColor = System.Drawing.Color.Purple
        Me.Purple_.Name = "Purple_"
        Me.Purple_.Size = New System.Drawing.Size(158, 22)
        Me.Purple_.Text = "البنفسجي"
        '
        'Khaki_
        '
        Me.Khaki_.ForeColor = System.Drawing.Color.Khaki
        Me.Khaki_.Name = "Khaki_"
        Me.Khaki_.Size = New System.Drawing.Size(158, 22)
        Me.Khaki_.Text = "الكاكي"
        '
        'DeepPink_
        '
        Me.DeepPink_.ForeColor = System.Drawing.Color.DeepPink
        Me.DeepPink_.Name = "DeepPink_"
        Me.DeepPink_.Size = New System.Drawing.Size(158, 22)
        Me.DeepPink_.Text = "الوردي الغامق"
        '
        'DarkSlateGray_
        '
        Me.DarkSlateGray_.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.DarkSlateGray_.Name = "DarkSlateGray_"
        Me.DarkSlateGray_.Size = New System.Drawing.Size(158, 22)
        Me.DarkSlateGray_.Text = "الرمادي الاردوازي الداكن"
        '
        'BarMinmaiz
        '
        Me.BarMinmaiz.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BarMinmaiz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BarMinmaiz.Image = My.Resources.Resources.D
        Me.BarMinmaiz.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BarMinmaiz.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BarMinmaiz.Name = "BarMinmaiz"
        Me.BarMinmaiz.Size = New System.Drawing.Size(23, 22)
        Me.BarMinmaiz.Text = "أخفاء/اظهار 29ToolStripButton"
        '
        'ModmCon
        '
        Me.ModmCon.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ModmCon.BackColor = System.Drawing.Color.Green
        Me.ModmCon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModmCon.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ModmCon.ForeColor = System.Drawing.Color.White
        Me.ModmCon.Name = "ModmCon"
        Me.ModmCon.Size = New System.Drawing.Size(0, 22)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.RightToLeftAutoMirrorImage = True
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(16, 27)
        Me.ToolStripStatusLabel3.Text = " : "
        '
        'Hor
        '
        Me.Hor.ForeColor = System.Drawing.Color.White
        Me.Hor.Name = "Hor"
        Me.Hor.Size = New System.Drawing.Size(13, 27)
        Me.Hor.Text = "--"
        '
        'Tol
        '
        Me.Tol.ForeColor = System.Drawing.Color.White
        Me.Tol.Name = "Tol"
        Me.Tol.Size = New System.Drawing.Size(13, 27)
        Me.Tol.Text = "--"
        '
        'Dat
        '
        Me.Dat.ForeColor = System.Drawing.Color.White
        Me.Dat.Name = "Dat"
        Me.Dat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Dat.RightToLeftAutoMirrorImage = True
        Me.Dat.Size = New System.Drawing.Size(13, 27)
        Me.Dat.Text = "--"
        '
        'Dat1
        '
        Me.Dat1.ForeColor = System.Drawing.Color.White
        Me.Dat1.Name = "Dat1"
        Me.Dat1.Size = New System.Drawing.Size(16, 27)
        Me.Dat1.Text = " : "
        '
        'Tel8
        '
        Me.Tel8.AutoSize = False
        Me.Tel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.Tel8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Tel8.ForeColor = System.Drawing.Color.White
        Me.Tel8.Name = "Tel8"
        Me.Tel8.Size = New System.Drawing.Size(15, 27)
        '
        'UsrNamLb
        '
        Me.UsrNamLb.ForeColor = System.Drawing.Color.White
        Me.UsrNamLb.Name = "UsrNamLb"
        Me.UsrNamLb.Size = New System.Drawing.Size(59, 27)
        Me.UsrNamLb.Text = "User  ID :"
        '
        'UsrNamTx
        '
        Me.UsrNamTx.ForeColor = System.Drawing.Color.White
        Me.UsrNamTx.Name = "UsrNamTx"
        Me.UsrNamTx.Size = New System.Drawing.Size(10, 27)
        Me.UsrNamTx.Text = "-"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(15, 27)
        '
        'BrnchLb
        '
        Me.BrnchLb.ForeColor = System.Drawing.Color.White
        Me.BrnchLb.Name = "BrnchLb"
        Me.BrnchLb.Size = New System.Drawing.Size(42, 27)
        Me.BrnchLb.Text = "Branch :"
        '
        'BrnchTx
        '
        Me.BrnchTx.ForeColor = System.Drawing.Color.White
        Me.BrnchTx.Name = "BrnchTx"
        Me.BrnchTx.Size = New System.Drawing.Size(10, 27)
        Me.BrnchTx.Text = "-"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(15, 27)
        '
        'ServerLb
        '
        Me.ServerLb.ForeColor = System.Drawing.Color.White
        Me.ServerLb.Name = "ServerLb"
        Me.ServerLb.Size = New System.Drawing.Size(53, 27)
        Me.ServerLb.Text = "Server  :"
        '
        'ServerTx
        '
        Me.ServerTx.ForeColor = System.Drawing.Color.White
        Me.ServerTx.Name = "ServerTx"
        Me.ServerTx.Size = New System.Drawing.Size(10, 27)
        Me.ServerTx.Text = "-"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(15, 27)
        '
        'FileLb
        '
        Me.FileLb.ForeColor = System.Drawing.Color.White
        Me.FileLb.Name = "FileLb"
        Me.FileLb.Size = New System.Drawing.Size(41, 27)
        Me.FileLb.Text = "File    :"
        '
        'FileTx
        '
        Me.FileTx.ForeColor = System.Drawing.Color.White
        Me.FileTx.Name = "FileTx"
        Me.FileTx.Size = New System.Drawing.Size(10, 27)
        Me.FileTx.Text = "-"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(20, 27)
        '
        'VergnTx
        '
        Me.VergnTx.ForeColor = System.Drawing.Color.White
        Me.VergnTx.Name = "VergnTx"
        Me.VergnTx.Size = New System.Drawing.Size(0, 27)
        '
        'Tol1
        '
        Me.Tol1.ForeColor = System.Drawing.Color.White
        Me.Tol1.Name = "Tol1"
        Me.Tol1.Size = New System.Drawing.Size(13, 27)
        Me.Tol1.Text = "--"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.Hor, Me.Tol, Me.Dat, Me.Dat1, Me.ProgresImg, Me.Tel8, Me.UsrNamLb, Me.UsrNamTx, Me.ToolStripStatusLabel4, Me.BrnchLb, Me.BrnchTx, Me.ToolStripStatusLabel5, Me.ServerLb, Me.ServerTx, Me.ToolStripStatusLabel6, Me.FileLb, Me.FileTx, Me.ToolStripStatusLabel7, Me.VergnTx, Me.DemoVer, Me.Tol1, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel8})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 463)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(984, 32)
        Me.StatusStrip1.TabIndex = 21
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ProgresImg
        '
        Me.ProgresImg.AutoSize = False
        Me.ProgresImg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProgresImg.Name = "ProgresImg"
        Me.ProgresImg.Size = New System.Drawing.Size(21, 27)
        Me.ProgresImg.Text = "  "
        Me.ProgresImg.Visible = False
        '
        'DemoVer
        '
        Me.DemoVer.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.DemoVer.ForeColor = System.Drawing.Color.White
        Me.DemoVer.Name = "DemoVer"
        Me.DemoVer.Size = New System.Drawing.Size(102, 27)
        Me.DemoVer.Text = "نسخة تجريبية"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel10.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(70, 27)
        Me.ToolStripStatusLabel10.Text = "تابعــــــــــــــــ:"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(78, 26)
        Me.ToolStripStatusLabel1.Text = "شريط السفلي"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel8.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(126, 27)
        Me.ToolStripStatusLabel8.Text = "إدارة عقار إلكتروني"
        '
        'PnlEsharShow
        '
        Me.PnlEsharShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlEsharShow.Controls.Add(Me.PnlViwe)
        Me.PnlEsharShow.Controls.Add(Me.PnlSend)
        Me.PnlEsharShow.Controls.Add(Me.PictureBox2)
        Me.PnlEsharShow.Location = New System.Drawing.Point(700, 371)
        Me.PnlEsharShow.Name = "PnlEsharShow"
        Me.PnlEsharShow.Size = New System.Drawing.Size(283, 94)
        Me.PnlEsharShow.TabIndex = 127
        Me.PnlEsharShow.Visible = False
        '
        'PnlViwe
        '
        Me.PnlViwe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlViwe.BackColor = System.Drawing.Color.White
        Me.PnlViwe.Controls.Add(Me.AkdDat)
        Me.PnlViwe.Controls.Add(Me.DofDate)
        Me.PnlViwe.Controls.Add(Me.Clos2)
        Me.PnlViwe.Controls.Add(Me.TableLayoutPanel2)
        Me.PnlViwe.Location = New System.Drawing.Point(5, 4)
        Me.PnlViwe.Name = "PnlViwe"
        Me.PnlViwe.Size = New System.Drawing.Size(274, 78)
        Me.PnlViwe.TabIndex = 139
        '
        'AkdDat
        '
        Me.AkdDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AkdDat.AutoSize = True
        Me.AkdDat.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AkdDat.Location = New System.Drawing.Point(5, 23)
        Me.AkdDat.Name = "AkdDat"
        Me.AkdDat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AkdDat.Size = New System.Drawing.Size(92, 12)
        Me.AkdDat.TabIndex = 131
        Me.AkdDat.Text = "00-00-0000"
        Me.AkdDat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AkdDat.Visible = False
        '
        'DofDate
        '
        Me.DofDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DofDate.AutoSize = True
        Me.DofDate.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DofDate.Location = New System.Drawing.Point(142, 21)
        Me.DofDate.Name = "DofDate"
        Me.DofDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DofDate.Size = New System.Drawing.Size(92, 12)
        Me.DofDate.TabIndex = 130
        Me.DofDate.Text = "00-00-0000"
        Me.DofDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Clos2
        '
        Me.Clos2.ActiveLinkColor = System.Drawing.Color.Red
        Me.Clos2.BackColor = System.Drawing.Color.White
        Me.Clos2.DisabledLinkColor = System.Drawing.Color.Red
        Me.Clos2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clos2.ForeColor = System.Drawing.Color.Red
        Me.Clos2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Clos2.LinkColor = System.Drawing.Color.DimGray
        Me.Clos2.Location = New System.Drawing.Point(2, 2)
        Me.Clos2.Name = "Clos2"
        Me.Clos2.Size = New System.Drawing.Size(14, 18)
        Me.Clos2.TabIndex = 128
        Me.Clos2.TabStop = True
        Me.Clos2.Text = "I"
        Me.Clos2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clos2.VisitedLinkColor = System.Drawing.Color.Red
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.TitlAkd, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AkdPnl, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.DofPnl, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TitlDof, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(274, 78)
        Me.TableLayoutPanel2.TabIndex = 129
        '
        'TitlAkd
        '
        Me.TitlAkd.ActiveLinkColor = System.Drawing.Color.Red
        Me.TitlAkd.BackColor = System.Drawing.Color.White
        Me.TitlAkd.DisabledLinkColor = System.Drawing.Color.Red
        Me.TitlAkd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitlAkd.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TitlAkd.ForeColor = System.Drawing.Color.Red
        Me.TitlAkd.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.TitlAkd.LinkColor = System.Drawing.Color.Red
        Me.TitlAkd.Location = New System.Drawing.Point(4, 1)
        Me.TitlAkd.Name = "TitlAkd"
        Me.TitlAkd.Size = New System.Drawing.Size(130, 37)
        Me.TitlAkd.TabIndex = 130
        Me.TitlAkd.TabStop = True
        Me.TitlAkd.Text = "تاكيد النسخة"
        Me.TitlAkd.Visible = False
        Me.TitlAkd.VisitedLinkColor = System.Drawing.Color.Red
        '
        'AkdPnl
        '
        Me.AkdPnl.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.AkdPnl.ColumnCount = 2
        Me.AkdPnl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.AkdPnl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.AkdPnl.Controls.Add(Me.AkdSms, 0, 0)
        Me.AkdPnl.Controls.Add(Me.AkdEmil, 0, 0)
        Me.AkdPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdPnl.Location = New System.Drawing.Point(4, 42)
        Me.AkdPnl.Name = "AkdPnl"
        Me.AkdPnl.RowCount = 1
        Me.AkdPnl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.AkdPnl.Size = New System.Drawing.Size(130, 32)
        Me.AkdPnl.TabIndex = 1
        Me.AkdPnl.Visible = False
        '
        'AkdSms
        '
        Me.AkdSms.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AkdSms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AkdSms.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.AkdSms.ForeColor = System.Drawing.Color.White
        Me.AkdSms.Image = My.Resources.Resources.Sms
        Me.AkdSms.Location = New System.Drawing.Point(1, 1)
        Me.AkdSms.Margin = New System.Windows.Forms.Padding(0)
        Me.AkdSms.Name = "AkdSms"
        Me.AkdSms.Size = New System.Drawing.Size(64, 30)
        Me.AkdSms.TabIndex = 7
        Me.AkdSms.Tag = "1"
        Me.AkdSms.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AkdSms.UseVisualStyleBackColor = False
        '
        'AkdEmil
        '
        Me.AkdEmil.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AkdEmil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdEmil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AkdEmil.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.AkdEmil.ForeColor = System.Drawing.Color.White
        Me.AkdEmil.Image = My.Resources.Resources.Wa
        Me.AkdEmil.Location = New System.Drawing.Point(66, 1)
        Me.AkdEmil.Margin = New System.Windows.Forms.Padding(0)
        Me.AkdEmil.Name = "AkdEmil"
        Me.AkdEmil.Size = New System.Drawing.Size(63, 30)
        Me.AkdEmil.TabIndex = 6
        Me.AkdEmil.Tag = "2"
        Me.AkdEmil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AkdEmil.UseVisualStyleBackColor = False
        '
        'DofPnl
        '
        Me.DofPnl.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.DofPnl.ColumnCount = 2
        Me.DofPnl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DofPnl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DofPnl.Controls.Add(Me.DofSms, 0, 0)
        Me.DofPnl.Controls.Add(Me.DofEmil, 0, 0)
        Me.DofPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofPnl.Location = New System.Drawing.Point(141, 42)
        Me.DofPnl.Name = "DofPnl"
        Me.DofPnl.RowCount = 1
        Me.DofPnl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DofPnl.Size = New System.Drawing.Size(129, 32)
        Me.DofPnl.TabIndex = 0
        '
        'DofSms
        '
        Me.DofSms.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DofSms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DofSms.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.DofSms.ForeColor = System.Drawing.Color.White
        Me.DofSms.Image = My.Resources.Resources.Sms
        Me.DofSms.Location = New System.Drawing.Point(1, 1)
        Me.DofSms.Margin = New System.Windows.Forms.Padding(0)
        Me.DofSms.Name = "DofSms"
        Me.DofSms.Size = New System.Drawing.Size(63, 30)
        Me.DofSms.TabIndex = 6
        Me.DofSms.Tag = "1"
        Me.DofSms.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DofSms.UseVisualStyleBackColor = False
        '
        'DofEmil
        '
        Me.DofEmil.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DofEmil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofEmil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DofEmil.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.DofEmil.ForeColor = System.Drawing.Color.White
        Me.DofEmil.Image = My.Resources.Resources.Wa
        Me.DofEmil.Location = New System.Drawing.Point(65, 1)
        Me.DofEmil.Margin = New System.Windows.Forms.Padding(0)
        Me.DofEmil.Name = "DofEmil"
        Me.DofEmil.Size = New System.Drawing.Size(63, 30)
        Me.DofEmil.TabIndex = 5
        Me.DofEmil.Tag = "2"
        Me.DofEmil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DofEmil.UseVisualStyleBackColor = False
        '
        'TitlDof
        '
        Me.TitlDof.ActiveLinkColor = System.Drawing.Color.Red
        Me.TitlDof.BackColor = System.Drawing.Color.White
        Me.TitlDof.DisabledLinkColor = System.Drawing.Color.Red
        Me.TitlDof.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitlDof.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitlDof.ForeColor = System.Drawing.Color.Red
        Me.TitlDof.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.TitlDof.LinkColor = System.Drawing.Color.Blue
        Me.TitlDof.Location = New System.Drawing.Point(141, 1)
        Me.TitlDof.Name = "TitlDof"
        Me.TitlDof.Size = New System.Drawing.Size(129, 37)
        Me.TitlDof.TabIndex = 129
        Me.TitlDof.TabStop = True
        Me.TitlDof.Text = "إرسال بالدفعه"
        Me.TitlDof.VisitedLinkColor = System.Drawing.Color.Red
        '
        'PnlSend
        '
        Me.PnlSend.BackColor = System.Drawing.Color.White
        Me.PnlSend.Controls.Add(Me.TableLayoutPanel1)
        Me.PnlSend.Controls.Add(Me.Clos1)
        Me.PnlSend.Controls.Add(Me.ProgStop)
        Me.PnlSend.Controls.Add(Me.TxtMsg)
        Me.PnlSend.Controls.Add(Me.SendSucesTx)
        Me.PnlSend.Controls.Add(Me.Label3)
        Me.PnlSend.Controls.Add(Me.SendErrTx)
        Me.PnlSend.Controls.Add(Me.Label1)
        Me.PnlSend.Location = New System.Drawing.Point(4, 3)
        Me.PnlSend.Name = "PnlSend"
        Me.PnlSend.Size = New System.Drawing.Size(274, 79)
        Me.PnlSend.TabIndex = 138
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.WaitSend, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SendReslt, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(38, -1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(239, 36)
        Me.TableLayoutPanel1.TabIndex = 137
        '
        'WaitSend
        '
        Me.WaitSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WaitSend.Location = New System.Drawing.Point(213, 3)
        Me.WaitSend.Name = "WaitSend"
        Me.WaitSend.Size = New System.Drawing.Size(23, 30)
        Me.WaitSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WaitSend.TabIndex = 0
        Me.WaitSend.TabStop = False
        Me.WaitSend.Visible = False
        '
        'SendReslt
        '
        Me.SendReslt.BackColor = System.Drawing.Color.White
        Me.SendReslt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SendReslt.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendReslt.ForeColor = System.Drawing.Color.Blue
        Me.SendReslt.Location = New System.Drawing.Point(3, 0)
        Me.SendReslt.Name = "SendReslt"
        Me.SendReslt.Size = New System.Drawing.Size(204, 36)
        Me.SendReslt.TabIndex = 1
        Me.SendReslt.Text = "جاري  التسجيل"
        Me.SendReslt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Clos1
        '
        Me.Clos1.ActiveLinkColor = System.Drawing.Color.Red
        Me.Clos1.BackColor = System.Drawing.Color.White
        Me.Clos1.DisabledLinkColor = System.Drawing.Color.Red
        Me.Clos1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clos1.ForeColor = System.Drawing.Color.Red
        Me.Clos1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Clos1.LinkColor = System.Drawing.Color.Silver
        Me.Clos1.Location = New System.Drawing.Point(2, 1)
        Me.Clos1.Name = "Clos1"
        Me.Clos1.Size = New System.Drawing.Size(18, 19)
        Me.Clos1.TabIndex = 127
        Me.Clos1.TabStop = True
        Me.Clos1.Text = "I"
        Me.Clos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clos1.VisitedLinkColor = System.Drawing.Color.Red
        '
        'ProgStop
        '
        Me.ProgStop.ActiveLinkColor = System.Drawing.Color.Red
        Me.ProgStop.BackColor = System.Drawing.Color.White
        Me.ProgStop.DisabledLinkColor = System.Drawing.Color.Red
        Me.ProgStop.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgStop.ForeColor = System.Drawing.Color.Red
        Me.ProgStop.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ProgStop.LinkColor = System.Drawing.Color.Silver
        Me.ProgStop.Location = New System.Drawing.Point(14, 3)
        Me.ProgStop.Name = "ProgStop"
        Me.ProgStop.Size = New System.Drawing.Size(24, 13)
        Me.ProgStop.TabIndex = 128
        Me.ProgStop.TabStop = True
        Me.ProgStop.Text = "إنهاء"
        Me.ProgStop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProgStop.VisitedLinkColor = System.Drawing.Color.Red
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.White
        Me.TxtMsg.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.Location = New System.Drawing.Point(38, 35)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(238, 42)
        Me.TxtMsg.TabIndex = 129
        Me.TxtMsg.Text = "  "
        '
        'SendSucesTx
        '
        Me.SendSucesTx.BackColor = System.Drawing.Color.White
        Me.SendSucesTx.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendSucesTx.ForeColor = System.Drawing.Color.Red
        Me.SendSucesTx.LinkColor = System.Drawing.Color.Green
        Me.SendSucesTx.Location = New System.Drawing.Point(2, 35)
        Me.SendSucesTx.Name = "SendSucesTx"
        Me.SendSucesTx.Size = New System.Drawing.Size(38, 13)
        Me.SendSucesTx.TabIndex = 136
        Me.SendSucesTx.TabStop = True
        Me.SendSucesTx.Text = "00"
        Me.SendSucesTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(2, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = " بالخطأ "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SendErrTx
        '
        Me.SendErrTx.BackColor = System.Drawing.Color.White
        Me.SendErrTx.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendErrTx.ForeColor = System.Drawing.Color.Red
        Me.SendErrTx.LinkColor = System.Drawing.Color.Red
        Me.SendErrTx.Location = New System.Drawing.Point(2, 61)
        Me.SendErrTx.Name = "SendErrTx"
        Me.SendErrTx.Size = New System.Drawing.Size(38, 13)
        Me.SendErrTx.TabIndex = 135
        Me.SendErrTx.TabStop = True
        Me.SendErrTx.Text = "00"
        Me.SendErrTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(2, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 134
        Me.Label1.Text = "بنجاح "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Pnl
        Me.PictureBox2.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(288, 95)
        Me.PictureBox2.TabIndex = 126
        Me.PictureBox2.TabStop = False
        '
        'PnlTest
        '
        Me.PnlTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTest.BackColor = System.Drawing.Color.Red
        Me.PnlTest.Controls.Add(Me.Panel4)
        Me.PnlTest.Controls.Add(Me.PictureBox4)
        Me.PnlTest.Location = New System.Drawing.Point(300, 320)
        Me.PnlTest.Name = "PnlTest"
        Me.PnlTest.Padding = New System.Windows.Forms.Padding(2)
        Me.PnlTest.Size = New System.Drawing.Size(400, 142)
        Me.PnlTest.TabIndex = 129
        Me.PnlTest.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.LinkLabel1)
        Me.Panel4.Controls.Add(Me.LinkLabel3)
        Me.Panel4.Controls.Add(Me.LinkLabel2)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(5, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(390, 118)
        Me.Panel4.TabIndex = 139
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(24, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(366, 32)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "عذراً لاتستطيع تكرار هذه الحركة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(390, 31)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "  من سنة ثلاثة أشهر  لكي تتجنب "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.DisabledLinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Red
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DimGray
        Me.LinkLabel1.Location = New System.Drawing.Point(4, 2)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(14, 18)
        Me.LinkLabel1.TabIndex = 128
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "I"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Red
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 59)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LinkLabel3.Size = New System.Drawing.Size(56, 25)
        Me.LinkLabel3.TabIndex = 132
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "0000/00/00"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(83, 91)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LinkLabel2.Size = New System.Drawing.Size(151, 19)
        Me.LinkLabel2.TabIndex = 131
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "للتواصل معنا وإبلاغنا "
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(32, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 51)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "مشاكل واخبارنا ب ..للاستفسار أو تحديث وصيانة وتطوير بياناته..أو لتبليغنا عن انفس"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = My.Resources.Resources.Pnl
        Me.PictureBox4.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(396, 138)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 126
        Me.PictureBox4.TabStop = False
        '
        'MainAqar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(984, 495)
        Me.Controls.Add(Me.PnlTest)
        Me.Controls.Add(Me.PnlEsharShow)
        Me.Controls.Add(Me.HeadrBN)
        Me.Controls.Add(Me.TablHom)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainAqar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الرئيسيه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TablHom.ResumeLayout(False)
        Me.TablHom.PerformLayout()
        CType(Me.HeadrBN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeadrBN.ResumeLayout(False)
        Me.HeadrBN.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PnlEsharShow.ResumeLayout(False)
        Me.PnlViwe.ResumeLayout(False)
        Me.PnlViwe.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.AkdPnl.ResumeLayout(False)
        Me.DofPnl.ResumeLayout(False)
        Me.PnlSend.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.WaitSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTest.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
