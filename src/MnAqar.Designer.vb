<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnAqar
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
        Me.TLAHom = New System.Windows.Forms.TableLayoutPanel()
        Me.Panl1 = New System.Windows.Forms.Panel()
        Me.TLP1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_Amaer = New System.Windows.Forms.Button()
        Me.RB_Shaqq = New System.Windows.Forms.Button()
        Me.RB_Graf = New System.Windows.Forms.Button()
        Me.RB_Mahlat = New System.Windows.Forms.Button()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Spl1 = New System.Windows.Forms.Panel()
        Me.Panl2 = New System.Windows.Forms.Panel()
        Me.TLP2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_Markz = New System.Windows.Forms.Button()
        Me.RB_Mard = New System.Windows.Forms.Button()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Panl3 = New System.Windows.Forms.Panel()
        Me.TLP3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_Mathra = New System.Windows.Forms.Button()
        Me.RB_Estrha = New System.Windows.Forms.Button()
        Me.RB_Vill = New System.Windows.Forms.Button()
        Me.RB_Arady = New System.Windows.Forms.Button()
        Me.RB_Warsh = New System.Windows.Forms.Button()
        Me.RB_Mstoda = New System.Windows.Forms.Button()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.TLAHom.SuspendLayout()
        Me.Panl1.SuspendLayout()
        Me.TLP1.SuspendLayout()
        Me.Panl2.SuspendLayout()
        Me.TLP2.SuspendLayout()
        Me.Panl3.SuspendLayout()
        Me.TLP3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = NavBCol
        Me.TLAHom.ColumnCount = 7
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.87234!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.340425!))
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 3, 0)
        Me.TLAHom.Controls.Add(Me.Spl1, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panl2, 2, 0)
        Me.TLAHom.Controls.Add(Me.Panl3, 4, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLAHom.ForeColor = NavFCol
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 75)
        Me.TLAHom.TabIndex = 2
        '
        'Panl1
        '
        Me.Panl1.Controls.Add(Me.TLP1)
        Me.Panl1.Controls.Add(Me.Lab1)
        Me.Panl1.Controls.Add(Me.Label1)
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(676, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(275, 69)
        Me.Panl1.TabIndex = 22
        '
        'TLP1
        '
        Me.TLP1.ColumnCount = 4
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.Controls.Add(Me.RB_Amaer, 0, 0)
        Me.TLP1.Controls.Add(Me.RB_Shaqq, 1, 0)
        Me.TLP1.Controls.Add(Me.RB_Graf, 2, 0)
        Me.TLP1.Controls.Add(Me.RB_Mahlat, 3, 0)
        Me.TLP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP1.Location = New System.Drawing.Point(0, 0)
        Me.TLP1.Name = "TLP1"
        Me.TLP1.RowCount = 1
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP1.Size = New System.Drawing.Size(275, 52)
        Me.TLP1.TabIndex = 12
        '
        'RB_Amaer
        '
        Me.RB_Amaer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Amaer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Amaer.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Amaer.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Amaer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Amaer.Image = Global.ZenmeRix.My.Resources.Resources.Amaer1
        Me.RB_Amaer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Amaer.Location = New System.Drawing.Point(210, 3)
        Me.RB_Amaer.Name = "RB_Amaer"
        Me.RB_Amaer.Size = New System.Drawing.Size(62, 46)
        Me.RB_Amaer.TabIndex = 1
        Me.RB_Amaer.Text = "Amaer"
        Me.RB_Amaer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Amaer.UseVisualStyleBackColor = True
        '
        'RB_Shaqq
        '
        Me.RB_Shaqq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Shaqq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Shaqq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Shaqq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Shaqq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Shaqq.Image = Global.ZenmeRix.My.Resources.Resources.Shaqq2
        Me.RB_Shaqq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Shaqq.Location = New System.Drawing.Point(142, 3)
        Me.RB_Shaqq.Name = "RB_Shaqq"
        Me.RB_Shaqq.Size = New System.Drawing.Size(62, 46)
        Me.RB_Shaqq.TabIndex = 2
        Me.RB_Shaqq.Text = "Shaqq"
        Me.RB_Shaqq.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_Shaqq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Shaqq.UseVisualStyleBackColor = True
        '
        'RB_Graf
        '
        Me.RB_Graf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Graf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Graf.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Graf.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Graf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Graf.Image = Global.ZenmeRix.My.Resources.Resources.Graf1
        Me.RB_Graf.Location = New System.Drawing.Point(74, 3)
        Me.RB_Graf.Name = "RB_Graf"
        Me.RB_Graf.Size = New System.Drawing.Size(62, 46)
        Me.RB_Graf.TabIndex = 3
        Me.RB_Graf.Text = "Graf"
        Me.RB_Graf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Graf.UseVisualStyleBackColor = True
        '
        'RB_Mahlat
        '
        Me.RB_Mahlat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mahlat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mahlat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mahlat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mahlat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mahlat.Image = Global.ZenmeRix.My.Resources.Resources.Mahal2
        Me.RB_Mahlat.Location = New System.Drawing.Point(3, 3)
        Me.RB_Mahlat.Name = "RB_Mahlat"
        Me.RB_Mahlat.Size = New System.Drawing.Size(65, 46)
        Me.RB_Mahlat.TabIndex = 4
        Me.RB_Mahlat.Text = "Mahlat"
        Me.RB_Mahlat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mahlat.UseVisualStyleBackColor = True
        '
        'Lab1
        '
        Me.Lab1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab1.Location = New System.Drawing.Point(0, 52)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(275, 16)
        Me.Lab1.TabIndex = 13
        Me.Lab1.Text = "Amaer"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(0, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 1)
        Me.Label1.TabIndex = 14
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(475, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(1, 69)
        Me.Spl2.TabIndex = 15
        '
        'Spl1
        '
        Me.Spl1.BackColor = System.Drawing.Color.White
        Me.Spl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl1.Location = New System.Drawing.Point(669, 3)
        Me.Spl1.Name = "Spl1"
        Me.Spl1.Size = New System.Drawing.Size(1, 69)
        Me.Spl1.TabIndex = 17
        '
        'Panl2
        '
        Me.Panl2.Controls.Add(Me.TLP2)
        Me.Panl2.Controls.Add(Me.Lab2)
        Me.Panl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl2.Location = New System.Drawing.Point(482, 3)
        Me.Panl2.Name = "Panl2"
        Me.Panl2.Size = New System.Drawing.Size(181, 69)
        Me.Panl2.TabIndex = 19
        '
        'TLP2
        '
        Me.TLP2.ColumnCount = 2
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.Controls.Add(Me.RB_Markz, 0, 0)
        Me.TLP2.Controls.Add(Me.RB_Mard, 1, 0)
        Me.TLP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP2.Location = New System.Drawing.Point(0, 0)
        Me.TLP2.Name = "TLP2"
        Me.TLP2.RowCount = 1
        Me.TLP2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP2.Size = New System.Drawing.Size(181, 53)
        Me.TLP2.TabIndex = 12
        '
        'RB_Markz
        '
        Me.RB_Markz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Markz.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Markz.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Markz.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Markz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Markz.Image = Global.ZenmeRix.My.Resources.Resources.Markaz12
        Me.RB_Markz.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Markz.Location = New System.Drawing.Point(94, 3)
        Me.RB_Markz.Name = "RB_Markz"
        Me.RB_Markz.Size = New System.Drawing.Size(84, 47)
        Me.RB_Markz.TabIndex = 5
        Me.RB_Markz.Text = "Markaz"
        Me.RB_Markz.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Markz.UseVisualStyleBackColor = True
        '
        'RB_Mard
        '
        Me.RB_Mard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mard.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mard.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mard.Image = Global.ZenmeRix.My.Resources.Resources.MardDar
        Me.RB_Mard.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Mard.Location = New System.Drawing.Point(3, 3)
        Me.RB_Mard.Name = "RB_Mard"
        Me.RB_Mard.Size = New System.Drawing.Size(85, 47)
        Me.RB_Mard.TabIndex = 6
        Me.RB_Mard.Text = "Mard"
        Me.RB_Mard.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_Mard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mard.UseVisualStyleBackColor = True
        '
        'Lab2
        '
        Me.Lab2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab2.Location = New System.Drawing.Point(0, 53)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(181, 16)
        Me.Lab2.TabIndex = 13
        Me.Lab2.Text = "Markaz"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panl3
        '
        Me.Panl3.Controls.Add(Me.TLP3)
        Me.Panl3.Controls.Add(Me.Lab3)
        Me.Panl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl3.Location = New System.Drawing.Point(26, 3)
        Me.Panl3.Name = "Panl3"
        Me.Panl3.Size = New System.Drawing.Size(443, 69)
        Me.Panl3.TabIndex = 20
        '
        'TLP3
        '
        Me.TLP3.ColumnCount = 7
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP3.Controls.Add(Me.RB_Mathra, 4, 0)
        Me.TLP3.Controls.Add(Me.RB_Estrha, 5, 0)
        Me.TLP3.Controls.Add(Me.RB_Vill, 0, 0)
        Me.TLP3.Controls.Add(Me.RB_Arady, 1, 0)
        Me.TLP3.Controls.Add(Me.RB_Warsh, 2, 0)
        Me.TLP3.Controls.Add(Me.RB_Mstoda, 3, 0)
        Me.TLP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP3.Location = New System.Drawing.Point(0, 0)
        Me.TLP3.Name = "TLP3"
        Me.TLP3.RowCount = 1
        Me.TLP3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP3.Size = New System.Drawing.Size(443, 53)
        Me.TLP3.TabIndex = 12
        '
        'RB_Mathra
        '
        Me.RB_Mathra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mathra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mathra.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mathra.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mathra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mathra.Image = Global.ZenmeRix.My.Resources.Resources.Mathra
        Me.RB_Mathra.Location = New System.Drawing.Point(116, 3)
        Me.RB_Mathra.Name = "RB_Mathra"
        Me.RB_Mathra.Size = New System.Drawing.Size(60, 47)
        Me.RB_Mathra.TabIndex = 11
        Me.RB_Mathra.Text = "Mathra"
        Me.RB_Mathra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mathra.UseVisualStyleBackColor = True
        '
        'RB_Estrha
        '
        Me.RB_Estrha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Estrha.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Estrha.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Estrha.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Estrha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Estrha.Image = Global.ZenmeRix.My.Resources.Resources.Estrha
        Me.RB_Estrha.Location = New System.Drawing.Point(50, 3)
        Me.RB_Estrha.Name = "RB_Estrha"
        Me.RB_Estrha.Size = New System.Drawing.Size(60, 47)
        Me.RB_Estrha.TabIndex = 12
        Me.RB_Estrha.Text = "Estrha"
        Me.RB_Estrha.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Estrha.UseVisualStyleBackColor = True
        '
        'RB_Vill
        '
        Me.RB_Vill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Vill.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Vill.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Vill.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Vill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Vill.Image = Global.ZenmeRix.My.Resources.Resources.Vila22
        Me.RB_Vill.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Vill.Location = New System.Drawing.Point(380, 3)
        Me.RB_Vill.Name = "RB_Vill"
        Me.RB_Vill.Size = New System.Drawing.Size(60, 47)
        Me.RB_Vill.TabIndex = 7
        Me.RB_Vill.Text = "Villa"
        Me.RB_Vill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Vill.UseVisualStyleBackColor = True
        '
        'RB_Arady
        '
        Me.RB_Arady.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Arady.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Arady.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Arady.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Arady.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Arady.Image = Global.ZenmeRix.My.Resources.Resources.Arady
        Me.RB_Arady.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Arady.Location = New System.Drawing.Point(314, 3)
        Me.RB_Arady.Name = "RB_Arady"
        Me.RB_Arady.Size = New System.Drawing.Size(60, 47)
        Me.RB_Arady.TabIndex = 8
        Me.RB_Arady.Text = "Arady"
        Me.RB_Arady.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_Arady.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Arady.UseVisualStyleBackColor = True
        '
        'RB_Warsh
        '
        Me.RB_Warsh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Warsh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Warsh.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Warsh.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Warsh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Warsh.Image = Global.ZenmeRix.My.Resources.Resources.Warsh2_copy
        Me.RB_Warsh.Location = New System.Drawing.Point(248, 3)
        Me.RB_Warsh.Name = "RB_Warsh"
        Me.RB_Warsh.Size = New System.Drawing.Size(60, 47)
        Me.RB_Warsh.TabIndex = 9
        Me.RB_Warsh.Text = "Warsh"
        Me.RB_Warsh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Warsh.UseVisualStyleBackColor = True
        '
        'RB_Mstoda
        '
        Me.RB_Mstoda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mstoda.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mstoda.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mstoda.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mstoda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mstoda.Image = Global.ZenmeRix.My.Resources.Resources.Mostadat2
        Me.RB_Mstoda.Location = New System.Drawing.Point(182, 3)
        Me.RB_Mstoda.Name = "RB_Mstoda"
        Me.RB_Mstoda.Size = New System.Drawing.Size(60, 47)
        Me.RB_Mstoda.TabIndex = 10
        Me.RB_Mstoda.Text = "Mstoda"
        Me.RB_Mstoda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mstoda.UseVisualStyleBackColor = True
        '
        'Lab3
        '
        Me.Lab3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab3.Location = New System.Drawing.Point(0, 53)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(443, 16)
        Me.Lab3.TabIndex = 13
        Me.Lab3.Text = "Markaz"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MnAqar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnAqar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 75)
        Me.TLAHom.ResumeLayout(False)
        Me.Panl1.ResumeLayout(False)
        Me.TLP1.ResumeLayout(False)
        Me.Panl2.ResumeLayout(False)
        Me.TLP2.ResumeLayout(False)
        Me.Panl3.ResumeLayout(False)
        Me.TLP3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TLAHom As TableLayoutPanel
    Friend WithEvents Spl2 As Panel
    Friend WithEvents Spl1 As Panel
    Friend WithEvents Panl1 As Panel
    Friend WithEvents TLP1 As TableLayoutPanel
    Friend WithEvents RB_Amaer As Button
    Friend WithEvents RB_Shaqq As Button
    Friend WithEvents RB_Graf As Button
    Friend WithEvents RB_Mahlat As Button
    Friend WithEvents Lab1 As Label
    Friend WithEvents Panl2 As Panel
    Friend WithEvents TLP2 As TableLayoutPanel
    Friend WithEvents RB_Markz As Button
    Friend WithEvents RB_Mard As Button
    Friend WithEvents Lab2 As Label
    Friend WithEvents Panl3 As Panel
    Friend WithEvents TLP3 As TableLayoutPanel
    Friend WithEvents RB_Vill As Button
    Friend WithEvents RB_Arady As Button
    Friend WithEvents RB_Warsh As Button
    Friend WithEvents RB_Mstoda As Button
    Friend WithEvents Lab3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RB_Mathra As Button
    Friend WithEvents RB_Estrha As Button
End Class
