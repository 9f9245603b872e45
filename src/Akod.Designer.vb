Partial Class Akod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label8 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.ToolStripMenuItem
        Dim Label10 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Akod))
        Me.MonteL = New System.Windows.Forms.Label()
        Me.EgarNoTaxL = New System.Windows.Forms.Label()
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AkdNoLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amarlst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Shaqaq = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grf = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mahal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrakezLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mrakez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MardLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.VillLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrahaLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.MazraLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.AradyLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.WrshLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostodaLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالأمرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDofat = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TsM_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsM_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsM_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AkodTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BFltr = New System.Windows.Forms.ToolStripButton()
        Me.ButAkdEnd = New System.Windows.Forms.ToolStripButton()
        Me.BReNew = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LstM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lst6M = New System.Windows.Forms.ToolStripMenuItem()
        Me.LstY = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lst2Y = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lst3Y = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lst4Y = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lst5Y = New System.Windows.Forms.ToolStripMenuItem()
        Me.LstCustom = New System.Windows.Forms.ToolStripMenuItem()
        Me.BMrafqeen = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MrafqAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrafqSelct = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrafqViw = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEdtShrot = New System.Windows.Forms.ToolStripButton()
        Me.TSDViowRow = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM1000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViowRowLbl = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GbDafa = New System.Windows.Forms.GroupBox()
        Me.PirodRqmTx = New System.Windows.Forms.NumericUpDown()
        Me.BPirod = New System.Windows.Forms.Button()
        Me.PirodTypCB = New System.Windows.Forms.ComboBox()
        Me.GBdata = New System.Windows.Forms.GroupBox()
        Me.Start_egarTx = New System.Windows.Forms.TextBox()
        Me.End_egarTx = New System.Windows.Forms.TextBox()
        Me.End_egarDP = New System.Windows.Forms.DateTimePicker()
        Me.Start_egarDP = New System.Windows.Forms.DateTimePicker()
        Me.Butadd = New System.Windows.Forms.Button()
        Me.GBprnt = New System.Windows.Forms.GroupBox()
        Me.KhdmatTx = New System.Windows.Forms.TextBox()
        Me.TaminTx = New System.Windows.Forms.TextBox()
        Me.aqrTypTx = New System.Windows.Forms.TextBox()
        Me.Rqm7Tx = New System.Windows.Forms.TextBox()
        Me.PyWyTx = New System.Windows.Forms.TextBox()
        Me.AqarIdMultiTx = New System.Windows.Forms.Label()
        Me.AqarIDTx = New System.Windows.Forms.Label()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.AkdNoTx = New System.Windows.Forms.TextBox()
        Me.GBdetls = New System.Windows.Forms.GroupBox()
        Me.AkdTypCB = New System.Windows.Forms.ComboBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.DatDb = New System.Windows.Forms.DateTimePicker()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.AmelNamATx = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.VatTaxL = New System.Windows.Forms.Label()
        Me.MonteTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTx = New System.Windows.Forms.Label()
        Me.MalkNamATx = New System.Windows.Forms.Label()
        Me.MalkNoTx = New System.Windows.Forms.Label()
        Me.AmelBros = New System.Windows.Forms.Button()
        Me.AmelNew = New System.Windows.Forms.Button()
        Me.AqarBros = New System.Windows.Forms.Button()
        Me.TypTx = New System.Windows.Forms.Label()
        Me.EndEgar = New System.Windows.Forms.DateTimePicker()
        Me.MrafqeenAddTx = New System.Windows.Forms.Label()
        Me.StartEgar = New System.Windows.Forms.DateTimePicker()
        Me.MultiTx = New System.Windows.Forms.Label()
        Me.MrafqeenTx = New System.Windows.Forms.Label()
        Me.MrafqeenTypTx = New System.Windows.Forms.Label()
        Me.AmelIDTx = New System.Windows.Forms.Label()
        Me.DofatIDTx = New System.Windows.Forms.Label()
        Me.MalkIDTx = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DY1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DY2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DY3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MO1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MO2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MO3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MO4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MO6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YER1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TolS = New System.Windows.Forms.ToolStripSeparator()
        Me.Cancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Amarlst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amar2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Shaqaq2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grf2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mahal2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrakezLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mrakez2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MardLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VillLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrahaLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MazraLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AradyLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WrshLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostodaLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TM3m = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM6m = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM1y = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM2y = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM3y = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM4y = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM5y = New System.Windows.Forms.ToolStripMenuItem()
        Me.TStripS = New System.Windows.Forms.ToolStripSeparator()
        Label8 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.ToolStripMenuItem()
        Label10 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.AkodTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GbDafa.SuspendLayout()
        CType(Me.PirodRqmTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBdata.SuspendLayout()
        Me.GBprnt.SuspendLayout()
        Me.GBdetls.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(547, 48)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(77, 19)
        Label8.TabIndex = 0
        Label8.Text = "رقم الاتفاقية"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(547, 112)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(80, 19)
        Label6.TabIndex = 9
        Label6.Text = "مالك العقار"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(369, 48)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(79, 19)
        Label4.TabIndex = 2
        Label4.Text = "رقـم العقار"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(368, 112)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(86, 19)
        Label1.TabIndex = 11
        Label1.Text = "المستأجر الاول"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(160, 18)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(76, 19)
        Label5.TabIndex = 0
        Label5.Text = "رقم الملكية"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(156, 60)
        Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(84, 19)
        Label12.TabIndex = 5
        Label12.Text = "مكان الملكية"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(156, 31)
        Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(81, 19)
        Label13.TabIndex = 2
        Label13.Text = "تاريخ الحجز"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(324, 20)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(78, 19)
        Label14.TabIndex = 1
        Label14.Text = "نوع العقد"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(548, 80)
        Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(76, 19)
        Label15.TabIndex = 5
        Label15.Text = "بداية العقد"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(370, 80)
        Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(78, 19)
        Label2.TabIndex = 7
        Label2.Text = "نهاية العقد"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Label3.ForeColor = System.Drawing.Color.Blue
        Label3.Location = New System.Drawing.Point(821, 215)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 17)
        Label3.TabIndex = 1
        Label3.Text = "النوع"
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.SystemColors.HotTrack
        Label9.ForeColor = System.Drawing.Color.White
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(152, 24)
        Label9.Text = "ByKarim"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(151, 20)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(108, 19)
        Label10.TabIndex = 15
        Label10.Text = "المبلغ الاجمالي"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(547, 20)
        Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(73, 19)
        Label17.TabIndex = 18
        Label17.Text = "اجرة الايجار"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Label7.Location = New System.Drawing.Point(324, 78)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(77, 15)
        Label7.TabIndex = 4
        Label7.Text = ""
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(327, 49)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(66, 19)
        Label11.TabIndex = 6
        Label11.Text = ""
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(125, 77)
        Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(50, 19)
        Label16.TabIndex = 10
        Label16.Text = ""
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(127, 49)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(71, 19)
        Label18.TabIndex = 8
        Label18.Text = ""
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MonteL
        '
        Me.MonteL.AutoSize = True
        Me.MonteL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonteL.Location = New System.Drawing.Point(1, 1)
        Me.MonteL.Margin = New System.Windows.Forms.Padding(1)
        Me.MonteL.Name = "MonteL"
        Me.MonteL.Size = New System.Drawing.Size(251, 28)
        Me.MonteL.TabIndex = 2
        Me.MonteL.Text = ""
        Me.MonteL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxL
        '
        Me.EgarNoTaxL.AutoSize = True
        Me.EgarNoTaxL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxL.Location = New System.Drawing.Point(423, 1)
        Me.EgarNoTaxL.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxL.Name = "EgarNoTaxL"
        Me.EgarNoTaxL.Size = New System.Drawing.Size(205, 28)
        Me.EgarNoTaxL.TabIndex = 0
        Me.EgarNoTaxL.Text = ""
        Me.EgarNoTaxL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator5, Me.BSav, Me.ToolStripSeparator3, Me.BEdt, Me.ToolStripSeparator9, Me.BFind, Me.ToolStripSeparator1, Me.BDofat, Me.ToolStripSeparator4, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 334)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(898, 44)
        Me.TolBtn.TabIndex = 1
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = ""
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = My.Resources.Resources.AddNewImage
        Me.BNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BNew.Name = "BNew"
        Me.BNew.Size = New System.Drawing.Size(84, 41)
        Me.BNew.Text = ""
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 44)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.White
        Me.BSav.Image = My.Resources.Resources.SaveImage
        Me.BSav.Name = "BSav"
        Me.BSav.RightToLeftAutoMirrorImage = True
        Me.BSav.Size = New System.Drawing.Size(82, 41)
        Me.BSav.Text = ""
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 44)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.White
        Me.BEdt.Image = My.Resources.Resources.EditImage
        Me.BEdt.Name = "BEdt"
        Me.BEdt.RightToLeftAutoMirrorImage = True
        Me.BEdt.Size = New System.Drawing.Size(91, 41)
        Me.BEdt.Text = ""
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 44)
        '
        'BFind
        '
        Me.BFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AkdNoLst, Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripMenuItem2, Me.إلغاءالأمرToolStripMenuItem})
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.White
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BFind.Size = New System.Drawing.Size(87, 41)
        Me.BFind.Text = ""
        Me.BFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AkdNoLst
        '
        Me.AkdNoLst.Name = "AkdNoLst"
        Me.AkdNoLst.Size = New System.Drawing.Size(163, 24)
        Me.AkdNoLst.Text = ""
        '
        'Amarlst
        '
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(163, 24)
        Me.Amarlst.Text = "عقارات عماره"
        '
        'Amar
        '
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(130, 24)
        Me.Amar.Text = "عقارات عماره"
        '
        'Shaqaq
        '
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(130, 24)
        Me.Shaqaq.Text = "شقه سكنيه"
        '
        'Grf
        '
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(130, 24)
        Me.Grf.Text = "غرفه"
        '
        'Mahal
        '
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(130, 24)
        Me.Mahal.Text = "محل تجاري"
        '
        'MrakezLst
        '
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(163, 24)
        Me.MrakezLst.Text = "مراكـــــز "
        '
        'Mrakez
        '
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(135, 24)
        Me.Mrakez.Text = "مراكـــــز "
        '
        'MardLst
        '
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(135, 24)
        Me.MardLst.Text = "مـــدن "
        '
        'VillLst
        '
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(163, 24)
        Me.VillLst.Text = ""
        '
        'EstrahaLst
        '
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(163, 24)
        Me.EstrahaLst.Text = ""
        '
        'MazraLst
        '
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(163, 24)
        Me.MazraLst.Text = "مزارع "
        '
        'AradyLst
        '
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(163, 24)
        Me.AradyLst.Text = "اراضي فضا"
        '
        'WrshLst
        '
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(163, 24)
        Me.WrshLst.Text = "ورش"
        '
        'MostodaLst
        '
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(163, 24)
        Me.MostodaLst.Text = "مســــتودعات"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 6)
        '
        'إلغاءالأمرToolStripMenuItem
        '
        Me.إلغاءالأمرToolStripMenuItem.Name = "إلغاءالأمرToolStripMenuItem"
        Me.إلغاءالأمرToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.إلغاءالأمرToolStripMenuItem.Text = ""
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 44)
        '
        'BDofat
        '
        Me.BDofat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BDofat.Enabled = False
        Me.BDofat.ForeColor = System.Drawing.Color.White
        Me.BDofat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BDofat.Name = "BDofat"
        Me.BDofat.Size = New System.Drawing.Size(67, 41)
        Me.BDofat.Text = ""
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 44)
        '
        'BPrnt
        '
        Me.BPrnt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsM_0, Me.TsM_1, Me.TsM_3})
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = My.Resources.Resources.PrintImage
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(158, 41)
        Me.BPrnt.Text = ""
        '
        'TsM_0
        '
        Me.TsM_0.Name = "TsM_0"
        Me.TsM_0.Size = New System.Drawing.Size(146, 24)
        Me.TsM_0.Text = ""
        Me.TsM_0.ToolTipText = ""
        '
        'TsM_1
        '
        Me.TsM_1.Name = "TsM_1"
        Me.TsM_1.Size = New System.Drawing.Size(146, 24)
        Me.TsM_1.Text = ""
        Me.TsM_1.ToolTipText = ""
        '
        'TsM_3
        '
        Me.TsM_3.Name = "TsM_3"
        Me.TsM_3.Size = New System.Drawing.Size(146, 24)
        Me.TsM_3.Text = ""
        Me.TsM_3.ToolTipText = ""
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 41)
        Me.BExt.Text = ""
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 44)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Tnql.BindingSource = Me.AkodTableBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = ""
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.BFltr, Me.ButAkdEnd, Me.BReNew, Me.BMrafqeen, Me.BEdtShrot, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 378)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(898, 26)
        Me.Tnql.TabIndex = 2
        Me.Tnql.Text = ""
        '
        'AkodTableBindingSource
        '
        Me.AkodTableBindingSource.DataMember = "Dofat"
        Me.AkodTableBindingSource.DataSource = Me.ZenmeRixDataSet
        Me.AkodTableBindingSource.Sort = ""
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripLabel1.Text = ""
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = ""
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(50, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 23)
        Me.MovFrst.Text = ""
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 23)
        Me.Movprv.Text = ""
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = ""
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 26)
        Me.ToolStripTextBox1.Text = ""
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = ""
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 26)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = CType(resources.GetObject("MovNxt.Image"), System.Drawing.Image)
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 23)
        Me.MovNxt.Text = ""
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 23)
        Me.MovLast.Text = ""
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(5, 22)
        '
        'BFltr
        '
        Me.BFltr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BFltr.Image = My.Resources.Resources.FilterImage
        Me.BFltr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFltr.Name = "BFltr"
        Me.BFltr.Size = New System.Drawing.Size(23, 23)
        Me.BFltr.Text = ""
        Me.BFltr.Visible = False
        '
        'ButAkdEnd
        '
        Me.ButAkdEnd.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButAkdEnd.Enabled = False
        Me.ButAkdEnd.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButAkdEnd.ForeColor = System.Drawing.Color.White
        Me.ButAkdEnd.Image = CType(resources.GetObject("ButAkdEnd.Image"), System.Drawing.Image)
        Me.ButAkdEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButAkdEnd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButAkdEnd.Name = "ButAkdEnd"
        Me.ButAkdEnd.Size = New System.Drawing.Size(97, 23)
        Me.ButAkdEnd.Tag = ""
        Me.ButAkdEnd.Text = ""
        '
        'BReNew
        '
        Me.BReNew.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BReNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LstM, Me.Lst6M, Me.LstY, Me.Lst2Y, Me.Lst3Y, Me.Lst4Y, Me.Lst5Y, Me.LstCustom})
        Me.BReNew.Enabled = False
        Me.BReNew.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BReNew.ForeColor = System.Drawing.Color.White
        Me.BReNew.Image = CType(resources.GetObject("BReNew.Image"), System.Drawing.Image)
        Me.BReNew.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BReNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReNew.Name = "BReNew"
        Me.BReNew.Size = New System.Drawing.Size(108, 23)
        Me.BReNew.Tag = ""
        Me.BReNew.Text = ""
        '
        'LstM
        '
        Me.LstM.Name = "LstM"
        Me.LstM.Size = New System.Drawing.Size(157, 22)
        Me.LstM.Text = ""
        '
        'Lst6M
        '
        Me.Lst6M.Name = "Lst6M"
        Me.Lst6M.Size = New System.Drawing.Size(157, 22)
        Me.Lst6M.Text = ""
        '
        'LstY
        '
        Me.LstY.Name = "LstY"
        Me.LstY.Size = New System.Drawing.Size(157, 22)
        Me.LstY.Text = ""
        '
        'Lst2Y
        '
        Me.Lst2Y.Name = "Lst2Y"
        Me.Lst2Y.Size = New System.Drawing.Size(157, 22)
        Me.Lst2Y.Text = ""
        '
        'Lst3Y
        '
        Me.Lst3Y.Name = "Lst3Y"
        Me.Lst3Y.Size = New System.Drawing.Size(157, 22)
        Me.Lst3Y.Text = ""
        '
        'Lst4Y
        '
        Me.Lst4Y.Name = "Lst4Y"
        Me.Lst4Y.Size = New System.Drawing.Size(157, 22)
        Me.Lst4Y.Text = ""
        '
        'Lst5Y
        '
        Me.Lst5Y.Name = "Lst5Y"
        Me.Lst5Y.Size = New System.Drawing.Size(157, 22)
        Me.Lst5Y.Text = ""
        '
        'LstCustom
        '
        Me.LstCustom.Name = "LstCustom"
        Me.LstCustom.Size = New System.Drawing.Size(157, 22)
        Me.LstCustom.Text = ""
        '
        'BMrafqeen
        '
        Me.BMrafqeen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BMrafqeen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MrafqAdd, Me.MrafqSelct, Me.MrafqViw})
        Me.BMrafqeen.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BMrafqeen.ForeColor = System.Drawing.Color.White
        Me.BMrafqeen.Image = My.Resources.Resources.CompanionsImage
        Me.BMrafqeen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BMrafqeen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BMrafqeen.Name = "BMrafqeen"
        Me.BMrafqeen.Size = New System.Drawing.Size(94, 23)
        Me.BMrafqeen.Tag = ""
        Me.BMrafqeen.Text = ""
        '
        'MrafqAdd
        '
        Me.MrafqAdd.Name = "MrafqAdd"
        Me.MrafqAdd.Size = New System.Drawing.Size(164, 22)
        Me.MrafqAdd.Text = ""
        '
        'MrafqSelct
        '
        Me.MrafqSelct.Name = "MrafqSelct"
        Me.MrafqSelct.Size = New System.Drawing.Size(164, 22)
        Me.MrafqSelct.Text = ""
        '
        'MrafqViw
        '
        Me.MrafqViw.Name = "MrafqViw"
        Me.MrafqViw.Size = New System.Drawing.Size(164, 22)
        Me.MrafqViw.Text = ""
        '
        'BEdtShrot
        '
        Me.BEdtShrot.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BEdtShrot.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BEdtShrot.ForeColor = System.Drawing.Color.White
        Me.BEdtShrot.Image = CType(resources.GetObject("BEdtShrot.Image"), System.Drawing.Image)
        Me.BEdtShrot.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdtShrot.Name = "BEdtShrot"
        Me.BEdtShrot.Size = New System.Drawing.Size(99, 23)
        Me.BEdtShrot.Text = ""
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.White
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(113, 23)
        Me.TSDViowRow.Text = ""
        Me.TSDViowRow.ToolTipText = ""
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(176, 24)
        Me.TSMAll.Text = ""
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(176, 24)
        Me.TSM1000.Text = ""
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(176, 24)
        Me.TSM500.Text = ""
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(176, 24)
        Me.TSM100.Text = ""
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(176, 24)
        Me.TSM50.Text = ""
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(176, 24)
        Me.TSM25.Text = ""
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(176, 24)
        Me.TSM10.Text = ""
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(176, 24)
        Me.TSM5.Text = ""
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(176, 24)
        Me.TSM1.Text = ""
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(18, 23)
        Me.ViowRowLbl.Text = ""
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.DeleteCommand
        Me.OleDbDataAdapter1.InsertCommand = Me.InsertCommand
        Me.OleDbDataAdapter1.SelectCommand = Me.SelectCommand
        Me.OleDbDataAdapter1.UpdateCommand = Me.UpdateCommand
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.GbDafa)
        Me.Panel2.Controls.Add(Me.GBdata)
        Me.Panel2.Controls.Add(Me.GBprnt)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.AqarIdMultiTx)
        Me.Panel2.Controls.Add(Me.AqarIDTx)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.NotsTx)
        Me.Panel2.Controls.Add(Me.AkdNoTx)
        Me.Panel2.Controls.Add(Me.GBdetls)
        Me.Panel2.Controls.Add(Me.TypTx)
        Me.Panel2.Controls.Add(Me.EndEgar)
        Me.Panel2.Controls.Add(Me.MrafqeenAddTx)
        Me.Panel2.Controls.Add(Me.StartEgar)
        Me.Panel2.Controls.Add(Me.MultiTx)
        Me.Panel2.Controls.Add(Me.MrafqeenTx)
        Me.Panel2.Controls.Add(Me.MrafqeenTypTx)
        Me.Panel2.Controls.Add(Me.AmelIDTx)
        Me.Panel2.Controls.Add(Me.DofatIDTx)
        Me.Panel2.Controls.Add(Me.MalkIDTx)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Panel2.Size = New System.Drawing.Size(898, 328)
        Me.Panel2.TabIndex = 0
        '
        'GbDafa
        '
        Me.GbDafa.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GbDafa.Controls.Add(Me.PirodRqmTx)
        Me.GbDafa.Controls.Add(Me.BPirod)
        Me.GbDafa.Controls.Add(Me.PirodTypCB)
        Me.GbDafa.Location = New System.Drawing.Point(5, 139)
        Me.GbDafa.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GbDafa.Name = "GbDafa"
        Me.GbDafa.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GbDafa.Size = New System.Drawing.Size(241, 76)
        Me.GbDafa.TabIndex = 151
        Me.GbDafa.TabStop = False
        Me.GbDafa.Text = ""
        '
        'PirodRqmTx
        '
        Me.PirodRqmTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "PirodRqm", True))
        Me.PirodRqmTx.Location = New System.Drawing.Point(152, 26)
        Me.PirodRqmTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PirodRqmTx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PirodRqmTx.Name = "PirodRqmTx"
        Me.PirodRqmTx.Size = New System.Drawing.Size(52, 26)
        Me.PirodRqmTx.TabIndex = 10
        Me.PirodRqmTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PirodRqmTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BPirod
        '
        Me.BPirod.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BPirod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BPirod.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BPirod.ForeColor = System.Drawing.Color.White
        Me.BPirod.Image = CType(resources.GetObject("BPirod.Image"), System.Drawing.Image)
        Me.BPirod.Location = New System.Drawing.Point(205, 26)
        Me.BPirod.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BPirod.Name = "BPirod"
        Me.BPirod.Size = New System.Drawing.Size(25, 26)
        Me.BPirod.TabIndex = 9
        Me.BPirod.UseVisualStyleBackColor = False
        '
        'PirodTypCB
        '
        Me.PirodTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "PirodTyp", True))
        Me.PirodTypCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PirodTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PirodTypCB.FormattingEnabled = True
        Me.PirodTypCB.Items.AddRange(New Object() {"ايام", "اسابيع", "شهور", "سنه"})
        Me.PirodTypCB.Location = New System.Drawing.Point(8, 26)
        Me.PirodTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PirodTypCB.Name = "PirodTypCB"
        Me.PirodTypCB.Size = New System.Drawing.Size(140, 26)
        Me.PirodTypCB.TabIndex = 11
        '
        'GBdata
        '
        Me.GBdata.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GBdata.Controls.Add(Me.Start_egarTx)
        Me.GBdata.Controls.Add(Me.End_egarTx)
        Me.GBdata.Controls.Add(Me.End_egarDP)
        Me.GBdata.Controls.Add(Me.Start_egarDP)
        Me.GBdata.Controls.Add(Label13)
        Me.GBdata.Controls.Add(Label12)
        Me.GBdata.Controls.Add(Me.Butadd)
        Me.GBdata.Location = New System.Drawing.Point(5, 49)
        Me.GBdata.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBdata.Name = "GBdata"
        Me.GBdata.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBdata.Size = New System.Drawing.Size(244, 86)
        Me.GBdata.TabIndex = 3
        Me.GBdata.TabStop = False
        Me.GBdata.Text = ""
        '
        'Start_egarTx
        '
        Me.Start_egarTx.BackColor = System.Drawing.Color.White
        Me.Start_egarTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Start_egarTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "StartEgarTx", True))
        Me.Start_egarTx.Font = New System.Drawing.Font("", 10.0!)
        Me.Start_egarTx.Location = New System.Drawing.Point(65, 31)
        Me.Start_egarTx.Name = "Start_egarTx"
        Me.Start_egarTx.ReadOnly = True
        Me.Start_egarTx.Size = New System.Drawing.Size(87, 17)
        Me.Start_egarTx.TabIndex = 3
        '
        'End_egarTx
        '
        Me.End_egarTx.BackColor = System.Drawing.Color.White
        Me.End_egarTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.End_egarTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "EndEgarTx", True))
        Me.End_egarTx.Font = New System.Drawing.Font("", 10.0!)
        Me.End_egarTx.Location = New System.Drawing.Point(65, 60)
        Me.End_egarTx.Name = "End_egarTx"
        Me.End_egarTx.ReadOnly = True
        Me.End_egarTx.Size = New System.Drawing.Size(87, 17)
        Me.End_egarTx.TabIndex = 6
        '
        'End_egarDP
        '
        Me.End_egarDP.CustomFormat = ""
        Me.End_egarDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "EndEgar", True))
        Me.End_egarDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.End_egarDP.Location = New System.Drawing.Point(30, 56)
        Me.End_egarDP.Name = "End_egarDP"
        Me.End_egarDP.RightToLeftLayout = True
        Me.End_egarDP.Size = New System.Drawing.Size(124, 26)
        Me.End_egarDP.TabIndex = 7
        '
        'Start_egarDP
        '
        Me.Start_egarDP.CustomFormat = ""
        Me.Start_egarDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "StartEgar", True))
        Me.Start_egarDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Start_egarDP.Location = New System.Drawing.Point(30, 27)
        Me.Start_egarDP.Name = "Start_egarDP"
        Me.Start_egarDP.RightToLeftLayout = True
        Me.Start_egarDP.Size = New System.Drawing.Size(124, 26)
        Me.Start_egarDP.TabIndex = 4
        '
        'Butadd
        '
        Me.Butadd.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Butadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Butadd.ForeColor = System.Drawing.Color.White
        Me.Butadd.Image = My.Resources.Resources.AddImage
        Me.Butadd.Location = New System.Drawing.Point(4, 27)
        Me.Butadd.Margin = New System.Windows.Forms.Padding(0)
        Me.Butadd.Name = "Butadd"
        Me.Butadd.Size = New System.Drawing.Size(23, 26)
        Me.Butadd.TabIndex = 14
        Me.Butadd.UseVisualStyleBackColor = False
        '
        'GBprnt
        '
        Me.GBprnt.BackColor = System.Drawing.Color.SkyBlue
        Me.GBprnt.Controls.Add(Me.KhdmatTx)
        Me.GBprnt.Controls.Add(Label16)
        Me.GBprnt.Controls.Add(Me.TaminTx)
        Me.GBprnt.Controls.Add(Label18)
        Me.GBprnt.Controls.Add(Me.aqrTypTx)
        Me.GBprnt.Controls.Add(Label11)
        Me.GBprnt.Controls.Add(Me.Rqm7Tx)
        Me.GBprnt.Controls.Add(Label7)
        Me.GBprnt.Controls.Add(Me.PyWyTx)
        Me.GBprnt.Controls.Add(Label14)
        Me.GBprnt.Location = New System.Drawing.Point(4, 219)
        Me.GBprnt.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBprnt.Name = "GBprnt"
        Me.GBprnt.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBprnt.Size = New System.Drawing.Size(407, 104)
        Me.GBprnt.TabIndex = 4
        Me.GBprnt.TabStop = False
        Me.GBprnt.Text = ""
        '
        'KhdmatTx
        '
        Me.KhdmatTx.BackColor = System.Drawing.Color.White
        Me.KhdmatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Khdmat", True))
        Me.KhdmatTx.Location = New System.Drawing.Point(2, 73)
        Me.KhdmatTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KhdmatTx.MaxLength = 30
        Me.KhdmatTx.Name = "KhdmatTx"
        Me.KhdmatTx.Size = New System.Drawing.Size(122, 26)
        Me.KhdmatTx.TabIndex = 11
        Me.KhdmatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaminTx
        '
        Me.TaminTx.BackColor = System.Drawing.Color.White
        Me.TaminTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Tamin", True))
        Me.TaminTx.Location = New System.Drawing.Point(2, 45)
        Me.TaminTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TaminTx.MaxLength = 30
        Me.TaminTx.Name = "TaminTx"
        Me.TaminTx.Size = New System.Drawing.Size(122, 26)
        Me.TaminTx.TabIndex = 9
        Me.TaminTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aqrTypTx
        '
        Me.aqrTypTx.BackColor = System.Drawing.Color.White
        Me.aqrTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "aqrTyp", True))
        Me.aqrTypTx.Location = New System.Drawing.Point(198, 45)
        Me.aqrTypTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.aqrTypTx.MaxLength = 30
        Me.aqrTypTx.Name = "aqrTypTx"
        Me.aqrTypTx.Size = New System.Drawing.Size(122, 26)
        Me.aqrTypTx.TabIndex = 7
        Me.aqrTypTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Rqm7Tx
        '
        Me.Rqm7Tx.BackColor = System.Drawing.Color.White
        Me.Rqm7Tx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Rqm7", True))
        Me.Rqm7Tx.Location = New System.Drawing.Point(198, 73)
        Me.Rqm7Tx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Rqm7Tx.MaxLength = 30
        Me.Rqm7Tx.Name = "Rqm7Tx"
        Me.Rqm7Tx.Size = New System.Drawing.Size(122, 26)
        Me.Rqm7Tx.TabIndex = 5
        Me.Rqm7Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PyWyTx
        '
        Me.PyWyTx.BackColor = System.Drawing.Color.White
        Me.PyWyTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "PyWy", True))
        Me.PyWyTx.Location = New System.Drawing.Point(2, 17)
        Me.PyWyTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PyWyTx.MaxLength = 30
        Me.PyWyTx.Name = "PyWyTx"
        Me.PyWyTx.Size = New System.Drawing.Size(318, 26)
        Me.PyWyTx.TabIndex = 3
        Me.PyWyTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarIdMultiTx
        '
        Me.AqarIdMultiTx.BackColor = System.Drawing.Color.White
        Me.AqarIdMultiTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AqarIdMulti", True))
        Me.AqarIdMultiTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.AqarIdMultiTx.ForeColor = System.Drawing.Color.White
        Me.AqarIdMultiTx.Location = New System.Drawing.Point(885, 252)
        Me.AqarIdMultiTx.Name = "AqarIdMultiTx"
        Me.AqarIdMultiTx.Size = New System.Drawing.Size(10, 10)
        Me.AqarIdMultiTx.TabIndex = 150
        Me.AqarIdMultiTx.Text = "Label10"
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.AqarIDTx.ForeColor = System.Drawing.Color.White
        Me.AqarIDTx.Location = New System.Drawing.Point(885, 252)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(10, 10)
        Me.AqarIDTx.TabIndex = 150
        Me.AqarIDTx.Text = "Label10"
        '
        'NotsTx
        '
        Me.NotsTx.AcceptsReturn = True
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(416, 230)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(1)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(468, 93)
        Me.NotsTx.TabIndex = 2
        '
        'AkdNoTx
        '
        Me.AkdNoTx.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AkdNo", True))
        Me.AkdNoTx.ForeColor = System.Drawing.Color.Red
        Me.AkdNoTx.Location = New System.Drawing.Point(9, 14)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.ReadOnly = True
        Me.AkdNoTx.Size = New System.Drawing.Size(150, 26)
        Me.AkdNoTx.TabIndex = 1
        Me.AkdNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBdetls
        '
        Me.GBdetls.Controls.Add(Label17)
        Me.GBdetls.Controls.Add(Me.AkdTypCB)
        Me.GBdetls.Controls.Add(Me.DatTx)
        Me.GBdetls.Controls.Add(Me.DatDb)
        Me.GBdetls.Controls.Add(Label10)
        Me.GBdetls.Controls.Add(Me.AqarNoTx)
        Me.GBdetls.Controls.Add(Me.AqarNamATx)
        Me.GBdetls.Controls.Add(Me.AmelNamATx)
        Me.GBdetls.Controls.Add(Label8)
        Me.GBdetls.Controls.Add(Me.TableLayoutPanel2)
        Me.GBdetls.Controls.Add(Me.AmelNoTx)
        Me.GBdetls.Controls.Add(Me.MalkNamATx)
        Me.GBdetls.Controls.Add(Me.MalkNoTx)
        Me.GBdetls.Controls.Add(Label15)
        Me.GBdetls.Controls.Add(Label2)
        Me.GBdetls.Controls.Add(Label4)
        Me.GBdetls.Controls.Add(Me.AmelBros)
        Me.GBdetls.Controls.Add(Me.AmelNew)
        Me.GBdetls.Controls.Add(Me.AqarBros)
        Me.GBdetls.Controls.Add(Label1)
        Me.GBdetls.Controls.Add(Label6)
        Me.GBdetls.Location = New System.Drawing.Point(254, 1)
        Me.GBdetls.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBdetls.Name = "GBdetls"
        Me.GBdetls.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GBdetls.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GBdetls.Size = New System.Drawing.Size(634, 214)
        Me.GBdetls.TabIndex = 0
        Me.GBdetls.TabStop = False
        '
        'AkdTypCB
        '
        Me.AkdTypCB.BackColor = System.Drawing.Color.SkyBlue
        Me.AkdTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AkdTyp", True))
        Me.AkdTypCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AkdTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AkdTypCB.FormattingEnabled = True
        Me.AkdTypCB.Items.AddRange(New Object() {"", "", ""})
        Me.AkdTypCB.Location = New System.Drawing.Point(453, 16)
        Me.AkdTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AkdTypCB.Name = "AkdTypCB"
        Me.AkdTypCB.Size = New System.Drawing.Size(92, 26)
        Me.AkdTypCB.TabIndex = 19
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(40, 20)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(106, 17)
        Me.DatTx.TabIndex = 16
        '
        'DatDb
        '
        Me.DatDb.CustomFormat = ""
        Me.DatDb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "Dat", True))
        Me.DatDb.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDb.Location = New System.Drawing.Point(6, 16)
        Me.DatDb.Name = "DatDb"
        Me.DatDb.RightToLeftLayout = True
        Me.DatDb.Size = New System.Drawing.Size(142, 26)
        Me.DatDb.TabIndex = 17
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AqarNo", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.AqarNoTx.ForeColor = System.Drawing.Color.Blue
        Me.AqarNoTx.Location = New System.Drawing.Point(453, 46)
        Me.AqarNoTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNoTx.MaxLength = 20
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.Size = New System.Drawing.Size(91, 26)
        Me.AqarNoTx.TabIndex = 1
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNamATx
        '
        Me.AqarNamATx.BackColor = System.Drawing.Color.White
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AqarNamA", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(29, 46)
        Me.AqarNamATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNamATx.MaxLength = 60
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.Size = New System.Drawing.Size(339, 26)
        Me.AqarNamATx.TabIndex = 3
        '
        'AmelNamATx
        '
        Me.AmelNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmelNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AmelNamA", True))
        Me.AmelNamATx.Location = New System.Drawing.Point(54, 107)
        Me.AmelNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.Size = New System.Drawing.Size(314, 29)
        Me.AmelNamATx.TabIndex = 12
        Me.AmelNamATx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.EgarNoTaxTx, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.EgarNoTaxL, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.VatTaxL, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MonteTx, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MonteL, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 148)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(629, 58)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'EgarNoTaxTx
        '
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(423, 31)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(205, 26)
        Me.EgarNoTaxTx.TabIndex = 3
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VatTaxTx
        '
        Me.VatTaxTx.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "VatTax", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(254, 31)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(167, 26)
        Me.VatTaxTx.TabIndex = 4
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VatTaxL
        '
        Me.VatTaxL.AutoSize = True
        Me.VatTaxL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxL.Location = New System.Drawing.Point(254, 1)
        Me.VatTaxL.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxL.Name = "VatTaxL"
        Me.VatTaxL.Size = New System.Drawing.Size(167, 28)
        Me.VatTaxL.TabIndex = 1
        Me.VatTaxL.Text = ""
        Me.VatTaxL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonteTx
        '
        Me.MonteTx.BackColor = System.Drawing.Color.SkyBlue
        Me.MonteTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "PricEgar", True))
        Me.MonteTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonteTx.Location = New System.Drawing.Point(1, 31)
        Me.MonteTx.Margin = New System.Windows.Forms.Padding(1)
        Me.MonteTx.MaxLength = 12
        Me.MonteTx.Name = "MonteTx"
        Me.MonteTx.ReadOnly = True
        Me.MonteTx.Size = New System.Drawing.Size(251, 26)
        Me.MonteTx.TabIndex = 5
        Me.MonteTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelNoTx
        '
        Me.AmelNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmelNoTx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AmelNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AmelNo", True))
        Me.AmelNoTx.ForeColor = System.Drawing.Color.Blue
        Me.AmelNoTx.Location = New System.Drawing.Point(453, 107)
        Me.AmelNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmelNoTx.Name = "AmelNoTx"
        Me.AmelNoTx.Size = New System.Drawing.Size(91, 29)
        Me.AmelNoTx.TabIndex = 10
        Me.AmelNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "MalkNamA", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(4, 75)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(364, 29)
        Me.MalkNamATx.TabIndex = 8
        Me.MalkNamATx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "MalkNo", True))
        Me.MalkNoTx.ForeColor = System.Drawing.Color.Blue
        Me.MalkNoTx.Location = New System.Drawing.Point(453, 75)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(91, 29)
        Me.MalkNoTx.TabIndex = 6
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmelBros
        '
        Me.AmelBros.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AmelBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelBros.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelBros.ForeColor = System.Drawing.Color.White
        Me.AmelBros.Image = CType(resources.GetObject("AmelBros.Image"), System.Drawing.Image)
        Me.AmelBros.Location = New System.Drawing.Point(29, 107)
        Me.AmelBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AmelBros.Name = "AmelBros"
        Me.AmelBros.Size = New System.Drawing.Size(25, 29)
        Me.AmelBros.TabIndex = 13
        Me.AmelBros.UseVisualStyleBackColor = False
        '
        'AmelNew
        '
        Me.AmelNew.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AmelNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelNew.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelNew.ForeColor = System.Drawing.Color.White
        Me.AmelNew.Location = New System.Drawing.Point(4, 107)
        Me.AmelNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AmelNew.Name = "AmelNew"
        Me.AmelNew.Size = New System.Drawing.Size(25, 29)
        Me.AmelNew.TabIndex = 14
        Me.AmelNew.Text = ""
        Me.AmelNew.UseVisualStyleBackColor = False
        '
        'AqarBros
        '
        Me.AqarBros.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AqarBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqarBros.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarBros.ForeColor = System.Drawing.Color.White
        Me.AqarBros.Image = CType(resources.GetObject("AqarBros.Image"), System.Drawing.Image)
        Me.AqarBros.Location = New System.Drawing.Point(4, 44)
        Me.AqarBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarBros.Name = "AqarBros"
        Me.AqarBros.Size = New System.Drawing.Size(25, 29)
        Me.AqarBros.TabIndex = 4
        Me.AqarBros.UseVisualStyleBackColor = False
        '
        'TypTx
        '
        Me.TypTx.BackColor = System.Drawing.Color.White
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Typ", True))
        Me.TypTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.TypTx.ForeColor = System.Drawing.Color.White
        Me.TypTx.Location = New System.Drawing.Point(885, 252)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(10, 10)
        Me.TypTx.TabIndex = 150
        Me.TypTx.Text = "Label10"
        '
        'EndEgar
        '
        Me.EndEgar.CustomFormat = ""
        Me.EndEgar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "EndEgar", True))
        Me.EndEgar.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.EndEgar.Enabled = False
        Me.EndEgar.Font = New System.Drawing.Font("", 6.0!)
        Me.EndEgar.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndEgar.Location = New System.Drawing.Point(11, 88)
        Me.EndEgar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.EndEgar.Name = "EndEgar"
        Me.EndEgar.RightToLeftLayout = True
        Me.EndEgar.Size = New System.Drawing.Size(52, 17)
        Me.EndEgar.TabIndex = 143
        '
        'MrafqeenAddTx
        '
        Me.MrafqeenAddTx.BackColor = System.Drawing.Color.White
        Me.MrafqeenAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "MrafqeenAdd", True))
        Me.MrafqeenAddTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.MrafqeenAddTx.ForeColor = System.Drawing.Color.White
        Me.MrafqeenAddTx.Location = New System.Drawing.Point(885, 252)
        Me.MrafqeenAddTx.Name = "MrafqeenAddTx"
        Me.MrafqeenAddTx.Size = New System.Drawing.Size(10, 10)
        Me.MrafqeenAddTx.TabIndex = 150
        Me.MrafqeenAddTx.Text = "Label10"
        '
        'StartEgar
        '
        Me.StartEgar.CustomFormat = ""
        Me.StartEgar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AkodTableBindingSource, "StartEgar", True))
        Me.StartEgar.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.StartEgar.Enabled = False
        Me.StartEgar.Font = New System.Drawing.Font("", 6.0!)
        Me.StartEgar.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartEgar.Location = New System.Drawing.Point(11, 89)
        Me.StartEgar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.StartEgar.Name = "StartEgar"
        Me.StartEgar.RightToLeftLayout = True
        Me.StartEgar.Size = New System.Drawing.Size(52, 17)
        Me.StartEgar.TabIndex = 142
        '
        'MultiTx
        '
        Me.MultiTx.BackColor = System.Drawing.Color.White
        Me.MultiTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Multi", True))
        Me.MultiTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.MultiTx.ForeColor = System.Drawing.Color.White
        Me.MultiTx.Location = New System.Drawing.Point(885, 252)
        Me.MultiTx.Name = "MultiTx"
        Me.MultiTx.Size = New System.Drawing.Size(10, 10)
        Me.MultiTx.TabIndex = 150
        Me.MultiTx.Text = "Label10"
        '
        'MrafqeenTx
        '
        Me.MrafqeenTx.BackColor = System.Drawing.Color.White
        Me.MrafqeenTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "Mrafqeen", True))
        Me.MrafqeenTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.MrafqeenTx.ForeColor = System.Drawing.Color.White
        Me.MrafqeenTx.Location = New System.Drawing.Point(885, 252)
        Me.MrafqeenTx.Name = "MrafqeenTx"
        Me.MrafqeenTx.Size = New System.Drawing.Size(10, 10)
        Me.MrafqeenTx.TabIndex = 150
        Me.MrafqeenTx.Text = "Label10"
        '
        'MrafqeenTypTx
        '
        Me.MrafqeenTypTx.BackColor = System.Drawing.Color.White
        Me.MrafqeenTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "MrafqeenTyp", True))
        Me.MrafqeenTypTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.MrafqeenTypTx.ForeColor = System.Drawing.Color.White
        Me.MrafqeenTypTx.Location = New System.Drawing.Point(885, 252)
        Me.MrafqeenTypTx.Name = "MrafqeenTypTx"
        Me.MrafqeenTypTx.Size = New System.Drawing.Size(10, 10)
        Me.MrafqeenTypTx.TabIndex = 150
        Me.MrafqeenTypTx.Text = "Label10"
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BackColor = System.Drawing.Color.White
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "AmelID", True))
        Me.AmelIDTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.AmelIDTx.ForeColor = System.Drawing.Color.White
        Me.AmelIDTx.Location = New System.Drawing.Point(885, 252)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.Size = New System.Drawing.Size(10, 10)
        Me.AmelIDTx.TabIndex = 150
        Me.AmelIDTx.Text = "Label10"
        '
        'DofatIDTx
        '
        Me.DofatIDTx.BackColor = System.Drawing.Color.White
        Me.DofatIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "DofatID", True))
        Me.DofatIDTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.DofatIDTx.ForeColor = System.Drawing.Color.White
        Me.DofatIDTx.Location = New System.Drawing.Point(885, 252)
        Me.DofatIDTx.Name = "DofatIDTx"
        Me.DofatIDTx.Size = New System.Drawing.Size(10, 10)
        Me.DofatIDTx.TabIndex = 150
        Me.DofatIDTx.Text = "Label10"
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AkodTableBindingSource, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Times New Roman", 5.0!)
        Me.MalkIDTx.ForeColor = System.Drawing.Color.White
        Me.MalkIDTx.Location = New System.Drawing.Point(885, 252)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(10, 10)
        Me.MalkIDTx.TabIndex = 150
        Me.MalkIDTx.Text = "Label10"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DY1, Me.DY2, Me.DY3, Me.WEK1, Me.WEK2, Me.WEK3, Me.MO1, Me.MO2, Me.MO3, Me.MO4, Me.MO6, Me.YER1, Me.TolS, Me.Cancel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(146, 322)
        '
        'DY1
        '
        Me.DY1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.DY1.ForeColor = System.Drawing.Color.White
        Me.DY1.Name = "DY1"
        Me.DY1.Size = New System.Drawing.Size(145, 24)
        Me.DY1.Text = "يوم واحد"
        '
        'DY2
        '
        Me.DY2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.DY2.ForeColor = System.Drawing.Color.White
        Me.DY2.Name = "DY2"
        Me.DY2.Size = New System.Drawing.Size(145, 24)
        Me.DY2.Text = "يومين"
        '
        'DY3
        '
        Me.DY3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.DY3.ForeColor = System.Drawing.Color.White
        Me.DY3.Name = "DY3"
        Me.DY3.Size = New System.Drawing.Size(145, 24)
        Me.DY3.Text = "3 ايام"
        '
        'WEK1
        '
        Me.WEK1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WEK1.ForeColor = System.Drawing.Color.White
        Me.WEK1.Name = "WEK1"
        Me.WEK1.Size = New System.Drawing.Size(145, 24)
        Me.WEK1.Text = "أسبوع"
        '
        'WEK2
        '
        Me.WEK2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WEK2.ForeColor = System.Drawing.Color.White
        Me.WEK2.Name = "WEK2"
        Me.WEK2.Size = New System.Drawing.Size(145, 24)
        Me.WEK2.Text = "أسبوعين"
        '
        'WEK3
        '
        Me.WEK3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WEK3.ForeColor = System.Drawing.Color.White
        Me.WEK3.Name = "WEK3"
        Me.WEK3.Size = New System.Drawing.Size(145, 24)
        Me.WEK3.Text = "ثلاثة اسابيع"
        '
        'MO1
        '
        Me.MO1.ForeColor = System.Drawing.Color.White
        Me.MO1.Name = "MO1"
        Me.MO1.Size = New System.Drawing.Size(145, 24)
        Me.MO1.Text = "شهر"
        '
        'MO2
        '
        Me.MO2.ForeColor = System.Drawing.Color.White
        Me.MO2.Name = "MO2"
        Me.MO2.Size = New System.Drawing.Size(145, 24)
        Me.MO2.Text = "شهرين"
        '
        'MO3
        '
        Me.MO3.ForeColor = System.Drawing.Color.White
        Me.MO3.Name = "MO3"
        Me.MO3.Size = New System.Drawing.Size(145, 24)
        Me.MO3.Text = "ثلاثة شهور"
        '
        'MO4
        '
        Me.MO4.ForeColor = System.Drawing.Color.White
        Me.MO4.Name = "MO4"
        Me.MO4.Size = New System.Drawing.Size(145, 24)
        Me.MO4.Text = "اربعة شهور"
        '
        'MO6
        '
        Me.MO6.ForeColor = System.Drawing.Color.White
        Me.MO6.Name = "MO6"
        Me.MO6.Size = New System.Drawing.Size(145, 24)
        Me.MO6.Text = "ستة شهور"
        '
        'YER1
        '
        Me.YER1.ForeColor = System.Drawing.Color.White
        Me.YER1.Name = "YER1"
        Me.YER1.Size = New System.Drawing.Size(145, 24)
        Me.YER1.Text = "سنة"
        '
        'TolS
        '
        Me.TolS.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolS.Name = "TolS"
        Me.TolS.Size = New System.Drawing.Size(142, 6)
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel.ForeColor = System.Drawing.Color.White
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(145, 24)
        Me.Cancel.Text = "ByKarim"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst2, Me.MrakezLst2, Me.VillLst2, Me.EstrahaLst2, Me.MazraLst2, Me.AradyLst2, Me.WrshLst2, Me.MostodaLst2, Me.ToolStripSeparator10, Me.ToolStripMenuItem16})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip2.ShowCheckMargin = True
        Me.ContextMenuStrip2.ShowImageMargin = False
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(137, 226)
        '
        'Amarlst2
        '
        Me.Amarlst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amarlst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar2, Me.Shaqaq2, Me.Grf2, Me.Mahal2})
        Me.Amarlst2.ForeColor = System.Drawing.Color.White
        Me.Amarlst2.Name = "Amarlst2"
        Me.Amarlst2.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst2.Text = "عقارات عماره"
        '
        'Amar2
        '
        Me.Amar2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amar2.ForeColor = System.Drawing.Color.White
        Me.Amar2.Name = "Amar2"
        Me.Amar2.Size = New System.Drawing.Size(112, 24)
        Me.Amar2.Text = "عقارات عماره"
        '
        'Shaqaq2
        '
        Me.Shaqaq2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Shaqaq2.ForeColor = System.Drawing.Color.White
        Me.Shaqaq2.Name = "Shaqaq2"
        Me.Shaqaq2.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq2.Text = "شقه سكنيه"
        '
        'Grf2
        '
        Me.Grf2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Grf2.ForeColor = System.Drawing.Color.White
        Me.Grf2.Name = "Grf2"
        Me.Grf2.Size = New System.Drawing.Size(112, 24)
        Me.Grf2.Text = "غرفه"
        '
        'Mahal2
        '
        Me.Mahal2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mahal2.ForeColor = System.Drawing.Color.White
        Me.Mahal2.Name = "Mahal2"
        Me.Mahal2.Size = New System.Drawing.Size(112, 24)
        Me.Mahal2.Text = "محل تجاري"
        '
        'MrakezLst2
        '
        Me.MrakezLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MrakezLst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez2, Me.MardLst2})
        Me.MrakezLst2.ForeColor = System.Drawing.Color.White
        Me.MrakezLst2.Name = "MrakezLst2"
        Me.MrakezLst2.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst2.Text = "مراكـــــز "
        '
        'Mrakez2
        '
        Me.Mrakez2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mrakez2.ForeColor = System.Drawing.Color.White
        Me.Mrakez2.Name = "Mrakez2"
        Me.Mrakez2.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez2.Text = "مراكـــــز "
        '
        'MardLst2
        '
        Me.MardLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MardLst2.ForeColor = System.Drawing.Color.White
        Me.MardLst2.Name = "MardLst2"
        Me.MardLst2.Size = New System.Drawing.Size(113, 24)
        Me.MardLst2.Text = "مـــدن "
        '
        'VillLst2
        '
        Me.VillLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.VillLst2.ForeColor = System.Drawing.Color.White
        Me.VillLst2.Name = "VillLst2"
        Me.VillLst2.Size = New System.Drawing.Size(136, 24)
        Me.VillLst2.Text = "حســـــي "
        '
        'EstrahaLst2
        '
        Me.EstrahaLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EstrahaLst2.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst2.Name = "EstrahaLst2"
        Me.EstrahaLst2.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst2.Text = "اســــــتراحاه"
        '
        'MazraLst2
        '
        Me.MazraLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MazraLst2.ForeColor = System.Drawing.Color.White
        Me.MazraLst2.Name = "MazraLst2"
        Me.MazraLst2.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst2.Text = "مزارع "
        '
        'AradyLst2
        '
        Me.AradyLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AradyLst2.ForeColor = System.Drawing.Color.White
        Me.AradyLst2.Name = "AradyLst2"
        Me.AradyLst2.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst2.Text = "اراضي فضا"
        '
        'WrshLst2
        '
        Me.WrshLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WrshLst2.ForeColor = System.Drawing.Color.White
        Me.WrshLst2.Name = "WrshLst2"
        Me.WrshLst2.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst2.Text = "ورش"
        '
        'MostodaLst2
        '
        Me.MostodaLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MostodaLst2.ForeColor = System.Drawing.Color.White
        Me.MostodaLst2.Name = "MostodaLst2"
        Me.MostodaLst2.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst2.Text = "مســــتودعات"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem16.Text = "ByKarim"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TM3m, Me.TM6m, Me.TM1y, Me.TM2y, Me.TM3y, Me.TM4y, Me.TM5y, Me.TStripS, Label9})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip3.ShowCheckMargin = True
        Me.ContextMenuStrip3.ShowImageMargin = False
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(153, 202)
        '
        'TM3m
        '
        Me.TM3m.ForeColor = System.Drawing.Color.White
        Me.TM3m.Name = "TM3m"
        Me.TM3m.Size = New System.Drawing.Size(152, 24)
        Me.TM3m.Text = "(3 شهور)"
        '
        'TM6m
        '
        Me.TM6m.ForeColor = System.Drawing.Color.White
        Me.TM6m.Name = "TM6m"
        Me.TM6m.Size = New System.Drawing.Size(152, 24)
        Me.TM6m.Text = "(6 شهور)"
        '
        'TM1y
        '
        Me.TM1y.ForeColor = System.Drawing.Color.White
        Me.TM1y.Name = "TM1y"
        Me.TM1y.Size = New System.Drawing.Size(152, 24)
        Me.TM1y.Text = "(سنه)"
        '
        'TM2y
        '
        Me.TM2y.ForeColor = System.Drawing.Color.White
        Me.TM2y.Name = "TM2y"
        Me.TM2y.Size = New System.Drawing.Size(152, 24)
        Me.TM2y.Text = "(سنتين)"
        '
        'TM3y
        '
        Me.TM3y.ForeColor = System.Drawing.Color.White
        Me.TM3y.Name = "TM3y"
        Me.TM3y.Size = New System.Drawing.Size(152, 24)
        Me.TM3y.Text = "(3 سنوات)"
        '
        'TM4y
        '
        Me.TM4y.ForeColor = System.Drawing.Color.White
        Me.TM4y.Name = "TM4y"
        Me.TM4y.Size = New System.Drawing.Size(152, 24)
        Me.TM4y.Text = "(4 سنوات)"
        '
        'TM5y
        '
        Me.TM5y.ForeColor = System.Drawing.Color.White
        Me.TM5y.Name = "TM5y"
        Me.TM5y.Size = New System.Drawing.Size(152, 24)
        Me.TM5y.Text = "(5 سنوات)"
        '
        'TStripS
        '
        Me.TStripS.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TStripS.Name = "TStripS"
        Me.TStripS.Size = New System.Drawing.Size(149, 6)
        '
        'Akod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(898, 404)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Akod"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نمـوذج الاتفاقية"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.AkodTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GbDafa.ResumeLayout(False)
        CType(Me.PirodRqmTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBdata.ResumeLayout(False)
        Me.GBdata.PerformLayout()
        Me.GBprnt.ResumeLayout(False)
        Me.GBprnt.PerformLayout()
        Me.GBdetls.ResumeLayout(False)
        Me.GBdetls.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
