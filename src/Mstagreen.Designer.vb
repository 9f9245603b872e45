<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mstagreen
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SndSum = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SndCont = New System.Windows.Forms.TextBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.EmilCustTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SndTitl = New System.Windows.Forms.Label()
        Me.SndDGV = New System.Windows.Forms.DataGridView()
        Me.CMStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TView = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSms = New System.Windows.Forms.ToolStripMenuItem()
        Me.TWa = New System.Windows.Forms.ToolStripMenuItem()
        Me.TEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.TDial = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BCancl = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeltRec = New System.Windows.Forms.ToolStripMenuItem()
        Me.Smss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Emil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AkdNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgarTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgarTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMStrip.SuspendLayout()
        Me.CMStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Dofat"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = "AmelNo"
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbSelectCommand1
        '
        '
        'OleDbInsertCommand1
        '
        '
        'OleDbUpdateCommand1
        '
        '
        'OleDbDeleteCommand1
        '
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SndDGV, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1134, 558)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SndSum)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.SndCont)
        Me.Panel1.Controls.Add(Me.MobilTx)
        Me.Panel1.Controls.Add(Me.EmilCustTx)
        Me.Panel1.Location = New System.Drawing.Point(92, 529)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1039, 25)
        Me.Panel1.TabIndex = 145
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(328, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "المجموع :"
        '
        'SndSum
        '
        Me.SndSum.BackColor = System.Drawing.Color.White
        Me.SndSum.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndSum.Location = New System.Drawing.Point(152, 0)
        Me.SndSum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndSum.MaxLength = 12
        Me.SndSum.Name = "SndSum"
        Me.SndSum.Size = New System.Drawing.Size(170, 24)
        Me.SndSum.TabIndex = 141
        Me.SndSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(881, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 20)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "العدد      :"
        '
        'SndCont
        '
        Me.SndCont.BackColor = System.Drawing.Color.White
        Me.SndCont.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndCont.Location = New System.Drawing.Point(736, 0)
        Me.SndCont.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndCont.MaxLength = 12
        Me.SndCont.Name = "SndCont"
        Me.SndCont.Size = New System.Drawing.Size(140, 24)
        Me.SndCont.TabIndex = 139
        Me.SndCont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MobilTx
        '
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mobil", True))
        Me.MobilTx.Font = New System.Drawing.Font("dex_icon", 5.0!)
        Me.MobilTx.Location = New System.Drawing.Point(174, 7)
        Me.MobilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.ReadOnly = True
        Me.MobilTx.Size = New System.Drawing.Size(17, 15)
        Me.MobilTx.TabIndex = 143
        '
        'EmilCustTx
        '
        Me.EmilCustTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "EmilCust", True))
        Me.EmilCustTx.Font = New System.Drawing.Font("dex_icon", 5.0!)
        Me.EmilCustTx.Location = New System.Drawing.Point(174, 5)
        Me.EmilCustTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmilCustTx.Name = "EmilCustTx"
        Me.EmilCustTx.ReadOnly = True
        Me.EmilCustTx.Size = New System.Drawing.Size(17, 15)
        Me.EmilCustTx.TabIndex = 144
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SndTitl)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1128, 25)
        Me.Panel2.TabIndex = 4
        '
        'SndTitl
        '
        Me.SndTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndTitl.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.SndTitl.Location = New System.Drawing.Point(0, 0)
        Me.SndTitl.Name = "SndTitl"
        Me.SndTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndTitl.Size = New System.Drawing.Size(1128, 25)
        Me.SndTitl.TabIndex = 1
        Me.SndTitl.Text = "ترحيل عقود إيجار الشقق"
        Me.SndTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndDGV
        '
        Me.SndDGV.AllowUserToAddRows = False
        Me.SndDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = WinBCol
        Me.SndDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SndDGV.AutoGenerateColumns = False
        Me.SndDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SndDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SndDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SndDGV.ColumnHeadersHeight = 30
        Me.SndDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Smss, Me.Emil, Me.AmelNo, Me.AmelNamA, Me.MalkNamA, Me.AqarNamA, Me.AkdNo, Me.PricEgar, Me.StartEgarTx, Me.EndEgarTx, Me.StartEgar, Me.EndEgar, Me.DofatID})
        Me.SndDGV.DataSource = Me.FormBS
        Me.SndDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndDGV.Location = New System.Drawing.Point(0, 33)
        Me.SndDGV.Margin = New System.Windows.Forms.Padding(0)
        Me.SndDGV.Name = "SndDGV"
        Me.SndDGV.ReadOnly = True
        Me.SndDGV.RowHeadersWidth = 30
        Me.SndDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SndDGV.Size = New System.Drawing.Size(1134, 492)
        Me.SndDGV.TabIndex = 5
        '
        'CMStrip
        '
        Me.CMStrip.BackColor = NavBCol
        Me.CMStrip.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.CMStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TView, Me.TSms, Me.TWa, Me.TEmail, Me.TDial, Me.ToolStripMenuItem1, Me.BCancl})
        Me.CMStrip.Name = "CMStrip"
        Me.CMStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMStrip.Size = New System.Drawing.Size(144, 154)
        '
        'TView
        '
        Me.TView.ForeColor = NavFCol
        Me.TView.Name = "TView"
        Me.TView.Size = New System.Drawing.Size(143, 24)
        Me.TView.Text = "عرض تفاصيل"
        '
        'TSms
        '
        Me.TSms.ForeColor = NavFCol
        Me.TSms.Image = Global.ZenmeRix.My.Resources.SMS
        Me.TSms.Name = "TSms"
        Me.TSms.Size = New System.Drawing.Size(143, 24)
        Me.TSms.Text = "رسالة هاتف"
        '
        'TWa
        '
        Me.TWa.ForeColor = NavFCol
        Me.TWa.Image = Global.ZenmeRix.My.Resources.Wa
        Me.TWa.Name = "TWa"
        Me.TWa.Size = New System.Drawing.Size(143, 24)
        Me.TWa.Text = "رسالة واتس أب"
        '
        'TEmail
        '
        Me.TEmail.ForeColor = NavFCol
        Me.TEmail.Image = Global.ZenmeRix.My.Resources.User
        Me.TEmail.Name = "TEmail"
        Me.TEmail.Size = New System.Drawing.Size(143, 24)
        Me.TEmail.Text = "رسالة بريد إلكتروني"
        '
        'TDial
        '
        Me.TDial.ForeColor = NavFCol
        Me.TDial.Image = Global.ZenmeRix.My.Resources.Dial
        Me.TDial.Name = "TDial"
        Me.TDial.Size = New System.Drawing.Size(143, 24)
        Me.TDial.Text = "إتصال"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(140, 6)
        '
        'BCancl
        '
        Me.BCancl.ForeColor = NavFCol
        Me.BCancl.Name = "BCancl"
        Me.BCancl.Size = New System.Drawing.Size(143, 24)
        Me.BCancl.Text = "إلغاء"
        '
        'CMStrip2
        '
        Me.CMStrip2.BackColor = NavBCol
        Me.CMStrip2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.CMStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeltRec})
        Me.CMStrip2.Name = "CMStrip"
        Me.CMStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMStrip2.Size = New System.Drawing.Size(102, 28)
        '
        'DeltRec
        '
        Me.DeltRec.ForeColor = NavFCol
        Me.DeltRec.Image = Global.ZenmeRix.My.Resources.Trash
        Me.DeltRec.Name = "DeltRec"
        Me.DeltRec.Size = New System.Drawing.Size(101, 24)
        Me.DeltRec.Text = "حذف العقد"
        '
        'Smss
        '
        Me.Smss.DataPropertyName = "Smss"
        Me.Smss.HeaderText = "SMS"
        Me.Smss.Name = "Smss"
        Me.Smss.ReadOnly = True
        Me.Smss.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Smss.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Smss.Width = 40
        '
        'Emil
        '
        Me.Emil.DataPropertyName = "Emil"
        Me.Emil.HeaderText = "إيميل"
        Me.Emil.Name = "Emil"
        Me.Emil.ReadOnly = True
        Me.Emil.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Emil.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Emil.Width = 45
        '
        'AmelNo
        '
        Me.AmelNo.DataPropertyName = "AmelNo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AmelNo.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmelNo.HeaderText = "رقم العميل"
        Me.AmelNo.Name = "AmelNo"
        Me.AmelNo.ReadOnly = True
        '
        'AmelNamA
        '
        Me.AmelNamA.DataPropertyName = "AmelNamA"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmelNamA.DefaultCellStyle = DataGridViewCellStyle4
        Me.AmelNamA.HeaderText = "إسم المستأجر"
        Me.AmelNamA.Name = "AmelNamA"
        Me.AmelNamA.ReadOnly = True
        Me.AmelNamA.Width = 200
        '
        'MalkNamA
        '
        Me.MalkNamA.DataPropertyName = "MalkNamA"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamA.DefaultCellStyle = DataGridViewCellStyle5
        Me.MalkNamA.HeaderText = "إسم المالك"
        Me.MalkNamA.Name = "MalkNamA"
        Me.MalkNamA.ReadOnly = True
        Me.MalkNamA.Visible = False
        Me.MalkNamA.Width = 200
        '
        'AqarNamA
        '
        Me.AqarNamA.DataPropertyName = "AqarNamA"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamA.DefaultCellStyle = DataGridViewCellStyle6
        Me.AqarNamA.HeaderText = "إسم العقار"
        Me.AqarNamA.Name = "AqarNamA"
        Me.AqarNamA.ReadOnly = True
        Me.AqarNamA.Width = 200
        '
        'AkdNo
        '
        Me.AkdNo.DataPropertyName = "AkdNo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AkdNo.DefaultCellStyle = DataGridViewCellStyle7
        Me.AkdNo.HeaderText = "رقم الفاتورة"
        Me.AkdNo.Name = "AkdNo"
        Me.AkdNo.ReadOnly = True
        Me.AkdNo.Width = 80
        '
        'PricEgar
        '
        Me.PricEgar.DataPropertyName = "PricEgar"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "c2"
        DataGridViewCellStyle8.NullValue = "0ر.س"
        Me.PricEgar.DefaultCellStyle = DataGridViewCellStyle8
        Me.PricEgar.HeaderText = "مبلغ الفاتورة"
        Me.PricEgar.Name = "PricEgar"
        Me.PricEgar.ReadOnly = True
        Me.PricEgar.Width = 120
        '
        'StartEgarTx
        '
        Me.StartEgarTx.DataPropertyName = "StartEgarTx"
        Me.StartEgarTx.HeaderText = "من تاريخ"
        Me.StartEgarTx.Name = "StartEgarTx"
        Me.StartEgarTx.ReadOnly = True
        '
        'EndEgarTx
        '
        Me.EndEgarTx.DataPropertyName = "EndEgarTx"
        Me.EndEgarTx.HeaderText = "إلى تاريخ"
        Me.EndEgarTx.Name = "EndEgarTx"
        Me.EndEgarTx.ReadOnly = True
        '
        'StartEgar
        '
        Me.StartEgar.DataPropertyName = "StartEgar"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = DateFmt
        Me.StartEgar.DefaultCellStyle = DataGridViewCellStyle9
        Me.StartEgar.HeaderText = "من تاريخ"
        Me.StartEgar.MinimumWidth = 2
        Me.StartEgar.Name = "StartEgar"
        Me.StartEgar.ReadOnly = True
        Me.StartEgar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StartEgar.Width = 2
        '
        'EndEgar
        '
        Me.EndEgar.DataPropertyName = "EndEgar"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = DateFmt
        DataGridViewCellStyle10.NullValue = Nothing
        Me.EndEgar.DefaultCellStyle = DataGridViewCellStyle10
        Me.EndEgar.HeaderText = "إلى تاريخ"
        Me.EndEgar.MinimumWidth = 2
        Me.EndEgar.Name = "EndEgar"
        Me.EndEgar.ReadOnly = True
        Me.EndEgar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EndEgar.Width = 2
        '
        'DofatID
        '
        Me.DofatID.DataPropertyName = "DofatID"
        Me.DofatID.HeaderText = "DofatID"
        Me.DofatID.Name = "DofatID"
        Me.DofatID.ReadOnly = True
        Me.DofatID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatID.Visible = False
        Me.DofatID.Width = 5
        '
        'Mstagreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = WinBCol
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Mstagreen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1134, 558)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMStrip.ResumeLayout(False)
        Me.CMStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FormBS As BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents SndTitl As Label
    Friend WithEvents SndDGV As DataGridView
    Friend WithEvents AmelNamADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents SndSum As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents SndCont As TextBox
    Friend WithEvents CMStrip As ContextMenuStrip
    Friend WithEvents TSms As ToolStripMenuItem
    Friend WithEvents TEmail As ToolStripMenuItem
    Friend WithEvents TDial As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents BCancl As ToolStripMenuItem
    Friend WithEvents MobilTx As TextBox
    Friend WithEvents EmilCustTx As TextBox
    Friend WithEvents CMStrip2 As ContextMenuStrip
    Friend WithEvents DeltRec As ToolStripMenuItem
    Friend WithEvents TView As ToolStripMenuItem
    Friend WithEvents TWa As ToolStripMenuItem
    Friend WithEvents Smss As DataGridViewTextBoxColumn
    Friend WithEvents Emil As DataGridViewTextBoxColumn
    Friend WithEvents AmelNo As DataGridViewTextBoxColumn
    Friend WithEvents AmelNamA As DataGridViewTextBoxColumn
    Friend WithEvents MalkNamA As DataGridViewTextBoxColumn
    Friend WithEvents AqarNamA As DataGridViewTextBoxColumn
    Friend WithEvents AkdNo As DataGridViewTextBoxColumn
    Friend WithEvents PricEgar As DataGridViewTextBoxColumn
    Friend WithEvents StartEgarTx As DataGridViewTextBoxColumn
    Friend WithEvents EndEgarTx As DataGridViewTextBoxColumn
    Friend WithEvents StartEgar As DataGridViewTextBoxColumn
    Friend WithEvents EndEgar As DataGridViewTextBoxColumn
    Friend WithEvents DofatID As DataGridViewTextBoxColumn
End Class
