Partial Class MnThsel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TLAHom = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_PrintMostagry = New System.Windows.Forms.Button()
        Me.RB_ArdMostagry = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_ArdKashfHsab = New System.Windows.Forms.Button()
        Me.RB_PrentKashfHsab = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.MlkNoTx = New System.Windows.Forms.TextBox()
        Me.KaymaKashfhsabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.AqrNoTx = New System.Windows.Forms.TextBox()
        Me.GetAqarTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqrTypTx = New System.Windows.Forms.TextBox()
        Me.Panl1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.DfatMn = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DfatTo = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_PrentDofat = New System.Windows.Forms.Button()
        Me.RB_BahsDofat = New System.Windows.Forms.Button()
        Me.RB_ArdDofat = New System.Windows.Forms.Button()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.GBoxDofat = New System.Windows.Forms.GroupBox()
        Me.EndDofa = New System.Windows.Forms.RadioButton()
        Me.StartDofa = New System.Windows.Forms.RadioButton()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Panl3 = New System.Windows.Forms.Panel()
        Me.TablAqar = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CBAqarID = New System.Windows.Forms.ComboBox()
        Me.Ch_Box = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.CBMalkIDK = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.AqarIdMultiLb = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.KashfHMn = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KashfHTo = New System.Windows.Forms.DateTimePicker()
        Me.GBoxKashfHsab = New System.Windows.Forms.GroupBox()
        Me.RB_KH_Mstagren = New System.Windows.Forms.RadioButton()
        Me.RB_KH_Malak = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.AqarTypCb = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.MonthiaCb = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RB_AqwdMlgah = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GetUpdateSumMylakBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet1 = New ZenmeRix.ZenmeRixDataSet()
        Me.LastNo2TableAdapter2 = New System.Data.OleDb.OleDbCommand()
        Me.GetAqarDyehTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.GetSQLTbetTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.LastNumTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.GetAqarTypeTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.GetMalekTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.GetDalelFromSrfTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.GetShahrTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.LastNo2TableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.GetInMalCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.GetKashfHsabEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BCMStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BStatMent = New System.Windows.Forms.ToolStripMenuItem()
        Me.BStatMentAmel = New System.Windows.Forms.ToolStripMenuItem()
        Me.BStatMentMalk = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.itemCancl = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAWCStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BStatMentBalnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.BStatMentDiatls = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TLAHom.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.KaymaKashfhsabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetAqarTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panl1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GBoxDofat.SuspendLayout()
        Me.Panl3.SuspendLayout()
        Me.TablAqar.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GBoxKashfHsab.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.GetUpdateSumMylakBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetKashfHsabEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BCMStrip.SuspendLayout()
        Me.MAWCStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TLAHom.ColumnCount = 10
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TLAHom.Controls.Add(Me.TableLayoutPanel7, 6, 0)
        Me.TLAHom.Controls.Add(Me.TableLayoutPanel5, 3, 0)
        Me.TLAHom.Controls.Add(Me.Panel7, 9, 0)
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panl3, 2, 0)
        Me.TLAHom.Controls.Add(Me.Panel2, 5, 0)
        Me.TLAHom.Controls.Add(Me.Panel4, 4, 0)
        Me.TLAHom.Controls.Add(Me.Panel5, 8, 0)
        Me.TLAHom.Controls.Add(Me.Panel6, 7, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLAHom.ForeColor = System.Drawing.Color.White
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.TabIndex = 2
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RB_PrintMostagry, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.RB_ArdMostagry, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(133, 3)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(27, 77)
        Me.TableLayoutPanel7.TabIndex = 23
        '
        'RB_PrintMostagry
        '
        Me.RB_PrintMostagry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_PrintMostagry.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrintMostagry.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrintMostagry.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrintMostagry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrintMostagry.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_PrintMostagry.Image = Global.ZenmeRix.My.Resources.Resources.Print_none
        Me.RB_PrintMostagry.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_PrintMostagry.Location = New System.Drawing.Point(0, 41)
        Me.RB_PrintMostagry.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RB_PrintMostagry.Name = "RB_PrintMostagry"
        Me.RB_PrintMostagry.Size = New System.Drawing.Size(27, 33)
        Me.RB_PrintMostagry.TabIndex = 22
        Me.RB_PrintMostagry.TabStop = False
        Me.RB_PrintMostagry.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_PrintMostagry.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_PrintMostagry.UseVisualStyleBackColor = True
        '
        'RB_ArdMostagry
        '
        Me.RB_ArdMostagry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_ArdMostagry.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdMostagry.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdMostagry.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdMostagry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdMostagry.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_ArdMostagry.Image = Global.ZenmeRix.My.Resources.Resources.Open2_subi
        Me.RB_ArdMostagry.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_ArdMostagry.Location = New System.Drawing.Point(0, 3)
        Me.RB_ArdMostagry.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RB_ArdMostagry.Name = "RB_ArdMostagry"
        Me.RB_ArdMostagry.Size = New System.Drawing.Size(27, 32)
        Me.RB_ArdMostagry.TabIndex = 21
        Me.RB_ArdMostagry.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_ArdMostagry.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdMostagry.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RB_ArdKashfHsab, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RB_PrentKashfHsab, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(350, 3)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(27, 77)
        Me.TableLayoutPanel5.TabIndex = 18
        '
        'RB_ArdKashfHsab
        '
        Me.RB_ArdKashfHsab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_ArdKashfHsab.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdKashfHsab.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdKashfHsab.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdKashfHsab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdKashfHsab.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_ArdKashfHsab.Image = Global.ZenmeRix.My.Resources.Resources.Open2_subi
        Me.RB_ArdKashfHsab.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_ArdKashfHsab.Location = New System.Drawing.Point(0, 3)
        Me.RB_ArdKashfHsab.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RB_ArdKashfHsab.Name = "RB_ArdKashfHsab"
        Me.RB_ArdKashfHsab.Size = New System.Drawing.Size(27, 32)
        Me.RB_ArdKashfHsab.TabIndex = 16
        Me.RB_ArdKashfHsab.Tag = ""
        Me.RB_ArdKashfHsab.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_ArdKashfHsab.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdKashfHsab.UseVisualStyleBackColor = True
        '
        'RB_PrentKashfHsab
        '
        Me.RB_PrentKashfHsab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_PrentKashfHsab.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrentKashfHsab.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrentKashfHsab.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrentKashfHsab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrentKashfHsab.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_PrentKashfHsab.Image = Global.ZenmeRix.My.Resources.Resources.Print_none
        Me.RB_PrentKashfHsab.Location = New System.Drawing.Point(0, 41)
        Me.RB_PrentKashfHsab.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RB_PrentKashfHsab.Name = "RB_PrentKashfHsab"
        Me.RB_PrentKashfHsab.Size = New System.Drawing.Size(27, 33)
        Me.RB_PrentKashfHsab.TabIndex = 17
        Me.RB_PrentKashfHsab.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.MlkNoTx)
        Me.Panel7.Controls.Add(Me.AqrNoTx)
        Me.Panel7.Controls.Add(Me.AqrTypTx)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(18, 77)
        Me.Panel7.TabIndex = 4
        '
        'MlkNoTx
        '
        Me.MlkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MlkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KaymaKashfhsabBindingSource, "MalekIDK", True))
        Me.MlkNoTx.Enabled = False
        Me.MlkNoTx.Font = New System.Drawing.Font("Arial", 1.0!)
        Me.MlkNoTx.Location = New System.Drawing.Point(164, 3)
        Me.MlkNoTx.Name = "MlkNoTx"
        Me.MlkNoTx.Size = New System.Drawing.Size(0, 2)
        Me.MlkNoTx.TabIndex = 2
        '
        'KaymaKashfhsabBindingSource
        '
        Me.KaymaKashfhsabBindingSource.DataMember = "GetMalekEntry"
        Me.KaymaKashfhsabBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AqrNoTx
        '
        Me.AqrNoTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqrNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetAqarTypeBindingSource, "AqarCode", True))
        Me.AqrNoTx.Enabled = False
        Me.AqrNoTx.Font = New System.Drawing.Font("Arial", 1.0!)
        Me.AqrNoTx.Location = New System.Drawing.Point(164, 3)
        Me.AqrNoTx.Name = "AqrNoTx"
        Me.AqrNoTx.Size = New System.Drawing.Size(0, 2)
        Me.AqrNoTx.TabIndex = 1
        '
        'GetAqarTypeBindingSource
        '
        Me.GetAqarTypeBindingSource.DataMember = "GetAqarTypE"
        Me.GetAqarTypeBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'AqrTypTx
        '
        Me.AqrTypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqrTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetAqarTypeBindingSource, "AqarTypeID", True))
        Me.AqrTypTx.Enabled = False
        Me.AqrTypTx.Font = New System.Drawing.Font("Arial", 1.0!)
        Me.AqrTypTx.Location = New System.Drawing.Point(164, 3)
        Me.AqrTypTx.Name = "AqrTypTx"
        Me.AqrTypTx.Size = New System.Drawing.Size(0, 2)
        Me.AqrTypTx.TabIndex = 0
        '
        'Panl1
        '
        Me.Panl1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panl1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panl1.Controls.Add(Me.Lab1)
        Me.Panl1.Controls.Add(Me.GBoxDofat)
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(678, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(273, 77)
        Me.Panl1.TabIndex = 22
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.DfatMn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DfatTo, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(179, 29)
        Me.TableLayoutPanel2.TabIndex = 16
        '
        'DfatMn
        '
        Me.DfatMn.CustomFormat = "dd-MM-yyyy"
        Me.DfatMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DfatMn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DfatMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DfatMn.Location = New System.Drawing.Point(94, 3)
        Me.DfatMn.Name = "DfatMn"
        Me.DfatMn.RightToLeftLayout = True
        Me.DfatMn.Size = New System.Drawing.Size(56, 21)
        Me.DfatMn.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(156, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 29)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "من"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(68, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "الى"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DfatTo
        '
        Me.DfatTo.CustomFormat = "dd-MM-yyyy"
        Me.DfatTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DfatTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DfatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DfatTo.Location = New System.Drawing.Point(3, 3)
        Me.DfatTo.Name = "DfatTo"
        Me.DfatTo.RightToLeftLayout = True
        Me.DfatTo.Size = New System.Drawing.Size(59, 21)
        Me.DfatTo.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.RB_PrentDofat, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB_BahsDofat, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB_ArdDofat, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(179, 32)
        Me.TableLayoutPanel1.TabIndex = 15
        '
        'RB_PrentDofat
        '
        Me.RB_PrentDofat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_PrentDofat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrentDofat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrentDofat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrentDofat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrentDofat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_PrentDofat.Image = Global.ZenmeRix.My.Resources.Resources.Print_none
        Me.RB_PrentDofat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_PrentDofat.Location = New System.Drawing.Point(3, 3)
        Me.RB_PrentDofat.Name = "RB_PrentDofat"
        Me.RB_PrentDofat.Size = New System.Drawing.Size(55, 26)
        Me.RB_PrentDofat.TabIndex = 7
        Me.RB_PrentDofat.Text = "طباعة"
        Me.RB_PrentDofat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_PrentDofat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_PrentDofat.UseVisualStyleBackColor = True
        '
        'RB_BahsDofat
        '
        Me.RB_BahsDofat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_BahsDofat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_BahsDofat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_BahsDofat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_BahsDofat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_BahsDofat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_BahsDofat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_BahsDofat.Location = New System.Drawing.Point(64, 3)
        Me.RB_BahsDofat.Name = "RB_BahsDofat"
        Me.RB_BahsDofat.Size = New System.Drawing.Size(53, 26)
        Me.RB_BahsDofat.TabIndex = 6
        Me.RB_BahsDofat.Text = "بحث"
        Me.RB_BahsDofat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_BahsDofat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_BahsDofat.UseVisualStyleBackColor = True
        '
        'RB_ArdDofat
        '
        Me.RB_ArdDofat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_ArdDofat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdDofat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdDofat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdDofat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdDofat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_ArdDofat.Image = Global.ZenmeRix.My.Resources.Resources.Open2_subi
        Me.RB_ArdDofat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_ArdDofat.Location = New System.Drawing.Point(123, 3)
        Me.RB_ArdDofat.Name = "RB_ArdDofat"
        Me.RB_ArdDofat.Size = New System.Drawing.Size(53, 26)
        Me.RB_ArdDofat.TabIndex = 5
        Me.RB_ArdDofat.Text = "عرض"
        Me.RB_ArdDofat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_ArdDofat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdDofat.UseVisualStyleBackColor = True
        '
        'Lab1
        '
        Me.Lab1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab1.Location = New System.Drawing.Point(0, 61)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(179, 16)
        Me.Lab1.TabIndex = 13
        Me.Lab1.Text = "التاريخ"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBoxDofat
        '
        Me.GBoxDofat.Controls.Add(Me.EndDofa)
        Me.GBoxDofat.Controls.Add(Me.StartDofa)
        Me.GBoxDofat.Dock = System.Windows.Forms.DockStyle.Right
        Me.GBoxDofat.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GBoxDofat.Location = New System.Drawing.Point(179, 0)
        Me.GBoxDofat.Name = "GBoxDofat"
        Me.GBoxDofat.Padding = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.GBoxDofat.Size = New System.Drawing.Size(94, 77)
        Me.GBoxDofat.TabIndex = 14
        Me.GBoxDofat.TabStop = False
        Me.GBoxDofat.Text = "نوع الدفعة"
        '
        'EndDofa
        '
        Me.EndDofa.AutoSize = True
        Me.EndDofa.Dock = System.Windows.Forms.DockStyle.Top
        Me.EndDofa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EndDofa.Location = New System.Drawing.Point(3, 45)
        Me.EndDofa.Name = "EndDofa"
        Me.EndDofa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndDofa.Size = New System.Drawing.Size(88, 22)
        Me.EndDofa.TabIndex = 1
        Me.EndDofa.Text = "عند الانتهاء"
        Me.EndDofa.UseVisualStyleBackColor = True
        '
        'StartDofa
        '
        Me.StartDofa.AutoSize = True
        Me.StartDofa.Checked = True
        Me.StartDofa.Dock = System.Windows.Forms.DockStyle.Top
        Me.StartDofa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.StartDofa.Location = New System.Drawing.Point(3, 23)
        Me.StartDofa.Name = "StartDofa"
        Me.StartDofa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartDofa.Size = New System.Drawing.Size(88, 22)
        Me.StartDofa.TabIndex = 2
        Me.StartDofa.TabStop = True
        Me.StartDofa.Text = "اول المدة"
        Me.StartDofa.UseVisualStyleBackColor = True
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(668, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(4, 77)
        Me.Spl2.TabIndex = 15
        '
        'Panl3
        '
        Me.Panl3.Controls.Add(Me.TablAqar)
        Me.Panl3.Controls.Add(Me.Label4)
        Me.Panl3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panl3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panl3.Controls.Add(Me.GBoxKashfHsab)
        Me.Panl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl3.Location = New System.Drawing.Point(380, 3)
        Me.Panl3.Name = "Panl3"
        Me.Panl3.Size = New System.Drawing.Size(282, 77)
        Me.Panl3.TabIndex = 20
        '
        'TablAqar
        '
        Me.TablAqar.ColumnCount = 2
        Me.TablAqar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.33333!))
        Me.TablAqar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 76.66666!))
        Me.TablAqar.Controls.Add(Me.Label8, 0, 0)
        Me.TablAqar.Controls.Add(Me.Panel9, 1, 0)
        Me.TablAqar.Dock = System.Windows.Forms.DockStyle.Top
        Me.TablAqar.Location = New System.Drawing.Point(0, 45)
        Me.TablAqar.Margin = New System.Windows.Forms.Padding(0)
        Me.TablAqar.Name = "TablAqar"
        Me.TablAqar.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.TablAqar.RowCount = 1
        Me.TablAqar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TablAqar.Size = New System.Drawing.Size(210, 22)
        Me.TablAqar.TabIndex = 18
        Me.TablAqar.Visible = False
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(164, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 21)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "العقار"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.CBAqarID)
        Me.Panel9.Controls.Add(Me.Ch_Box)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 2)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(161, 20)
        Me.Panel9.TabIndex = 12
        '
        'CBAqarID
        '
        Me.CBAqarID.BackColor = System.Drawing.Color.SkyBlue
        Me.CBAqarID.DataSource = Me.GetAqarTypeBindingSource
        Me.CBAqarID.DisplayMember = "AqarID"
        Me.CBAqarID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBAqarID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBAqarID.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBAqarID.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBAqarID.FormattingEnabled = True
        Me.CBAqarID.Location = New System.Drawing.Point(49, 0)
        Me.CBAqarID.Margin = New System.Windows.Forms.Padding(1)
        Me.CBAqarID.Name = "CBAqarID"
        Me.CBAqarID.Size = New System.Drawing.Size(112, 24)
        Me.CBAqarID.TabIndex = 14
        Me.CBAqarID.ValueMember = "AqarTypeID"
        '
        'Ch_Box
        '
        Me.Ch_Box.AutoSize = True
        Me.Ch_Box.Checked = True
        Me.Ch_Box.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch_Box.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ch_Box.Location = New System.Drawing.Point(0, 0)
        Me.Ch_Box.Name = "Ch_Box"
        Me.Ch_Box.Size = New System.Drawing.Size(49, 20)
        Me.Ch_Box.TabIndex = 15
        Me.Ch_Box.Text = "الكل"
        Me.Ch_Box.UseVisualStyleBackColor = True
        Me.Ch_Box.Visible = False
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(0, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "كشف حساب"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.25581!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 76.74419!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 23)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(210, 22)
        Me.TableLayoutPanel3.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(165, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 22)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "المالك"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.CBMalkIDK)
        Me.Panel8.Controls.Add(Me.Button1)
        Me.Panel8.Controls.Add(Me.TypTx)
        Me.Panel8.Controls.Add(Me.AqarIdMultiLb)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 2)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(162, 20)
        Me.Panel8.TabIndex = 12
        '
        'CBMalkIDK
        '
        Me.CBMalkIDK.BackColor = System.Drawing.Color.SkyBlue
        Me.CBMalkIDK.DataSource = Me.KaymaKashfhsabBindingSource
        Me.CBMalkIDK.DisplayMember = "MalekIDK"
        Me.CBMalkIDK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBMalkIDK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMalkIDK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBMalkIDK.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBMalkIDK.FormattingEnabled = True
        Me.CBMalkIDK.Location = New System.Drawing.Point(18, 0)
        Me.CBMalkIDK.Margin = New System.Windows.Forms.Padding(1)
        Me.CBMalkIDK.Name = "CBMalkIDK"
        Me.CBMalkIDK.Size = New System.Drawing.Size(144, 24)
        Me.CBMalkIDK.TabIndex = 12
        Me.CBMalkIDK.ValueMember = "MalekID"
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = Global.ZenmeRix.My.Resources.Resources.Add_subi
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(18, 20)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetAqarTypeBindingSource, "AqarTypeID", True))
        Me.TypTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(2, 4)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(11, 10)
        Me.TypTx.TabIndex = 15
        '
        'AqarIdMultiLb
        '
        Me.AqarIdMultiLb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetAqarTypeBindingSource, "MultiAqar", True))
        Me.AqarIdMultiLb.Font = New System.Drawing.Font("Arial", 4.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AqarIdMultiLb.ForeColor = System.Drawing.Color.Black
        Me.AqarIdMultiLb.Location = New System.Drawing.Point(26, 5)
        Me.AqarIdMultiLb.Name = "AqarIdMultiLb"
        Me.AqarIdMultiLb.Size = New System.Drawing.Size(10, 10)
        Me.AqarIdMultiLb.TabIndex = 16
        Me.AqarIdMultiLb.Text = "K"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.KashfHMn, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.KashfHTo, 3, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(210, 23)
        Me.TableLayoutPanel4.TabIndex = 17
        '
        'KashfHMn
        '
        Me.KashfHMn.CustomFormat = "dd-MM-yyyy"
        Me.KashfHMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KashfHMn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KashfHMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KashfHMn.Location = New System.Drawing.Point(108, 3)
        Me.KashfHMn.Name = "KashfHMn"
        Me.KashfHMn.RightToLeftLayout = True
        Me.KashfHMn.Size = New System.Drawing.Size(73, 21)
        Me.KashfHMn.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(187, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "من"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(82, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "الى"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KashfHTo
        '
        Me.KashfHTo.CustomFormat = "dd-MM-yyyy"
        Me.KashfHTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KashfHTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KashfHTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KashfHTo.Location = New System.Drawing.Point(0, 3)
        Me.KashfHTo.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.KashfHTo.Name = "KashfHTo"
        Me.KashfHTo.RightToLeftLayout = True
        Me.KashfHTo.Size = New System.Drawing.Size(79, 21)
        Me.KashfHTo.TabIndex = 11
        '
        'GBoxKashfHsab
        '
        Me.GBoxKashfHsab.Controls.Add(Me.RB_KH_Mstagren)
        Me.GBoxKashfHsab.Controls.Add(Me.RB_KH_Malak)
        Me.GBoxKashfHsab.Dock = System.Windows.Forms.DockStyle.Right
        Me.GBoxKashfHsab.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GBoxKashfHsab.Location = New System.Drawing.Point(210, 0)
        Me.GBoxKashfHsab.Name = "GBoxKashfHsab"
        Me.GBoxKashfHsab.Padding = New System.Windows.Forms.Padding(5, 3, 3, 3)
        Me.GBoxKashfHsab.Size = New System.Drawing.Size(72, 77)
        Me.GBoxKashfHsab.TabIndex = 15
        Me.GBoxKashfHsab.TabStop = False
        Me.GBoxKashfHsab.Text = "بحث حسب"
        '
        'RB_KH_Mstagren
        '
        Me.RB_KH_Mstagren.AutoSize = True
        Me.RB_KH_Mstagren.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_KH_Mstagren.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_KH_Mstagren.Location = New System.Drawing.Point(5, 40)
        Me.RB_KH_Mstagren.Name = "RB_KH_Mstagren"
        Me.RB_KH_Mstagren.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_KH_Mstagren.Size = New System.Drawing.Size(64, 22)
        Me.RB_KH_Mstagren.TabIndex = 9
        Me.RB_KH_Mstagren.Text = "المستاجر"
        Me.RB_KH_Mstagren.UseVisualStyleBackColor = True
        '
        'RB_KH_Malak
        '
        Me.RB_KH_Malak.AutoSize = True
        Me.RB_KH_Malak.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_KH_Malak.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_KH_Malak.Location = New System.Drawing.Point(5, 18)
        Me.RB_KH_Malak.Name = "RB_KH_Malak"
        Me.RB_KH_Malak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_KH_Malak.Size = New System.Drawing.Size(64, 22)
        Me.RB_KH_Malak.TabIndex = 8
        Me.RB_KH_Malak.Text = "المالك"
        Me.RB_KH_Malak.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(163, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(174, 77)
        Me.Panel2.TabIndex = 24
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.46358!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.53642!))
        Me.TableLayoutPanel6.Controls.Add(Me.AqarTypCb, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel10, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(174, 57)
        Me.TableLayoutPanel6.TabIndex = 15
        '
        'AqarTypCb
        '
        Me.AqarTypCb.BackColor = System.Drawing.Color.SkyBlue
        Me.AqarTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarTypCb.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AqarTypCb.FormattingEnabled = True
        Me.AqarTypCb.ItemHeight = 16
        Me.AqarTypCb.Items.AddRange(New Object() {"شقة", "دكان", "ارض", "عمارة", "فلاه", "بيت", "مخزن", "ساحة", "عزبة", "حديقة", "مصنع", "مسبح", "استراحة"})
        Me.AqarTypCb.Location = New System.Drawing.Point(3, 31)
        Me.AqarTypCb.Name = "AqarTypCb"
        Me.AqarTypCb.Size = New System.Drawing.Size(115, 24)
        Me.AqarTypCb.TabIndex = 149
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(124, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 28)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "رقم المالك"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(124, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 29)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "نوع العقار"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.MalkIDTx, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(121, 28)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = Global.ZenmeRix.My.Resources.Resources.Add_subi
        Me.Button2.Location = New System.Drawing.Point(3, 4)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(19, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MalkIDTx
        '
        Me.MalkIDTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MalkIDTx.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(25, 3)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(96, 24)
        Me.MalkIDTx.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.MonthiaCb, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 57)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(174, 20)
        Me.TableLayoutPanel9.TabIndex = 14
        '
        'MonthiaCb
        '
        Me.MonthiaCb.AutoSize = True
        Me.MonthiaCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonthiaCb.Location = New System.Drawing.Point(0, 0)
        Me.MonthiaCb.Margin = New System.Windows.Forms.Padding(0)
        Me.MonthiaCb.Name = "MonthiaCb"
        Me.MonthiaCb.Size = New System.Drawing.Size(60, 20)
        Me.MonthiaCb.TabIndex = 2
        Me.MonthiaCb.Text = "غير شهرية"
        Me.MonthiaCb.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(60, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "الاسم العقار"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(343, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(4, 77)
        Me.Panel4.TabIndex = 26
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(24, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(99, 83)
        Me.Panel5.TabIndex = 27
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Button3, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.RB_AqwdMlgah, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(99, 83)
        Me.TableLayoutPanel8.TabIndex = 25
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 44)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 36)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "الغاء المدخلات"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RB_AqwdMlgah
        '
        Me.RB_AqwdMlgah.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_AqwdMlgah.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_AqwdMlgah.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_AqwdMlgah.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_AqwdMlgah.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_AqwdMlgah.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_AqwdMlgah.Location = New System.Drawing.Point(0, 3)
        Me.RB_AqwdMlgah.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RB_AqwdMlgah.Name = "RB_AqwdMlgah"
        Me.RB_AqwdMlgah.Size = New System.Drawing.Size(99, 35)
        Me.RB_AqwdMlgah.TabIndex = 23
        Me.RB_AqwdMlgah.Text = "اوامر التجديد"
        Me.RB_AqwdMlgah.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_AqwdMlgah.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(126, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(4, 77)
        Me.Panel6.TabIndex = 28
        '
        'GetUpdateSumMylakBindingSource
        '
        Me.GetUpdateSumMylakBindingSource.DataMember = "GetMalekEntry"
        Me.GetUpdateSumMylakBindingSource.DataSource = Me.ZenmeRixDataSet1
        '
        'ZenmeRixDataSet1
        '
        Me.ZenmeRixDataSet1.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.LastNo2TableAdapter2
        Me.OleDbDataAdapter1.InsertCommand = Me.GetAqarDyehTableAdapter
        Me.OleDbDataAdapter1.SelectCommand = Me.GetSQLTbetTableAdapter
        Me.OleDbDataAdapter1.UpdateCommand = Me.LastNumTableAdapter
        '
        'GetShahrTableAdapter
        '
        Me.GetShahrTableAdapter.DeleteCommand = Me.GetAqarTypeTableAdapter
        Me.GetShahrTableAdapter.InsertCommand = Me.GetMalekTableAdapter
        Me.GetShahrTableAdapter.SelectCommand = Me.GetDalelFromSrfTableAdapter
        Me.GetShahrTableAdapter.UpdateCommand = Me.LastNo2TableAdapter
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.GetInMalCommand
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbCommand1
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbCommand3
        '
        'GetKashfHsabEntryBindingSource
        '
        Me.GetKashfHsabEntryBindingSource.DataMember = "GetKashfHsabEntry"
        Me.GetKashfHsabEntryBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'BCMStrip
        '
        Me.BCMStrip.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BCMStrip.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.BCMStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BCMStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BStatMent, Me.BStatMentAmel, Me.BStatMentMalk, Me.ToolStripSeparator1, Me.itemCancl})
        Me.BCMStrip.Name = "CMStrip"
        Me.BCMStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BCMStrip.ShowCheckMargin = True
        Me.BCMStrip.ShowImageMargin = False
        Me.BCMStrip.Size = New System.Drawing.Size(181, 106)
        '
        'BStatMent
        '
        Me.BStatMent.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BStatMent.ForeColor = System.Drawing.Color.White
        Me.BStatMent.Name = "BStatMent"
        Me.BStatMent.Size = New System.Drawing.Size(180, 24)
        Me.BStatMent.Text = "كشف حساب"
        '
        'BStatMentAmel
        '
        Me.BStatMentAmel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BStatMentAmel.ForeColor = System.Drawing.Color.White
        Me.BStatMentAmel.Name = "BStatMentAmel"
        Me.BStatMentAmel.Size = New System.Drawing.Size(180, 24)
        Me.BStatMentAmel.Text = "كشف حساب الساكن"
        '
        'BStatMentMalk
        '
        Me.BStatMentMalk.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BStatMentMalk.ForeColor = System.Drawing.Color.White
        Me.BStatMentMalk.Name = "BStatMentMalk"
        Me.BStatMentMalk.Size = New System.Drawing.Size(180, 24)
        Me.BStatMentMalk.Text = "كشف حساب المالك"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'itemCancl
        '
        Me.itemCancl.BackColor = System.Drawing.SystemColors.HotTrack
        Me.itemCancl.ForeColor = System.Drawing.Color.White
        Me.itemCancl.Name = "itemCancl"
        Me.itemCancl.Size = New System.Drawing.Size(180, 24)
        Me.itemCancl.Text = "الغاء"
        '
        'MAWCStrip
        '
        Me.MAWCStrip.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MAWCStrip.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.MAWCStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MAWCStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BStatMentBalnc, Me.BStatMentDiatls, Me.ToolStripSeparator2, Me.ToolStripMenuItem4})
        Me.MAWCStrip.Name = "CMStrip"
        Me.MAWCStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MAWCStrip.ShowCheckMargin = True
        Me.MAWCStrip.ShowImageMargin = False
        Me.MAWCStrip.Size = New System.Drawing.Size(202, 82)
        '
        'BStatMentBalnc
        '
        Me.BStatMentBalnc.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BStatMentBalnc.ForeColor = System.Drawing.Color.White
        Me.BStatMentBalnc.Name = "BStatMentBalnc"
        Me.BStatMentBalnc.Size = New System.Drawing.Size(201, 24)
        Me.BStatMentBalnc.Text = "كشف ميزانية"
        '
        'BStatMentDiatls
        '
        Me.BStatMentDiatls.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BStatMentDiatls.ForeColor = System.Drawing.Color.White
        Me.BStatMentDiatls.Name = "BStatMentDiatls"
        Me.BStatMentDiatls.Size = New System.Drawing.Size(201, 24)
        Me.BStatMentDiatls.Text = "كشف تفصيلى"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(201, 24)
        Me.ToolStripMenuItem4.Text = "الغاء"
        '
        'MnThsel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnThsel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.KaymaKashfhsabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetAqarTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panl1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GBoxDofat.ResumeLayout(False)
        Me.GBoxDofat.PerformLayout()
        Me.Panl3.ResumeLayout(False)
        Me.TablAqar.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GBoxKashfHsab.ResumeLayout(False)
        Me.GBoxKashfHsab.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        CType(Me.GetUpdateSumMylakBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetKashfHsabEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BCMStrip.ResumeLayout(False)
        Me.MAWCStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
