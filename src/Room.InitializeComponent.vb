Imports System.Data
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread

Partial Public Class Room
    Inherits System.Windows.Forms.Form

#Region "Ttol_Btn"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Room))
        Dim Label4 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim lbl1 As System.Windows.Forms.Label
        Dim lbbl2 As System.Windows.Forms.Label
        Dim lbl3 As System.Windows.Forms.Label
        Dim lbl4 As System.Windows.Forms.Label
        Dim lbl5 As System.Windows.Forms.Label
        Dim OwnerLb As System.Windows.Forms.Label
        Dim VatTaxLb As System.Windows.Forms.Label
        Dim SomPricLb As System.Windows.Forms.Label
        Dim NotsLb As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim MalkTypLb As System.Windows.Forms.Label
        Dim IdNoLb As System.Windows.Forms.Label
        Dim MalkNoLb As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MalkBindSor = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarElecDataSet = New ZenmeRixDataSet()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BReport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RB_Mstagry = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_Mosafat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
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
        Me.AqarBindSor = New System.Windows.Forms.BindingSource(Me.components)
        Me.SharfatCb = New System.Windows.Forms.CheckBox()
        Me.HamamatCb = New System.Windows.Forms.CheckBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.MatabkhCB = New System.Windows.Forms.CheckBox()
        Me.GazeCB = New System.Windows.Forms.CheckBox()
        Me.ImgBindSor = New System.Windows.Forms.BindingSource(Me.components)
        Me.UoitBindSor = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter5 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabeqNoTx = New System.Windows.Forms.NumericUpDown()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.AsasCB = New System.Windows.Forms.ComboBox()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.KahrbaadadTx = New System.Windows.Forms.ComboBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AmaerIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AmarNamTx = New System.Windows.Forms.Label()
        Me.AmarNoTx = New System.Windows.Forms.Label()
        Me.MalkNamATx = New System.Windows.Forms.Label()
        Me.MalkNoTx = New System.Windows.Forms.Label()
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.MalkNew = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BLoction = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.MasadCB = New System.Windows.Forms.CheckBox()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.AqarGhrdTX = New System.Windows.Forms.TextBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Me.AqarElecDataSet1 = New ZenmeRixDataSet()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.MalkNamBindSor = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbDeleteCommand24 = New System.Data.OleDb.OleDbCommand()
        Label4 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        lbl1 = New System.Windows.Forms.Label()
        lbbl2 = New System.Windows.Forms.Label()
        lbl3 = New System.Windows.Forms.Label()
        lbl4 = New System.Windows.Forms.Label()
        lbl5 = New System.Windows.Forms.Label()
        OwnerLb = New System.Windows.Forms.Label()
        VatTaxLb = New System.Windows.Forms.Label()
        SomPricLb = New System.Windows.Forms.Label()
        NotsLb = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        MalkTypLb = New System.Windows.Forms.Label()
        IdNoLb = New System.Windows.Forms.Label()
        MalkNoLb = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.MalkBindSor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.AqarBindSor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgBindSor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UoitBindSor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TabeqNoTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.AqarElecDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalkNamBindSor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(88, 85)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(58, 19)
        Label4.TabIndex = 52
        Label4.Text = "الصكوك:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(290, 38)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(87, 19)
        Label18.TabIndex = 73
        Label18.Text = "مسلسل الوحده:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(88, 39)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 19)
        Label1.TabIndex = 70
        Label1.Text = "الحي:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Label10.Location = New System.Drawing.Point(88, 62)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(55, 16)
        Label10.TabIndex = 76
        Label10.Text = " اسصل:"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(92, 132)
        Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(59, 19)
        Label54.TabIndex = 81
        Label54.Text = "نوع الطابق:"
        '
        'lbl1
        '
        lbl1.AutoSize = True
        lbl1.Location = New System.Drawing.Point(92, 109)
        lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lbl1.Name = "lbl1"
        lbl1.Size = New System.Drawing.Size(55, 19)
        lbl1.TabIndex = 82
        lbl1.Text = "تصنيف:"
        '
        'lbbl2
        '
        lbbl2.AutoSize = True
        lbbl2.ForeColor = System.Drawing.Color.Blue
        lbbl2.Location = New System.Drawing.Point(173, 33)
        lbbl2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lbbl2.Name = "lbbl2"
        lbbl2.Size = New System.Drawing.Size(72, 19)
        lbbl2.TabIndex = 101
        lbbl2.Text = "رقم الجامع:"
        '
        'lbl3
        '
        lbl3.AutoSize = True
        lbl3.ForeColor = System.Drawing.Color.Blue
        lbl3.Location = New System.Drawing.Point(601, 33)
        lbl3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lbl3.Name = "lbl3"
        lbl3.Size = New System.Drawing.Size(87, 19)
        lbl3.TabIndex = 102
        lbl3.Text = "بيانات الحساب"
        '
        'lbl4
        '
        lbl4.AutoSize = True
        lbl4.Location = New System.Drawing.Point(296, 145)
        lbl4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lbl4.Name = "lbl4"
        lbl4.Size = New System.Drawing.Size(79, 19)
        lbl4.TabIndex = 78
        lbl4.Text = "رقم الطابق:"
        '
        'lbl5
        '
        lbl5.AutoSize = True
        lbl5.BackColor = System.Drawing.Color.Khaki
        lbl5.Dock = System.Windows.Forms.DockStyle.Fill
        lbl5.Location = New System.Drawing.Point(1, 1)
        lbl5.Margin = New System.Windows.Forms.Padding(1)
        lbl5.Name = "lbl5"
        lbl5.Size = New System.Drawing.Size(138, 50)
        lbl5.TabIndex = 2
        lbl5.Text = "قيمه الايجار شامله الضريبه"
        lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OwnerLb
        '
        OwnerLb.AutoSize = True
        OwnerLb.BackColor = System.Drawing.Color.Khaki
        OwnerLb.Dock = System.Windows.Forms.DockStyle.Fill
        OwnerLb.Location = New System.Drawing.Point(246, 1)
        OwnerLb.Margin = New System.Windows.Forms.Padding(1)
        OwnerLb.Name = "OwnerLb"
        OwnerLb.Size = New System.Drawing.Size(129, 50)
        OwnerLb.TabIndex = 0
        OwnerLb.Text = "الضريبه"
        OwnerLb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VatTaxLb
        '
        VatTaxLb.AutoSize = True
        VatTaxLb.Location = New System.Drawing.Point(289, 63)
        VatTaxLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VatTaxLb.Name = "VatTaxLb"
        VatTaxLb.Size = New System.Drawing.Size(89, 19)
        VatTaxLb.TabIndex = 72
        VatTaxLb.Text = "الضريبه المقيمه:"
        '
        'SomPricLb
        '
        SomPricLb.AutoSize = True
        SomPricLb.Font = New System.Drawing.Font("B Titr", 9.0!)
        SomPricLb.ForeColor = System.Drawing.Color.Blue
        SomPricLb.Location = New System.Drawing.Point(308, 194)
        SomPricLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SomPricLb.Name = "SomPricLb"
        SomPricLb.Size = New System.Drawing.Size(56, 17)
        SomPricLb.TabIndex = 52
        SomPricLb.Text = "سعر المتر:"
        '
        'NotsLb
        '
        NotsLb.AutoSize = True
        NotsLb.Location = New System.Drawing.Point(288, 117)
        NotsLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NotsLb.Name = "NotsLb"
        NotsLb.Size = New System.Drawing.Size(89, 19)
        NotsLb.TabIndex = 84
        NotsLb.Text = "الناتج المقيم:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(294, 90)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(60, 19)
        Label2.TabIndex = 69
        Label2.Text = "المكتب:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(297, 177)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(74, 19)
        Label3.TabIndex = 68
        Label3.Text = "حاله العقار:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(297, 14)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(73, 19)
        Label5.TabIndex = 42
        Label5.Text = "رقم العقار:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(68, 14)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(62, 19)
        Label6.TabIndex = 8
        Label6.Text = "مساحه ,م2"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(119, 182)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(50, 19)
        Label7.TabIndex = 20
        Label7.Text = "العقد:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(452, 17)
        Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(82, 19)
        Label8.TabIndex = 123
        Label8.Text = "اسم صاحب العقد"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkTypLb
        '
        MalkTypLb.AutoSize = True
        MalkTypLb.Location = New System.Drawing.Point(284, 16)
        MalkTypLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkTypLb.Name = "MalkTypLb"
        MalkTypLb.Size = New System.Drawing.Size(84, 19)
        MalkTypLb.TabIndex = 1
        MalkTypLb.Text = "نوع صاحب العقد"
        MalkTypLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IdNoLb
        '
        IdNoLb.AutoSize = True
        IdNoLb.Location = New System.Drawing.Point(450, 48)
        IdNoLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        IdNoLb.Name = "IdNoLb"
        IdNoLb.Size = New System.Drawing.Size(76, 19)
        IdNoLb.TabIndex = 123
        IdNoLb.Text = "رقمه الهويه"
        IdNoLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNoLb
        '
        MalkNoLb.AutoSize = True
        MalkNoLb.Location = New System.Drawing.Point(283, 49)
        MalkNoLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkNoLb.Name = "MalkNoLb"
        MalkNoLb.Size = New System.Drawing.Size(78, 19)
        MalkNoLb.TabIndex = 125
        MalkNoLb.Text = "رقمه الصاحب"
        MalkNoLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.ForeColor = System.Drawing.Color.Blue
        Label13.Location = New System.Drawing.Point(466, 260)
        Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(68, 51)
        Label13.TabIndex = 87
        Label13.Text = "ارقام مسلسله للعقود:"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(85, 208)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(100, 19)
        Label17.TabIndex = 50
        Label17.Text = "ملاحظات حاله العقار:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(86, 85)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(86, 19)
        Label19.TabIndex = 42
        Label19.Text = "وضع التأجيرى:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(425, 84)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(57, 19)
        Label20.TabIndex = 86
        Label20.Text = "مسدد؟"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(87, 178)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(73, 19)
        Label24.TabIndex = 48
        Label24.Text = "تاريخ الدخول"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(86, 114)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(82, 19)
        Label31.TabIndex = 44
        Label31.Text = "رقمه العقار :"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(86, 147)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(81, 19)
        Label32.TabIndex = 46
        Label32.Text = "المدينة العقار:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(405, 143)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(109, 19)
        Label9.TabIndex = 84
        Label9.Text = "شقه بالعقار  رقم"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(249, 83)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(79, 19)
        Label25.TabIndex = 50
        Label25.Text = "اسم العقار :"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(250, 114)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(74, 19)
        Label27.TabIndex = 53
        Label27.Text = "موقع العقار"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(469, 206)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(53, 19)
        Label26.TabIndex = 66
        Label26.Text = "العقار"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(404, 114)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(85, 19)
        Label28.TabIndex = 56
        Label28.Text = "رقم العمارة"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(282, 174)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(55, 19)
        Label29.TabIndex = 121
        Label29.Text = "تصنيف "
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(465, 173)
        Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(49, 19)
        Label41.TabIndex = 120
        Label41.Text = "عقار "
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(466, 236)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(55, 19)
        Label30.TabIndex = 54
        Label30.Text = "السكان"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.Lavender
        Me.Tol_Btn.BindingSource = Me.MalkBindSor
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("B Titr", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 399)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(927, 52)
        Me.Tol_Btn.TabIndex = 5
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "ToolStrip1"
        '
        'MalkBindSor
        '
        Me.MalkBindSor.DataMember = "Room"
        Me.MalkBindSor.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "AqarElecDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "جديد (F2)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "حفظ (F3)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تحرير (F4)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "حذف (F5)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث(F6)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "طباعة (F10)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "خروج (F12)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 52)
        '
        'BReport
        '
        Me.BReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_Mstagry, Me.RB_Mosafat})
        Me.BReport.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BReport.Image = CType(resources.GetObject("BReport.Image"), System.Drawing.Image)
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "التقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(184, 24)
        Me.RB_Mstagry.Text = "تقرير مستأجرى عقار"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(184, 24)
        Me.RB_Mosafat.Text = "تقرير متبقى الغير محصل"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("B Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.Lavender
        Me.Tnql.BindingSource = Me.MalkBindSor
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}:"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("B Titr", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 451)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(927, 25)
        Me.Tnql.TabIndex = 6
        Me.Tnql.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}:"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "اجمالى عدد السجلات بالملف"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "اول سجل (Ctrl+Hom)"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "السابق (Ctrl+Down)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "الرقم القومى"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.Lavender
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("B Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "عدد السجلات بالشاشه"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = CType(resources.GetObject("MovNxt.Image"), System.Drawing.Image)
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "التالى  (Ctrl+Up)"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "ُآخر سجل (Ctrl+End)"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عرض لعدد سجل"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "كل السجلات"
        Me.TSDViowRow.ToolTipText = "عرض توضبحى"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "عرض الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000عرض السجلات"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 عرض السجلات"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 عرض السجلات"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 عرض السجلات"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 عرض السجلات"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 عرض السجلات"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 عرض السجلات"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "سجل واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'AqarBindSor
        '
        Me.AqarBindSor.DataMember = "Amaer"
        Me.AqarBindSor.DataSource = Me.AqarElecDataSet
        '
        'SharfatCb
        '
        Me.SharfatCb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SharfatCb.AutoSize = True
        Me.SharfatCb.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Sharfat", True))
        Me.SharfatCb.ForeColor = System.Drawing.Color.Blue
        Me.SharfatCb.Location = New System.Drawing.Point(4, 132)
        Me.SharfatCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.SharfatCb.Name = "SharfatCb"
        Me.SharfatCb.Size = New System.Drawing.Size(83, 23)
        Me.SharfatCb.TabIndex = 11
        Me.SharfatCb.Text = "يوجد غاز"
        Me.SharfatCb.UseVisualStyleBackColor = True
        '
        'HamamatCb
        '
        Me.HamamatCb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HamamatCb.AutoSize = True
        Me.HamamatCb.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Hammam", True))
        Me.HamamatCb.ForeColor = System.Drawing.Color.Blue
        Me.HamamatCb.Location = New System.Drawing.Point(4, 108)
        Me.HamamatCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatCb.Name = "HamamatCb"
        Me.HamamatCb.Size = New System.Drawing.Size(83, 23)
        Me.HamamatCb.TabIndex = 10
        Me.HamamatCb.Text = "يوجد غاز"
        Me.HamamatCb.UseVisualStyleBackColor = True
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Takeef", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(4, 85)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 9
        Me.TakeefCB.Text = "يوجد غاز"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'MatabkhCB
        '
        Me.MatabkhCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MatabkhCB.AutoSize = True
        Me.MatabkhCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Matabkh", True))
        Me.MatabkhCB.ForeColor = System.Drawing.Color.Blue
        Me.MatabkhCB.Location = New System.Drawing.Point(4, 60)
        Me.MatabkhCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MatabkhCB.Name = "MatabkhCB"
        Me.MatabkhCB.Size = New System.Drawing.Size(83, 23)
        Me.MatabkhCB.TabIndex = 8
        Me.MatabkhCB.Text = "يوجد غاز"
        Me.MatabkhCB.UseVisualStyleBackColor = True
        '
        'GazeCB
        '
        Me.GazeCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GazeCB.AutoSize = True
        Me.GazeCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Geaz", True))
        Me.GazeCB.ForeColor = System.Drawing.Color.Blue
        Me.GazeCB.Location = New System.Drawing.Point(4, 38)
        Me.GazeCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GazeCB.Name = "GazeCB"
        Me.GazeCB.Size = New System.Drawing.Size(83, 23)
        Me.GazeCB.TabIndex = 7
        Me.GazeCB.Text = "يوجد غاز"
        Me.GazeCB.UseVisualStyleBackColor = True
        '
        'ImgBindSor
        '
        Me.ImgBindSor.DataMember = "Cities"
        Me.ImgBindSor.DataSource = Me.AqarElecDataSet
        '
        'UoitBindSor
        '
        Me.UoitBindSor.DataMember = "Countries"
        Me.UoitBindSor.DataSource = Me.AqarElecDataSet
        '
        'OleDbDataAdapter5
        '
        Me.OleDbDataAdapter5.DeleteCommand = Me.OleDbDeleteCommand5
        Me.OleDbDataAdapter5.InsertCommand = Me.OleDbInsertCommand5
        Me.OleDbDataAdapter5.SelectCommand = Me.OleDbSelectCommand5
        Me.OleDbDataAdapter5.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDataAdapter4
        '
        Me.OleDbDataAdapter4.DeleteCommand = Me.OleDbDeleteCommand4
        Me.OleDbDataAdapter4.InsertCommand = Me.OleDbInsertCommand4
        Me.OleDbDataAdapter4.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbDataAdapter4.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbDataAdapter3.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TabeqNoTx)
        Me.Panel1.Controls.Add(lbl4)
        Me.Panel1.Controls.Add(Me.SharfatCb)
        Me.Panel1.Controls.Add(Label54)
        Me.Panel1.Controls.Add(lbl1)
        Me.Panel1.Controls.Add(Me.HamamatCb)
        Me.Panel1.Controls.Add(Me.AqarStatCB)
        Me.Panel1.Controls.Add(Me.TakeefCB)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Me.MatabkhCB)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.GazeCB)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.AsasCB)
        Me.Panel1.Controls.Add(VatTaxLb)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(SomPricLb)
        Me.Panel1.Controls.Add(Me.KahrbaadadTx)
        Me.Panel1.Controls.Add(NotsLb)
        Me.Panel1.Controls.Add(Me.NotsTx)
        Me.Panel1.Controls.Add(Me.SomPricTx)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.MesahTx)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.AqarNoTx)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Location = New System.Drawing.Point(6, 48)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 341)
        Me.Panel1.TabIndex = 2
        '
        'TabeqNoTx
        '
        Me.TabeqNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MalkBindSor, "TabeqNum", True))
        Me.TabeqNoTx.Location = New System.Drawing.Point(234, 143)
        Me.TabeqNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TabeqNoTx.Name = "TabeqNoTx"
        Me.TabeqNoTx.Size = New System.Drawing.Size(59, 26)
        Me.TabeqNoTx.TabIndex = 6
        Me.TabeqNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.Color.Khaki
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "Stata", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"جديد", "مستعمل", ""})
        Me.AqarStatCB.Location = New System.Drawing.Point(168, 175)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(130, 26)
        Me.AqarStatCB.TabIndex = 12
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.Color.Khaki
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "BuldingKind", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"سكنى", "تجارى", "اخرى"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(164, 61)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(130, 26)
        Me.TashtebTypCB.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(lbl5, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(OwnerLb, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarNoTaxTx, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 259)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(376, 80)
        Me.TableLayoutPanel1.TabIndex = 89
        '
        'VatTaxTx
        '
        Me.VatTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "VatTax", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(141, 53)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(103, 26)
        Me.VatTaxTx.TabIndex = 4
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgarPricTx
        '
        Me.EgarPricTx.BackColor = System.Drawing.Color.Khaki
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "EgarPric", True))
        Me.EgarPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarPricTx.Location = New System.Drawing.Point(1, 53)
        Me.EgarPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarPricTx.MaxLength = 12
        Me.EgarPricTx.Name = "EgarPricTx"
        Me.EgarPricTx.ReadOnly = True
        Me.EgarPricTx.Size = New System.Drawing.Size(138, 26)
        Me.EgarPricTx.TabIndex = 5
        Me.EgarPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxEgarLb
        '
        Me.TaxEgarLb.AutoSize = True
        Me.TaxEgarLb.BackColor = System.Drawing.Color.Khaki
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(141, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(103, 50)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ايجار+ضريبة"
        Me.TaxEgarLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxTx
        '
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(246, 53)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(129, 26)
        Me.EgarNoTaxTx.TabIndex = 3
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AsasCB
        '
        Me.AsasCB.BackColor = System.Drawing.Color.Khaki
        Me.AsasCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "LegalNum", True))
        Me.AsasCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AsasCB.FormattingEnabled = True
        Me.AsasCB.Items.AddRange(New Object() {"ملكية", "حق انتفاع", "اخرى", ""})
        Me.AsasCB.Location = New System.Drawing.Point(164, 36)
        Me.AsasCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AsasCB.MaxLength = 15
        Me.AsasCB.Name = "AsasCB"
        Me.AsasCB.Size = New System.Drawing.Size(130, 26)
        Me.AsasCB.TabIndex = 2
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.Color.Khaki
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "Facing", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"شرق", "غرب", "شمال", "جنوب"})
        Me.WaghhCB.Location = New System.Drawing.Point(164, 87)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(130, 26)
        Me.WaghhCB.TabIndex = 4
        '
        'KahrbaadadTx
        '
        Me.KahrbaadadTx.BackColor = System.Drawing.Color.Khaki
        Me.KahrbaadadTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "IsKahraba", True))
        Me.KahrbaadadTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KahrbaadadTx.FormattingEnabled = True
        Me.KahrbaadadTx.Items.AddRange(New Object() {"غير مشترك", "العداد رقم"})
        Me.KahrbaadadTx.Location = New System.Drawing.Point(164, 114)
        Me.KahrbaadadTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KahrbaadadTx.Name = "KahrbaadadTx"
        Me.KahrbaadadTx.Size = New System.Drawing.Size(130, 26)
        Me.KahrbaadadTx.TabIndex = 5
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "Notes", True))
        Me.NotsTx.Location = New System.Drawing.Point(4, 208)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(367, 47)
        Me.NotsTx.TabIndex = 14
        '
        'SomPricTx
        '
        Me.SomPricTx.BackColor = System.Drawing.Color.White
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "Metrly", True))
        Me.SomPricTx.Location = New System.Drawing.Point(5, 178)
        Me.SomPricTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.SomPricTx.MaxLength = 12
        Me.SomPricTx.Name = "SomPricTx"
        Me.SomPricTx.ReadOnly = True
        Me.SomPricTx.Size = New System.Drawing.Size(116, 26)
        Me.SomPricTx.TabIndex = 13
        Me.SomPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "Mesaha", True))
        Me.MesahTx.Location = New System.Drawing.Point(4, 9)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MesahTx.MaxLength = 15
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(61, 26)
        Me.MesahTx.TabIndex = 1
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "AqarNo", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("B Titr", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarNoTx.ForeColor = System.Drawing.Color.Red
        Me.AqarNoTx.Location = New System.Drawing.Point(164, 9)
        Me.AqarNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarNoTx.MaxLength = 20
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.Size = New System.Drawing.Size(129, 26)
        Me.AqarNoTx.TabIndex = 0
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmaerIDTx
        '
        Me.AmaerIDTx.BackColor = System.Drawing.Color.White
        Me.AmaerIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmaerIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "ID", True))
        Me.AmaerIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.AmaerIDTx.Location = New System.Drawing.Point(2, 0)
        Me.AmaerIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AmaerIDTx.MaxLength = 12
        Me.AmaerIDTx.Name = "AmaerIDTx"
        Me.AmaerIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AmaerIDTx.TabIndex = 0
        Me.AmaerIDTx.TabStop = False
        Me.AmaerIDTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "ID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(2, 0)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MalkIDTx.TabIndex = 98
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "ID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(2, 0)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AqarIDTx.TabIndex = 99
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AmarNamTx)
        Me.Panel2.Controls.Add(Me.AmarNoTx)
        Me.Panel2.Controls.Add(Me.MalkNamATx)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Me.MalkNoTx)
        Me.Panel2.Controls.Add(MalkTypLb)
        Me.Panel2.Controls.Add(IdNoLb)
        Me.Panel2.Controls.Add(MalkNoLb)
        Me.Panel2.Controls.Add(Me.MalkBros)
        Me.Panel2.Controls.Add(Me.MalkNew)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.BLoction1)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.BLoction)
        Me.Panel2.Controls.Add(Label13)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.MasadCB)
        Me.Panel2.Controls.Add(Me.LoctionTx)
        Me.Panel2.Controls.Add(Me.AdresATx)
        Me.Panel2.Controls.Add(Label17)
        Me.Panel2.Controls.Add(Label19)
        Me.Panel2.Controls.Add(Label20)
        Me.Panel2.Controls.Add(Label24)
        Me.Panel2.Controls.Add(Me.CityCb)
        Me.Panel2.Controls.Add(Label31)
        Me.Panel2.Controls.Add(Me.AqarGhrdTX)
        Me.Panel2.Controls.Add(Label32)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Me.CountryCb)
        Me.Panel2.Controls.Add(Label25)
        Me.Panel2.Controls.Add(Label27)
        Me.Panel2.Controls.Add(Label26)
        Me.Panel2.Controls.Add(Label28)
        Me.Panel2.Controls.Add(Label29)
        Me.Panel2.Controls.Add(Label41)
        Me.Panel2.Controls.Add(Label30)
        Me.Panel2.Location = New System.Drawing.Point(387, 48)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(534, 341)
        Me.Panel2.TabIndex = 4
        '
        'AmarNamTx
        '
        Me.AmarNamTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "AmarNam", True))
        Me.AmarNamTx.Location = New System.Drawing.Point(53, 11)
        Me.AmarNamTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmarNamTx.Name = "AmarNamTx"
        Me.AmarNamTx.Size = New System.Drawing.Size(233, 29)
        Me.AmarNamTx.TabIndex = 2
        Me.AmarNamTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmarNoTx
        '
        Me.AmarNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "AqarNo", True))
        Me.AmarNoTx.Location = New System.Drawing.Point(362, 11)
        Me.AmarNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmarNoTx.Name = "AmarNoTx"
        Me.AmarNoTx.Size = New System.Drawing.Size(91, 29)
        Me.AmarNoTx.TabIndex = 0
        Me.AmarNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "MalkNamA", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(3, 43)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 6
        Me.MalkNamATx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(362, 43)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(91, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.Lavender
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MalkBros.Image = CType(resources.GetObject("MalkBros.Image"), System.Drawing.Image)
        Me.MalkBros.Location = New System.Drawing.Point(28, 11)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(25, 29)
        Me.MalkBros.TabIndex = 3
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = System.Drawing.Color.Lavender
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MalkNew.Location = New System.Drawing.Point(3, 11)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(25, 29)
        Me.MalkNew.TabIndex = 4
        Me.MalkNew.Text = "+"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "LoctionA", True))
        Me.Label23.Location = New System.Drawing.Point(337, 109)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 29)
        Me.Label23.TabIndex = 10
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "IsKahraba", True))
        Me.Label22.Location = New System.Drawing.Point(182, 109)
        Me.Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 29)
        Me.Label22.TabIndex = 11
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "IsMatar", True))
        Me.Label21.Location = New System.Drawing.Point(182, 78)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 29)
        Me.Label21.TabIndex = 8
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Mesaha", True))
        Me.Label16.Location = New System.Drawing.Point(4, 203)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 29)
        Me.Label16.TabIndex = 23
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Email", True))
        Me.Label15.Location = New System.Drawing.Point(4, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 29)
        Me.Label15.TabIndex = 22
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.Lavender
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BLoction1.Image = CType(resources.GetObject("BLoction1.Image"), System.Drawing.Image)
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(183, 203)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(27, 26)
        Me.BLoction1.TabIndex = 16
        Me.BLoction1.Text = "تفاصيل"
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Fax", True))
        Me.Label14.Location = New System.Drawing.Point(4, 141)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 29)
        Me.Label14.TabIndex = 21
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Phone4", True))
        Me.Label11.Location = New System.Drawing.Point(4, 110)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 29)
        Me.Label11.TabIndex = 20
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Phone3", True))
        Me.Label12.Location = New System.Drawing.Point(4, 79)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 29)
        Me.Label12.TabIndex = 19
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.Lavender
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BLoction.Image = CType(resources.GetObject("BLoction.Image"), System.Drawing.Image)
        Me.BLoction.Location = New System.Drawing.Point(207, 203)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(29, 26)
        Me.BLoction.TabIndex = 15
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Notes", True))
        Me.TextBox2.Location = New System.Drawing.Point(4, 262)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(462, 69)
        Me.TextBox2.TabIndex = 18
        '
        'MasadCB
        '
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarBindSor, "Msadad", True))
        Me.MasadCB.Enabled = False
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(338, 80)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 7
        Me.MasadCB.Text = "يوجد غاز"
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Location", True))
        Me.LoctionTx.Location = New System.Drawing.Point(237, 203)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(229, 26)
        Me.LoctionTx.TabIndex = 14
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "AdresA", True))
        Me.AdresATx.Location = New System.Drawing.Point(4, 234)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(462, 26)
        Me.AdresATx.TabIndex = 17
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.Khaki
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarBindSor, "Coutery", True))
        Me.CityCb.DataSource = Me.ImgBindSor
        Me.CityCb.DisplayMember = "Districts"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CityCb.Enabled = False
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(182, 171)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(106, 26)
        Me.CityCb.TabIndex = 13
        Me.CityCb.ValueMember = "ID"
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindSor, "Sub", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(182, 141)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(223, 26)
        Me.AqarGhrdTX.TabIndex = 51
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.Khaki
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarBindSor, "Country", True))
        Me.CountryCb.DataSource = Me.UoitBindSor
        Me.CountryCb.DisplayMember = "Districts"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CountryCb.Enabled = False
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(337, 170)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(129, 26)
        Me.CountryCb.TabIndex = 12
        Me.CountryCb.ValueMember = "ID"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.AkdNoTx, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AqdEgar, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RaqmTx, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MoagrahCB, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(927, 33)
        Me.TableLayoutPanel2.TabIndex = 103
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindSor, "AqdNo", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("B Titr", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(726, 3)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(24, 27)
        Me.AkdNoTx.TabIndex = 98
        Me.AkdNoTx.TabStop = True
        Me.AkdNoTx.Text = "0"
        Me.AkdNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AqdEgar
        '
        Me.AqdEgar.BackColor = System.Drawing.Color.Lavender
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("B Titr", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AqdEgar.Location = New System.Drawing.Point(791, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "ادخال عقد ايجار"
        Me.AqdEgar.UseVisualStyleBackColor = False
        '
        'RaqmTx
        '
        Me.RaqmTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RaqmTx.AutoSize = True
        Me.RaqmTx.Location = New System.Drawing.Point(750, 3)
        Me.RaqmTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RaqmTx.Name = "RaqmTx"
        Me.RaqmTx.Size = New System.Drawing.Size(40, 27)
        Me.RaqmTx.TabIndex = 97
        Me.RaqmTx.Text = "رقم العقد"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MalkBindSor, "Moagrah", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(720, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "عقار مؤجر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'AqarElecDataSet1
        '
        Me.AqarElecDataSet1.DataSetName = "AqarElecDataSet"
        Me.AqarElecDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'MalkNamBindSor
        '
        Me.MalkNamBindSor.DataMember = "Table"
        Me.MalkNamBindSor.DataSource = Me.AqarElecDataSet1
        '
        'Room
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(927, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(lbbl2)
        Me.Controls.Add(lbl3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AmaerIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("B Titr", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Table"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ادخال العقار"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.MalkBindSor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.AqarBindSor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgBindSor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UoitBindSor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TabeqNoTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.AqarElecDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalkNamBindSor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
