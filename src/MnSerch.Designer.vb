<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnSerch
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container()
        Me.TLAHom = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panl1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.WaghahCB = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MalkCB = New System.Windows.Forms.ComboBox()
        Me.MalkBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AqarTypCb = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.PricEgarTx = New System.Windows.Forms.TextBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.PricEgarCB = New System.Windows.Forms.ComboBox()
        Me.TawabkTx = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MesahCB = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TawabkCB = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BPrnt = New System.Windows.Forms.Button()
        Me.BFind = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.AqarGhrdTx = New System.Windows.Forms.TextBox()
        Me.AqarGhrdCB = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.CitiesBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.CountriesBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.MahlatTX = New System.Windows.Forms.NumericUpDown()
        Me.GrfTX = New System.Windows.Forms.NumericUpDown()
        Me.ShaqTx = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ShaqCB = New System.Windows.Forms.ComboBox()
        Me.MahlatCB = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GrfCB = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MalkTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.CountriesTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.CitiesTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Me.TLAHom.SuspendLayout()
        Me.Panl1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.MalkBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.TawabkTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.CitiesBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountriesBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.MahlatTX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrfTX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShaqTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(132, 26)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(47, 26)
        Label12.TabIndex = 125
        Label12.Text = "المدينة"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(132, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(47, 26)
        Label11.TabIndex = 124
        Label11.Text = "البلد"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TLAHom.ColumnCount = 10
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.75759!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.46895!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.00109!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.45702!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.290533!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TLAHom.Controls.Add(Me.Panel1, 7, 0)
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panel2, 4, 0)
        Me.TLAHom.Controls.Add(Me.Panel4, 3, 0)
        Me.TLAHom.Controls.Add(Me.Panel5, 8, 0)
        Me.TLAHom.Controls.Add(Me.Panel3, 2, 0)
        Me.TLAHom.Controls.Add(Me.TableLayoutPanel7, 6, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Caladea", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLAHom.ForeColor = System.Drawing.Color.White
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(84, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 77)
        Me.Panel1.TabIndex = 27
        '
        'Panl1
        '
        Me.Panl1.Controls.Add(Me.TableLayoutPanel4)
        Me.Panl1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panl1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panl1.Controls.Add(Me.GroupBox1)
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(674, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(277, 77)
        Me.Panl1.TabIndex = 22
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.WaghahCB, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 52)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(177, 26)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'WaghahCB
        '
        Me.WaghahCB.BackColor = System.Drawing.Color.SkyBlue
        Me.WaghahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WaghahCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WaghahCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WaghahCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.WaghahCB.FormattingEnabled = True
        Me.WaghahCB.Items.AddRange(New Object() {"اجار", "محجوز", "مباع", "مفقود"})
        Me.WaghahCB.Location = New System.Drawing.Point(3, 3)
        Me.WaghahCB.Name = "WaghahCB"
        Me.WaghahCB.Size = New System.Drawing.Size(118, 24)
        Me.WaghahCB.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(127, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 26)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "الوقف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MalkCB, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(177, 26)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'MalkCB
        '
        Me.MalkCB.BackColor = System.Drawing.Color.SkyBlue
        Me.MalkCB.DataSource = Me.MalkBS
        Me.MalkCB.DisplayMember = "Name"
        Me.MalkCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MalkCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MalkCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MalkCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.MalkCB.FormattingEnabled = True
        Me.MalkCB.Location = New System.Drawing.Point(3, 3)
        Me.MalkCB.Name = "MalkCB"
        Me.MalkCB.Size = New System.Drawing.Size(118, 24)
        Me.MalkCB.TabIndex = 5
        Me.MalkCB.ValueMember = "Code"
        '
        'MalkBS
        '
        Me.MalkBS.DataMember = "Malak"
        Me.MalkBS.DataSource = Me.AqareDS
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(127, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 26)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "المالك"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.AqarTypCb, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(177, 26)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'AqarTypCb
        '
        Me.AqarTypCb.BackColor = System.Drawing.Color.SkyBlue
        Me.AqarTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarTypCb.Font = New System.Drawing.Font("Caladea", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AqarTypCb.FormattingEnabled = True
        Me.AqarTypCb.Items.AddRange(New Object() {"تجاري", "سكن خاص", "سكن مشترك", "محافظ", "مكاتب", "مخازن", "كافتيريات", "محلات", "منافذ", "جراجات", "معارض", "2788"})
        Me.AqarTypCb.Location = New System.Drawing.Point(3, 3)
        Me.AqarTypCb.Name = "AqarTypCb"
        Me.AqarTypCb.Size = New System.Drawing.Size(118, 24)
        Me.AqarTypCb.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(127, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 26)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "النوع"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AqarStatCB)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Font = New System.Drawing.Font("Caladea", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(177, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(100, 77)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "الحالة"
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.Color.SkyBlue
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"الكل", "اجار", "محجوز", "مباع"})
        Me.AqarStatCB.Location = New System.Drawing.Point(6, 19)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(91, 21)
        Me.AqarStatCB.TabIndex = 25
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(3, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(3, 58)
        Me.Panel7.TabIndex = 3
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(667, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(1, 77)
        Me.Spl2.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(279, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(187, 77)
        Me.Panel2.TabIndex = 24
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.43316!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.13369!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.8984!))
        Me.TableLayoutPanel5.Controls.Add(Me.PricEgarTx, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.MesahTx, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.PricEgarCB, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TawabkTx, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.MesahCB, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.TawabkCB, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(187, 77)
        Me.TableLayoutPanel5.TabIndex = 7
        '
        'PricEgarTx
        '
        Me.PricEgarTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PricEgarTx.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.PricEgarTx.Location = New System.Drawing.Point(3, 3)
        Me.PricEgarTx.Name = "PricEgarTx"
        Me.PricEgarTx.Size = New System.Drawing.Size(64, 24)
        Me.PricEgarTx.TabIndex = 12
        Me.PricEgarTx.Text = "0"
        Me.PricEgarTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MesahTx
        '
        Me.MesahTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MesahTx.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.MesahTx.Location = New System.Drawing.Point(3, 53)
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.Size = New System.Drawing.Size(64, 24)
        Me.MesahTx.TabIndex = 16
        Me.MesahTx.Text = "0"
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PricEgarCB
        '
        Me.PricEgarCB.BackColor = System.Drawing.Color.SkyBlue
        Me.PricEgarCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PricEgarCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PricEgarCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PricEgarCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.PricEgarCB.FormattingEnabled = True
        Me.PricEgarCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.PricEgarCB.Location = New System.Drawing.Point(73, 3)
        Me.PricEgarCB.Name = "PricEgarCB"
        Me.PricEgarCB.Size = New System.Drawing.Size(41, 24)
        Me.PricEgarCB.TabIndex = 11
        '
        'TawabkTx
        '
        Me.TawabkTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TawabkTx.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.TawabkTx.Location = New System.Drawing.Point(3, 28)
        Me.TawabkTx.Name = "TawabkTx"
        Me.TawabkTx.Size = New System.Drawing.Size(64, 24)
        Me.TawabkTx.TabIndex = 14
        Me.TawabkTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(120, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 25)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "السعر"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MesahCB
        '
        Me.MesahCB.BackColor = System.Drawing.Color.SkyBlue
        Me.MesahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MesahCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MesahCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MesahCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.MesahCB.FormattingEnabled = True
        Me.MesahCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.MesahCB.Location = New System.Drawing.Point(73, 53)
        Me.MesahCB.Name = "MesahCB"
        Me.MesahCB.Size = New System.Drawing.Size(41, 24)
        Me.MesahCB.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(120, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 27)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "المساحة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TawabkCB
        '
        Me.TawabkCB.BackColor = System.Drawing.Color.SkyBlue
        Me.TawabkCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TawabkCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TawabkCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TawabkCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.TawabkCB.FormattingEnabled = True
        Me.TawabkCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.TawabkCB.Location = New System.Drawing.Point(73, 28)
        Me.TawabkCB.Name = "TawabkCB"
        Me.TawabkCB.Size = New System.Drawing.Size(41, 24)
        Me.TawabkCB.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(120, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 25)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "التوابع"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(472, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 77)
        Me.Panel4.TabIndex = 26
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BPrnt)
        Me.Panel5.Controls.Add(Me.BFind)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(17, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(61, 77)
        Me.Panel5.TabIndex = 27
        '
        'BPrnt
        '
        Me.BPrnt.Dock = System.Windows.Forms.DockStyle.Top
        Me.BPrnt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BPrnt.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.BPrnt.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BPrnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.PrintImage
        Me.BPrnt.Location = New System.Drawing.Point(0, 36)
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(61, 36)
        Me.BPrnt.TabIndex = 10
        Me.BPrnt.Text = "طباعة"
        Me.BPrnt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BPrnt.UseVisualStyleBackColor = True
        '
        'BFind
        '
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Top
        Me.BFind.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BFind.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.BFind.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.FindImage
        Me.BFind.Location = New System.Drawing.Point(0, 0)
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(61, 36)
        Me.BFind.TabIndex = 9
        Me.BFind.Text = "إعادة"
        Me.BFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BFind.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(479, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(182, 77)
        Me.Panel3.TabIndex = 28
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.57143!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.02198!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.85714!))
        Me.TableLayoutPanel6.Controls.Add(Me.AqarGhrdTx, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.AqarGhrdCB, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 52)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(182, 25)
        Me.TableLayoutPanel6.TabIndex = 6
        '
        'AqarGhrdTx
        '
        Me.AqarGhrdTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarGhrdTx.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.AqarGhrdTx.Location = New System.Drawing.Point(3, 3)
        Me.AqarGhrdTx.Name = "AqarGhrdTx"
        Me.AqarGhrdTx.Size = New System.Drawing.Size(73, 24)
        Me.AqarGhrdTx.TabIndex = 10
        '
        'AqarGhrdCB
        '
        Me.AqarGhrdCB.BackColor = System.Drawing.Color.SkyBlue
        Me.AqarGhrdCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarGhrdCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarGhrdCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarGhrdCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.AqarGhrdCB.FormattingEnabled = True
        Me.AqarGhrdCB.Items.AddRange(New Object() {"ايار", "عقود"})
        Me.AqarGhrdCB.Location = New System.Drawing.Point(82, 3)
        Me.AqarGhrdCB.Name = "AqarGhrdCB"
        Me.AqarGhrdCB.Size = New System.Drawing.Size(45, 24)
        Me.AqarGhrdCB.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(133, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 25)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "العدد"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.12088!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.87912!))
        Me.TableLayoutPanel3.Controls.Add(Me.CityCb, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Label12, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.CountryCb, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Label11, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(182, 52)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CityCb.DataSource = Me.CitiesBS
        Me.CityCb.DisplayMember = "NameA"
        Me.CityCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(3, 29)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(123, 24)
        Me.CityCb.TabIndex = 8
        Me.CityCb.ValueMember = "Code"
        '
        'CitiesBS
        '
        Me.CitiesBS.DataMember = "Cities"
        Me.CitiesBS.DataSource = Me.AqareDS
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CountryCb.DataSource = Me.CountriesBS
        Me.CountryCb.DisplayMember = "NameA"
        Me.CountryCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(3, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(123, 24)
        Me.CountryCb.TabIndex = 7
        Me.CountryCb.ValueMember = "Code"
        '
        'CountriesBS
        '
        Me.CountriesBS.DataMember = "Countries"
        Me.CountriesBS.DataSource = Me.AqareDS
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.16484!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.47253!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.36264!))
        Me.TableLayoutPanel7.Controls.Add(Me.MahlatTX, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.GrfTX, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ShaqTx, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ShaqCB, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.MahlatCB, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.GrfCB, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(91, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(182, 77)
        Me.TableLayoutPanel7.TabIndex = 8
        '
        'MahlatTX
        '
        Me.MahlatTX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MahlatTX.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.MahlatTX.Location = New System.Drawing.Point(3, 51)
        Me.MahlatTX.Name = "MahlatTX"
        Me.MahlatTX.Size = New System.Drawing.Size(63, 24)
        Me.MahlatTX.TabIndex = 22
        Me.MahlatTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrfTX
        '
        Me.GrfTX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrfTX.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.GrfTX.Location = New System.Drawing.Point(3, 27)
        Me.GrfTX.Name = "GrfTX"
        Me.GrfTX.Size = New System.Drawing.Size(63, 24)
        Me.GrfTX.TabIndex = 20
        Me.GrfTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShaqTx
        '
        Me.ShaqTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShaqTx.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.ShaqTx.Location = New System.Drawing.Point(3, 3)
        Me.ShaqTx.Name = "ShaqTx"
        Me.ShaqTx.Size = New System.Drawing.Size(63, 24)
        Me.ShaqTx.TabIndex = 18
        Me.ShaqTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(121, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "الشارع"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShaqCB
        '
        Me.ShaqCB.BackColor = System.Drawing.Color.SkyBlue
        Me.ShaqCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShaqCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShaqCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ShaqCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.ShaqCB.FormattingEnabled = True
        Me.ShaqCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.ShaqCB.Location = New System.Drawing.Point(72, 3)
        Me.ShaqCB.Name = "ShaqCB"
        Me.ShaqCB.Size = New System.Drawing.Size(43, 24)
        Me.ShaqCB.TabIndex = 17
        '
        'MahlatCB
        '
        Me.MahlatCB.BackColor = System.Drawing.Color.SkyBlue
        Me.MahlatCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MahlatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MahlatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MahlatCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.MahlatCB.FormattingEnabled = True
        Me.MahlatCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.MahlatCB.Location = New System.Drawing.Point(72, 51)
        Me.MahlatCB.Name = "MahlatCB"
        Me.MahlatCB.Size = New System.Drawing.Size(43, 24)
        Me.MahlatCB.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(121, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 29)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "المحلات"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrfCB
        '
        Me.GrfCB.BackColor = System.Drawing.Color.SkyBlue
        Me.GrfCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrfCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GrfCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GrfCB.Font = New System.Drawing.Font("Caladea", 10.0!)
        Me.GrfCB.FormattingEnabled = True
        Me.GrfCB.Items.AddRange(New Object() {"ج م", "دولار", "يورو"})
        Me.GrfCB.Location = New System.Drawing.Point(72, 27)
        Me.GrfCB.Name = "GrfCB"
        Me.GrfCB.Size = New System.Drawing.Size(43, 24)
        Me.GrfCB.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(121, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "الأدوار"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MalkTA
        '
        Me.MalkTA.DeleteCommand = Me.OleDbCommand4
        Me.MalkTA.InsertCommand = Me.OleDbCommand2
        Me.MalkTA.SelectCommand = Me.OleDbCommand1
        Me.MalkTA.UpdateCommand = Me.OleDbCommand3
        '
        'CountriesTA
        '
        Me.CountriesTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.CountriesTA.InsertCommand = Me.OleDbInsertCommand1
        Me.CountriesTA.SelectCommand = Me.OleDbSelectCommand1
        Me.CountriesTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'CitiesTA
        '
        Me.CitiesTA.DeleteCommand = Me.OleDbDeleteCommand2
        Me.CitiesTA.InsertCommand = Me.OleDbInsertCommand2
        Me.CitiesTA.SelectCommand = Me.OleDbSelectCommand2
        Me.CitiesTA.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'MnSerch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnSerch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.ResumeLayout(False)
        Me.Panl1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.MalkBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.TawabkTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.CitiesBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountriesBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.MahlatTX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrfTX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShaqTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TLAHom As TableLayoutPanel
    Friend WithEvents Spl2 As Panel
    Friend WithEvents Panl1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents MalkCB As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents BFind As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents WaghahCB As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents GrfCB As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents MalkBS As BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents MalkTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CountriesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CountriesBS As BindingSource
    Friend WithEvents CitiesBS As BindingSource
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PricEgarTx As TextBox
    Friend WithEvents PricEgarCB As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents CityCb As ComboBox
    Friend WithEvents CountryCb As ComboBox
    Friend WithEvents ShaqCB As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MesahTx As TextBox
    Friend WithEvents MesahCB As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TawabkCB As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents AqarGhrdCB As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents MahlatCB As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents AqarGhrdTx As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents AqarTypCb As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TawabkTx As NumericUpDown
    Friend WithEvents MahlatTX As NumericUpDown
    Friend WithEvents GrfTX As NumericUpDown
    Friend WithEvents ShaqTx As NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BPrnt As Button
    Friend WithEvents AqarStatCB As ComboBox
End Class
