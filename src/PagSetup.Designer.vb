<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PagSetup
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.TLPanl = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.NO_But = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PaperSizDeflt = New System.Windows.Forms.CheckBox()
        Me.PaperSizCB = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.VirtclPag = New System.Windows.Forms.RadioButton()
        Me.HrozintlPag = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ReghtND = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LeftND = New System.Windows.Forms.NumericUpDown()
        Me.TopND = New System.Windows.Forms.NumericUpDown()
        Me.ButonND = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CopyAddND = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PaperSourc = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.TLPanl.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ReghtND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButonND, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CopyAddND, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = true
        Label3.Location = New System.Drawing.Point(7, 115)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(51, 19)
        Label3.TabIndex = 153
        Label3.Text = "اليسار"
        '
        'Label4
        '
        Label4.AutoSize = true
        Label4.Location = New System.Drawing.Point(93, 34)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(49, 19)
        Label4.TabIndex = 161
        Label4.Text = "الأعلي"
        '
        'Label5
        '
        Label5.AutoSize = true
        Label5.Location = New System.Drawing.Point(179, 114)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(43, 19)
        Label5.TabIndex = 163
        Label5.Text = "اليمين"
        '
        'Label6
        '
        Label6.AutoSize = true
        Label6.Location = New System.Drawing.Point(87, 221)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(45, 19)
        Label6.TabIndex = 165
        Label6.Text = "الأخير"
        '
        'TLPanl
        '
        Me.TLPanl.ColumnCount = 3
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.81042!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.94313!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.48341!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27!))
        Me.TLPanl.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TLPanl.Controls.Add(Me.OK_Button, 2, 0)
        Me.TLPanl.Controls.Add(Me.NO_But, 1, 0)
        Me.TLPanl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPanl.Location = New System.Drawing.Point(0, 394)
        Me.TLPanl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TLPanl.Name = "TLPanl"
        Me.TLPanl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TLPanl.RowCount = 1
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51!))
        Me.TLPanl.Size = New System.Drawing.Size(486, 51)
        Me.TLPanl.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = NavBCol
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Dubai", 10!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = NavFCol
        Me.Cancel_Button.Location = New System.Drawing.Point(42, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Cancel_Button.Size = New System.Drawing.Size(109, 43)
        Me.Cancel_Button.TabIndex = 12
        Me.Cancel_Button.Text = "الغاء"
        Me.Cancel_Button.UseVisualStyleBackColor = false
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = NavBCol
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Dubai", 10!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = NavFCol
        Me.OK_Button.Location = New System.Drawing.Point(400, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OK_Button.Size = New System.Drawing.Size(82, 43)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "تطبيق"
        Me.OK_Button.UseVisualStyleBackColor = false
        '
        'NO_But
        '
        Me.NO_But.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NO_But.BackColor = NavBCol
        Me.NO_But.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NO_But.Font = New System.Drawing.Font("Dubai", 10!, System.Drawing.FontStyle.Bold)
        Me.NO_But.ForeColor = NavFCol
        Me.NO_But.Location = New System.Drawing.Point(197, 4)
        Me.NO_But.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NO_But.Name = "NO_But"
        Me.NO_But.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NO_But.Size = New System.Drawing.Size(195, 43)
        Me.NO_But.TabIndex = 11
        Me.NO_But.Text = "القيم الافتراضية"
        Me.NO_But.UseVisualStyleBackColor = false
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 494!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(486, 388)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(478, 380)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PaperSizDeflt)
        Me.GroupBox5.Controls.Add(Me.PaperSizCB)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 89)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(211, 90)
        Me.GroupBox5.TabIndex = 158
        Me.GroupBox5.TabStop = false
        Me.GroupBox5.Text = "حجم الورق"
        '
        'PaperSizDeflt
        '
        Me.PaperSizDeflt.AutoSize = true
        Me.PaperSizDeflt.Location = New System.Drawing.Point(112, 60)
        Me.PaperSizDeflt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSizDeflt.Name = "PaperSizDeflt"
        Me.PaperSizDeflt.Size = New System.Drawing.Size(88, 23)
        Me.PaperSizDeflt.TabIndex = 168
        Me.PaperSizDeflt.Text = "افتراضى"
        Me.PaperSizDeflt.UseVisualStyleBackColor = true
        '
        'PaperSizCB
        '
        Me.PaperSizCB.BackColor = WinBCol
        Me.PaperSizCB.DisplayMember = "([Text])"
        Me.PaperSizCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaperSizCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PaperSizCB.FormattingEnabled = true
        Me.PaperSizCB.Items.AddRange(New Object() {"A3", "A4", "A5", "B5"})
        Me.PaperSizCB.Location = New System.Drawing.Point(8, 26)
        Me.PaperSizCB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSizCB.Name = "PaperSizCB"
        Me.PaperSizCB.Size = New System.Drawing.Size(192, 26)
        Me.PaperSizCB.TabIndex = 7
        Me.PaperSizCB.ValueMember = "([Text])"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.VirtclPag)
        Me.GroupBox4.Controls.Add(Me.HrozintlPag)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(458, 73)
        Me.GroupBox4.TabIndex = 157
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "التوجية"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.ZenmeRix.My.Resources.Resources.PortraitPageIcon
        Me.PictureBox3.Location = New System.Drawing.Point(132, 26)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 169
        Me.PictureBox3.TabStop = false
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.ZenmeRix.My.Resources.Resources.LandscapePageIcon
        Me.PictureBox2.Location = New System.Drawing.Point(345, 19)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 168
        Me.PictureBox2.TabStop = false
        '
        'VirtclPag
        '
        Me.VirtclPag.AutoSize = true
        Me.VirtclPag.Location = New System.Drawing.Point(62, 32)
        Me.VirtclPag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VirtclPag.Name = "VirtclPag"
        Me.VirtclPag.Size = New System.Drawing.Size(61, 23)
        Me.VirtclPag.TabIndex = 2
        Me.VirtclPag.Text = "طولي"
        Me.VirtclPag.UseVisualStyleBackColor = true
        '
        'HrozintlPag
        '
        Me.HrozintlPag.AutoSize = true
        Me.HrozintlPag.Checked = true
        Me.HrozintlPag.Location = New System.Drawing.Point(247, 30)
        Me.HrozintlPag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HrozintlPag.Name = "HrozintlPag"
        Me.HrozintlPag.Size = New System.Drawing.Size(72, 23)
        Me.HrozintlPag.TabIndex = 1
        Me.HrozintlPag.TabStop = true
        Me.HrozintlPag.Text = "عرضي"
        Me.HrozintlPag.UseVisualStyleBackColor = true
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ReghtND)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Label6)
        Me.GroupBox3.Controls.Add(Me.LeftND)
        Me.GroupBox3.Controls.Add(Label5)
        Me.GroupBox3.Controls.Add(Me.TopND)
        Me.GroupBox3.Controls.Add(Label4)
        Me.GroupBox3.Controls.Add(Me.ButonND)
        Me.GroupBox3.Controls.Add(Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(232, 87)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(238, 277)
        Me.GroupBox3.TabIndex = 156
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "هامش مسافة"
        '
        'ReghtND
        '
        Me.ReghtND.DecimalPlaces = 2
        Me.ReghtND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.ReghtND.Location = New System.Drawing.Point(167, 136)
        Me.ReghtND.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReghtND.Name = "ReghtND"
        Me.ReghtND.Size = New System.Drawing.Size(64, 26)
        Me.ReghtND.TabIndex = 4
        Me.ReghtND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.ZenmeRix.My.Resources.Resources.PageMarginsIcon
        Me.PictureBox1.Location = New System.Drawing.Point(69, 87)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 167
        Me.PictureBox1.TabStop = false
        '
        'LeftND
        '
        Me.LeftND.DecimalPlaces = 2
        Me.LeftND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.LeftND.Location = New System.Drawing.Point(0, 138)
        Me.LeftND.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LeftND.Name = "LeftND"
        Me.LeftND.Size = New System.Drawing.Size(61, 26)
        Me.LeftND.TabIndex = 5
        Me.LeftND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TopND
        '
        Me.TopND.DecimalPlaces = 2
        Me.TopND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.TopND.Location = New System.Drawing.Point(86, 57)
        Me.TopND.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TopND.Name = "TopND"
        Me.TopND.Size = New System.Drawing.Size(64, 26)
        Me.TopND.TabIndex = 3
        Me.TopND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButonND
        '
        Me.ButonND.DecimalPlaces = 2
        Me.ButonND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.ButonND.Location = New System.Drawing.Point(86, 244)
        Me.ButonND.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButonND.Name = "ButonND"
        Me.ButonND.Size = New System.Drawing.Size(64, 26)
        Me.ButonND.TabIndex = 6
        Me.ButonND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CopyAddND)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 257)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(211, 75)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "عدد النسخ:"
        '
        'CopyAddND
        '
        Me.CopyAddND.Location = New System.Drawing.Point(15, 29)
        Me.CopyAddND.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CopyAddND.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CopyAddND.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CopyAddND.Name = "CopyAddND"
        Me.CopyAddND.Size = New System.Drawing.Size(185, 26)
        Me.CopyAddND.TabIndex = 9
        Me.CopyAddND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CopyAddND.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PaperSourc)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(211, 62)
        Me.GroupBox1.TabIndex = 155
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "مصدر الورق:"
        '
        'PaperSourc
        '
        Me.PaperSourc.BackColor = WinBCol
        Me.PaperSourc.DisplayMember = "([Text])"
        Me.PaperSourc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaperSourc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PaperSourc.FormattingEnabled = true
        Me.PaperSourc.Location = New System.Drawing.Point(15, 26)
        Me.PaperSourc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSourc.Name = "PaperSourc"
        Me.PaperSourc.Size = New System.Drawing.Size(185, 26)
        Me.PaperSourc.TabIndex = 8
        Me.PaperSourc.ValueMember = "([Text])"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 388)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(486, 6)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(0, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(486, 3)
        Me.Label2.TabIndex = 0
        '
        'PagSetup
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(486, 445)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TLPanl)
        Me.Font = New System.Drawing.Font("Dubai", 10!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "PagSetup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = true
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اعدادات الصفحة"
        Me.TLPanl.ResumeLayout(false)
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.Panel1.ResumeLayout(false)
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.ReghtND, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LeftND, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TopND, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ButonND, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        CType(Me.CopyAddND, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.Panel2.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents TLPanl As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PaperSourc As ComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents VirtclPag As RadioButton
    Friend WithEvents HrozintlPag As RadioButton
    Friend WithEvents LeftND As NumericUpDown
    Friend WithEvents TopND As NumericUpDown
    Friend WithEvents ButonND As NumericUpDown
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents PaperSizCB As ComboBox
    Friend WithEvents CopyAddND As NumericUpDown
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ReghtND As NumericUpDown
    Friend WithEvents NO_But As Button
    Friend WithEvents PaperSizDeflt As CheckBox
End Class
