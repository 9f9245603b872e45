<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SndSerch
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.AmelNamL = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.MalkNamATx = New System.Windows.Forms.TextBox()
        Me.AmelNamATx = New System.Windows.Forms.TextBox()
        Me.Amel_Botn = New System.Windows.Forms.Button()
        Me.Malk_Botn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MoqablTX = New System.Windows.Forms.TextBox()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DatCB = New System.Windows.Forms.CheckBox()
        Me.DatTo = New System.Windows.Forms.DateTimePicker()
        Me.DatMen = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NoMenTx = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.KhdmaPanl = New System.Windows.Forms.Panel()
        Me.KhadmaTypCb = New System.Windows.Forms.ComboBox()
        Me.KhadmaTypBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.KhadmaDS = New ZenmeRix.ZenmeRixDataSet()
        Me.NoPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.NoLabel = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Botn_Bros1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EsharPanl = New System.Windows.Forms.Panel()
        Me.EsharTypCb = New System.Windows.Forms.ComboBox()
        Me.KhadmaTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.CMmore = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالآمرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Label5 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.KhdmaPanl.SuspendLayout()
        CType(Me.KhadmaTypBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KhadmaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NoPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.EsharPanl.SuspendLayout()
        Me.CMmore.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(368, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(82, 19)
        Label5.TabIndex = 145
        Label5.Text = "نــــوع العقــــد:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(368, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(81, 19)
        Label2.TabIndex = 147
        Label2.Text = "نـــوع الخـــدمة:"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.WindowText
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Cancel_Button.Image = Global.ZenmeRix.My.Resources.Resources.akwaryone
        Me.Cancel_Button.Location = New System.Drawing.Point(149, 5)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 39)
        Me.Cancel_Button.TabIndex = 14
        Me.Cancel_Button.Text = "&الغــــــــاء"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.WindowText
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.OK_Button.Image = Global.ZenmeRix.My.Resources.Resources.checked_2
        Me.OK_Button.Location = New System.Drawing.Point(253, 5)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(87, 39)
        Me.OK_Button.TabIndex = 13
        Me.OK_Button.Text = "بحـــــث"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'AmelNamL
        '
        Me.AmelNamL.AutoSize = True
        Me.AmelNamL.Location = New System.Drawing.Point(360, 11)
        Me.AmelNamL.Name = "AmelNamL"
        Me.AmelNamL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AmelNamL.Size = New System.Drawing.Size(82, 19)
        Me.AmelNamL.TabIndex = 5
        Me.AmelNamL.Text = "اســـــــم العميــل:"
        Me.AmelNamL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(360, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(79, 19)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "اســــم الأقــــار:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AqarNamATx
        '
        Me.AqarNamATx.BackColor = System.Drawing.Color.White
        Me.AqarNamATx.Location = New System.Drawing.Point(44, 73)
        Me.AqarNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATx.Multiline = True
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.Size = New System.Drawing.Size(316, 26)
        Me.AqarNamATx.TabIndex = 10
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BackColor = System.Drawing.Color.White
        Me.MalkNamATx.Location = New System.Drawing.Point(44, 40)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATx.Multiline = True
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.ReadOnly = True
        Me.MalkNamATx.Size = New System.Drawing.Size(316, 26)
        Me.MalkNamATx.TabIndex = 8
        '
        'AmelNamATx
        '
        Me.AmelNamATx.BackColor = System.Drawing.Color.White
        Me.AmelNamATx.Location = New System.Drawing.Point(44, 8)
        Me.AmelNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATx.Multiline = True
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.ReadOnly = True
        Me.AmelNamATx.Size = New System.Drawing.Size(316, 26)
        Me.AmelNamATx.TabIndex = 6
        '
        'Amel_Botn
        '
        Me.Amel_Botn.BackColor = System.Drawing.SystemColors.WindowText
        Me.Amel_Botn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Amel_Botn.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Amel_Botn.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Amel_Botn.Location = New System.Drawing.Point(9, 9)
        Me.Amel_Botn.Name = "Amel_Botn"
        Me.Amel_Botn.Size = New System.Drawing.Size(32, 26)
        Me.Amel_Botn.TabIndex = 7
        Me.Amel_Botn.UseVisualStyleBackColor = False
        '
        'Malk_Botn
        '
        Me.Malk_Botn.BackColor = System.Drawing.SystemColors.WindowText
        Me.Malk_Botn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Malk_Botn.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Malk_Botn.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Malk_Botn.Location = New System.Drawing.Point(9, 41)
        Me.Malk_Botn.Name = "Malk_Botn"
        Me.Malk_Botn.Size = New System.Drawing.Size(32, 26)
        Me.Malk_Botn.TabIndex = 9
        Me.Malk_Botn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(82, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "اســـــم المالـــــك:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(361, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(58, 19)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "المقــــابل:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MoqablTX
        '
        Me.MoqablTX.Location = New System.Drawing.Point(10, 5)
        Me.MoqablTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoqablTX.Multiline = True
        Me.MoqablTX.Name = "MoqablTX"
        Me.MoqablTX.Size = New System.Drawing.Size(351, 25)
        Me.MoqablTX.TabIndex = 12
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmelIDTx.Location = New System.Drawing.Point(20, 20)
        Me.AmelIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.ReadOnly = True
        Me.AmelIDTx.Size = New System.Drawing.Size(19, 10)
        Me.AmelIDTx.TabIndex = 145
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.Enabled = False
        Me.AqarIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AqarIDTx.Location = New System.Drawing.Point(20, 20)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.ReadOnly = True
        Me.AqarIDTx.Size = New System.Drawing.Size(19, 10)
        Me.AqarIDTx.TabIndex = 146
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MalkIDTx.Location = New System.Drawing.Point(20, 20)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.ReadOnly = True
        Me.MalkIDTx.Size = New System.Drawing.Size(19, 10)
        Me.MalkIDTx.TabIndex = 147
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.Enabled = False
        Me.TypTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypTx.Location = New System.Drawing.Point(20, 20)
        Me.TypTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.ReadOnly = True
        Me.TypTx.Size = New System.Drawing.Size(19, 10)
        Me.TypTx.TabIndex = 150
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(39, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 10)
        Me.Label9.TabIndex = 151
        '
        'DatCB
        '
        Me.DatCB.AutoSize = True
        Me.DatCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DatCB.Location = New System.Drawing.Point(380, 11)
        Me.DatCB.Name = "DatCB"
        Me.DatCB.Size = New System.Drawing.Size(70, 23)
        Me.DatCB.TabIndex = 3
        Me.DatCB.Text = "التاريخ"
        Me.DatCB.UseVisualStyleBackColor = True
        '
        'DatTo
        '
        Me.DatTo.CustomFormat = "dddd \ dd \ MMMM \ yyyy"
        Me.DatTo.Enabled = False
        Me.DatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatTo.Location = New System.Drawing.Point(10, 8)
        Me.DatTo.Name = "DatTo"
        Me.DatTo.RightToLeftLayout = True
        Me.DatTo.Size = New System.Drawing.Size(130, 26)
        Me.DatTo.TabIndex = 5
        '
        'DatMen
        '
        Me.DatMen.CustomFormat = "dddd \ dd \ MMMM \ yyyy"
        Me.DatMen.Enabled = False
        Me.DatMen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatMen.Location = New System.Drawing.Point(202, 8)
        Me.DatMen.Name = "DatMen"
        Me.DatMen.RightToLeftLayout = True
        Me.DatMen.Size = New System.Drawing.Size(134, 26)
        Me.DatMen.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(139, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 19)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "من يوم:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(336, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(35, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "الى:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoMenTx
        '
        Me.NoMenTx.Location = New System.Drawing.Point(143, 3)
        Me.NoMenTx.Multiline = True
        Me.NoMenTx.Name = "NoMenTx"
        Me.NoMenTx.Size = New System.Drawing.Size(134, 24)
        Me.NoMenTx.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(283, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(115, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "رقم الملف المتابع:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.KhdmaPanl, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.NoPanel, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.EsharPanl, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(469, 386)
        Me.TableLayoutPanel2.TabIndex = 155
        '
        'KhdmaPanl
        '
        Me.KhdmaPanl.Controls.Add(Me.KhadmaTypCb)
        Me.KhdmaPanl.Controls.Add(Label2)
        Me.KhdmaPanl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KhdmaPanl.Location = New System.Drawing.Point(3, 135)
        Me.KhdmaPanl.Name = "KhdmaPanl"
        Me.KhdmaPanl.Size = New System.Drawing.Size(463, 35)
        Me.KhdmaPanl.TabIndex = 6
        Me.KhdmaPanl.Visible = False
        '
        'KhadmaTypCb
        '
        Me.KhadmaTypCb.BackColor = System.Drawing.Color.White
        Me.KhadmaTypCb.DataSource = Me.KhadmaTypBS
        Me.KhadmaTypCb.DisplayMember = "ServNam"
        Me.KhadmaTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KhadmaTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KhadmaTypCb.FormattingEnabled = True
        Me.KhadmaTypCb.Location = New System.Drawing.Point(9, 4)
        Me.KhadmaTypCb.Name = "KhadmaTypCb"
        Me.KhadmaTypCb.Size = New System.Drawing.Size(354, 26)
        Me.KhadmaTypCb.TabIndex = 148
        Me.KhadmaTypCb.ValueMember = "ServNam"
        '
        'KhadmaTypBS
        '
        Me.KhadmaTypBS.AllowNew = True
        Me.KhadmaTypBS.DataMember = "Servc_Fil"
        Me.KhadmaTypBS.DataSource = Me.KhadmaDS
        Me.KhadmaTypBS.Sort = ""
        '
        'KhadmaDS
        '
        Me.KhadmaDS.DataSetName = "ZenmeRixDataSet"
        Me.KhadmaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NoPanel
        '
        Me.NoPanel.Controls.Add(Me.TableLayoutPanel1)
        Me.NoPanel.Controls.Add(Me.TypTx)
        Me.NoPanel.Controls.Add(Me.MalkIDTx)
        Me.NoPanel.Controls.Add(Me.AqarIDTx)
        Me.NoPanel.Controls.Add(Me.AmelIDTx)
        Me.NoPanel.Controls.Add(Me.Label9)
        Me.NoPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoPanel.Location = New System.Drawing.Point(3, 3)
        Me.NoPanel.Name = "NoPanel"
        Me.NoPanel.Size = New System.Drawing.Size(463, 35)
        Me.NoPanel.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.NoLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NoMenTx, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(463, 30)
        Me.TableLayoutPanel1.TabIndex = 159
        '
        'NoLabel
        '
        Me.NoLabel.AutoSize = True
        Me.NoLabel.Location = New System.Drawing.Point(398, 3)
        Me.NoLabel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.NoLabel.Name = "NoLabel"
        Me.NoLabel.Size = New System.Drawing.Size(62, 24)
        Me.NoLabel.TabIndex = 158
        Me.NoLabel.Text = "رقم الملف:"
        Me.NoLabel.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.DatCB)
        Me.Panel3.Controls.Add(Me.DatTo)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.DatMen)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(463, 44)
        Me.Panel3.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Botn_Bros1)
        Me.Panel1.Controls.Add(Me.AqarNamATx)
        Me.Panel1.Controls.Add(Me.AmelNamATx)
        Me.Panel1.Controls.Add(Me.Amel_Botn)
        Me.Panel1.Controls.Add(Me.Malk_Botn)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.AmelNamL)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 110)
        Me.Panel1.TabIndex = 2
        '
        'Botn_Bros1
        '
        Me.Botn_Bros1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Botn_Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Botn_Bros1.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros1.Location = New System.Drawing.Point(9, 73)
        Me.Botn_Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros1.Name = "Botn_Bros1"
        Me.Botn_Bros1.Size = New System.Drawing.Size(32, 27)
        Me.Botn_Bros1.TabIndex = 157
        Me.Botn_Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MoqablTX)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 292)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(463, 37)
        Me.Panel2.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Cancel_Button)
        Me.Panel4.Controls.Add(Me.OK_Button)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 335)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(463, 48)
        Me.Panel4.TabIndex = 4
        '
        'EsharPanl
        '
        Me.EsharPanl.Controls.Add(Me.EsharTypCb)
        Me.EsharPanl.Controls.Add(Label5)
        Me.EsharPanl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EsharPanl.Location = New System.Drawing.Point(3, 94)
        Me.EsharPanl.Name = "EsharPanl"
        Me.EsharPanl.Size = New System.Drawing.Size(463, 35)
        Me.EsharPanl.TabIndex = 5
        Me.EsharPanl.Visible = False
        '
        'EsharTypCb
        '
        Me.EsharTypCb.BackColor = System.Drawing.Color.White
        Me.EsharTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EsharTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EsharTypCb.FormattingEnabled = True
        Me.EsharTypCb.Items.AddRange(New Object() {"إيجار", "مقاولات", "عقود تجارية", "الكل"})
        Me.EsharTypCb.Location = New System.Drawing.Point(9, 4)
        Me.EsharTypCb.Name = "EsharTypCb"
        Me.EsharTypCb.Size = New System.Drawing.Size(355, 26)
        Me.EsharTypCb.TabIndex = 146
        '
        'KhadmaTA
        '
        Me.KhadmaTA.DeleteCommand = Me.OleDbCommand1
        Me.KhadmaTA.InsertCommand = Me.OleDbCommand2
        Me.KhadmaTA.SelectCommand = Me.OleDbCommand3
        Me.KhadmaTA.UpdateCommand = Me.OleDbCommand4
        '
        'CMmore
        '
        Me.CMmore.BackColor = System.Drawing.SystemColors.WindowText
        Me.CMmore.Font = New System.Drawing.Font("Cairo", 12.0!)
        Me.CMmore.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.CMmore.Name = "CMmore"
        Me.CMmore.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMmore.ShowCheckMargin = True
        Me.CMmore.ShowImageMargin = False
        Me.CMmore.Size = New System.Drawing.Size(137, 226)
        '
        'Amarlst
        '
        Me.Amarlst.BackColor = System.Drawing.SystemColors.WindowText
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst.Text = "عمـــار"
        '
        'Amar
        '
        Me.Amar.BackColor = System.Drawing.SystemColors.WindowText
        Me.Amar.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(112, 24)
        Me.Amar.Text = "عمـــار"
        '
        'Shaqaq
        '
        Me.Shaqaq.BackColor = System.Drawing.SystemColors.WindowText
        Me.Shaqaq.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq.Text = "شقـــق"
        '
        'Grf
        '
        Me.Grf.BackColor = System.Drawing.SystemColors.WindowText
        Me.Grf.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(112, 24)
        Me.Grf.Text = "غــرف"
        '
        'Mahal
        '
        Me.Mahal.BackColor = System.Drawing.SystemColors.WindowText
        Me.Mahal.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(112, 24)
        Me.Mahal.Text = "محــلات"
        '
        'MrakezLst
        '
        Me.MrakezLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst.Text = "المركــز"
        '
        'Mrakez
        '
        Me.Mrakez.BackColor = System.Drawing.SystemColors.WindowText
        Me.Mrakez.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez.Text = "المركــز"
        '
        'MardLst
        '
        Me.MardLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.MardLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(113, 24)
        Me.MardLst.Text = "المرضيــة"
        '
        'VillLst
        '
        Me.VillLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.VillLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(136, 24)
        Me.VillLst.Text = "قــرية/ شياخة:"
        '
        'EstrahaLst
        '
        Me.EstrahaLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.EstrahaLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst.Text = "الإســـم:"
        '
        'MazraLst
        '
        Me.MazraLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.MazraLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst.Text = "اســم:"
        '
        'AradyLst
        '
        Me.AradyLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.AradyLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst.Text = "وحـدة /نوع:"
        '
        'WrshLst
        '
        Me.WrshLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.WrshLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst.Text = "التوصيف:"
        '
        'MostodaLst
        '
        Me.MostodaLst.BackColor = System.Drawing.SystemColors.WindowText
        Me.MostodaLst.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst.Text = "المستــــــــند:"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.SystemColors.WindowText
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الأمر"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Cairo", 12.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripSeparator1, Me.ToolStripMenuItem15})
        Me.ContextMenuStrip1.Name = "CMmore"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 82)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(139, 24)
        Me.ToolStripMenuItem12.Text = "أي ملف تابع لـــ:"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(139, 24)
        Me.ToolStripMenuItem13.Text = "الإستلام رقم "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(136, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(139, 24)
        Me.ToolStripMenuItem15.Text = "إلغاء الأمر"
        '
        'SndSerch
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(469, 386)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Cairo", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SndSerch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بحث"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.KhdmaPanl.ResumeLayout(False)
        Me.KhdmaPanl.PerformLayout()
        CType(Me.KhadmaTypBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KhadmaDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NoPanel.ResumeLayout(False)
        Me.NoPanel.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.EsharPanl.ResumeLayout(False)
        Me.EsharPanl.PerformLayout()
        Me.CMmore.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents AmelNamATx As TextBox
    Friend WithEvents Amel_Botn As Button
    Friend WithEvents Malk_Botn As Button
    Friend WithEvents MalkNamATx As TextBox
    Friend WithEvents AmelNamL As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents AqarNamATx As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents MoqablTX As TextBox
    Friend WithEvents AmelIDTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents TypTx As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents DatTo As DateTimePicker
    Friend WithEvents DatMen As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NoMenTx As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DatCB As CheckBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents NoPanel As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents EsharPanl As Panel
    Friend WithEvents EsharTypCb As ComboBox
    Friend WithEvents KhdmaPanl As Panel
    Friend WithEvents KhadmaTypBS As BindingSource
    Friend WithEvents KhadmaDS As ZenmeRixDataSet
    Friend WithEvents KhadmaTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents KhadmaTypCb As ComboBox
    Friend WithEvents Botn_Bros1 As Button
    Friend WithEvents CMmore As ContextMenuStrip
    Friend WithEvents Amarlst As ToolStripMenuItem
    Friend WithEvents Amar As ToolStripMenuItem
    Friend WithEvents Shaqaq As ToolStripMenuItem
    Friend WithEvents Grf As ToolStripMenuItem
    Friend WithEvents Mahal As ToolStripMenuItem
    Friend WithEvents MrakezLst As ToolStripMenuItem
    Friend WithEvents Mrakez As ToolStripMenuItem
    Friend WithEvents MardLst As ToolStripMenuItem
    Friend WithEvents VillLst As ToolStripMenuItem
    Friend WithEvents EstrahaLst As ToolStripMenuItem
    Friend WithEvents MazraLst As ToolStripMenuItem
    Friend WithEvents AradyLst As ToolStripMenuItem
    Friend WithEvents WrshLst As ToolStripMenuItem
    Friend WithEvents MostodaLst As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents إلغاءالآمرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents NoLabel As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
End Class
