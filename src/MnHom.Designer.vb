<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnHom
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
        Me.RB_Malak = New System.Windows.Forms.Button()
        Me.RB_Mstagren = New System.Windows.Forms.Button()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Spl3 = New System.Windows.Forms.Panel()
        Me.Spl1 = New System.Windows.Forms.Panel()
        Me.Panl2 = New System.Windows.Forms.Panel()
        Me.TLP2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_SandKabd = New System.Windows.Forms.Button()
        Me.RB_SandSarf = New System.Windows.Forms.Button()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Panl4 = New System.Windows.Forms.Panel()
        Me.TLP4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_TsgelTalbat = New System.Windows.Forms.Button()
        Me.RB_KhadmatOkhra = New System.Windows.Forms.Button()
        Me.RB_Eshare = New System.Windows.Forms.Button()
        Me.RB_EgaratOkhra = New System.Windows.Forms.Button()
        Me.RB_GhatSarf = New System.Windows.Forms.Button()
        Me.RB_Mokhatat = New System.Windows.Forms.Button()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panl3 = New System.Windows.Forms.Panel()
        Me.TLP3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_Aqaratinvist = New System.Windows.Forms.Button()
        Me.RB_AqaratRrent = New System.Windows.Forms.Button()
        Me.RB_AqaratSales = New System.Windows.Forms.Button()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RB_Akd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TLAHom.SuspendLayout()
        Me.Panl1.SuspendLayout()
        Me.TLP1.SuspendLayout()
        Me.Panl2.SuspendLayout()
        Me.TLP2.SuspendLayout()
        Me.Panl4.SuspendLayout()
        Me.TLP4.SuspendLayout()
        Me.Panl3.SuspendLayout()
        Me.TLP3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = NavBCol
        Me.TLAHom.ColumnCount = 9
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 3, 0)
        Me.TLAHom.Controls.Add(Me.Spl3, 5, 0)
        Me.TLAHom.Controls.Add(Me.Spl1, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panl2, 2, 0)
        Me.TLAHom.Controls.Add(Me.Panl4, 8, 0)
        Me.TLAHom.Controls.Add(Me.Panel1, 7, 0)
        Me.TLAHom.Controls.Add(Me.Panl3, 6, 0)
        Me.TLAHom.Controls.Add(Me.Panel2, 4, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Segoe UI", 12.0!)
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
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(828, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(123, 69)
        Me.Panl1.TabIndex = 1
        '
        'TLP1
        '
        Me.TLP1.ColumnCount = 2
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP1.Controls.Add(Me.RB_Malak, 0, 0)
        Me.TLP1.Controls.Add(Me.RB_Mstagren, 1, 0)
        Me.TLP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP1.Location = New System.Drawing.Point(0, 0)
        Me.TLP1.Name = "TLP1"
        Me.TLP1.RowCount = 1
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP1.Size = New System.Drawing.Size(123, 53)
        Me.TLP1.TabIndex = 12
        '
        'RB_Malak
        '
        Me.RB_Malak.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Malak.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Malak.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Malak.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Malak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Malak.Image = Global.ZenmeRix.My.Resources.Resource1.Folder
        Me.RB_Malak.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Malak.Location = New System.Drawing.Point(65, 3)
        Me.RB_Malak.Name = "RB_Malak"
        Me.RB_Malak.Size = New System.Drawing.Size(55, 47)
        Me.RB_Malak.TabIndex = 0
        Me.RB_Malak.Text = "ملاك"
        Me.RB_Malak.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Malak.UseVisualStyleBackColor = True
        '
        'RB_Mstagren
        '
        Me.RB_Mstagren.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mstagren.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mstagren.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mstagren.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mstagren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mstagren.Image = Global.ZenmeRix.My.Resources.Resource1.User
        Me.RB_Mstagren.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Mstagren.Location = New System.Drawing.Point(3, 3)
        Me.RB_Mstagren.Name = "RB_Mstagren"
        Me.RB_Mstagren.Size = New System.Drawing.Size(56, 47)
        Me.RB_Mstagren.TabIndex = 1
        Me.RB_Mstagren.Text = "مستاجرين"
        Me.RB_Mstagren.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mstagren.UseVisualStyleBackColor = True
        '
        'Lab1
        '
        Me.Lab1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab1.Location = New System.Drawing.Point(0, 53)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(123, 16)
        Me.Lab1.TabIndex = 13
        Me.Lab1.Text = "البداية"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(685, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(1, 69)
        Me.Spl2.TabIndex = 15
        '
        'Spl3
        '
        Me.Spl3.BackColor = System.Drawing.Color.White
        Me.Spl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl3.Location = New System.Drawing.Point(614, 3)
        Me.Spl3.Name = "Spl3"
        Me.Spl3.Size = New System.Drawing.Size(1, 69)
        Me.Spl3.TabIndex = 0
        '
        'Spl1
        '
        Me.Spl1.BackColor = System.Drawing.Color.White
        Me.Spl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl1.Location = New System.Drawing.Point(821, 3)
        Me.Spl1.Name = "Spl1"
        Me.Spl1.Size = New System.Drawing.Size(1, 69)
        Me.Spl1.TabIndex = 17
        '
        'Panl2
        '
        Me.Panl2.Controls.Add(Me.TLP2)
        Me.Panl2.Controls.Add(Me.Lab2)
        Me.Panl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl2.Location = New System.Drawing.Point(692, 3)
        Me.Panl2.Name = "Panl2"
        Me.Panl2.Size = New System.Drawing.Size(123, 69)
        Me.Panl2.TabIndex = 2
        '
        'TLP2
        '
        Me.TLP2.ColumnCount = 2
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLP2.Controls.Add(Me.RB_SandKabd, 0, 0)
        Me.TLP2.Controls.Add(Me.RB_SandSarf, 1, 0)
        Me.TLP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP2.Location = New System.Drawing.Point(0, 0)
        Me.TLP2.Name = "TLP2"
        Me.TLP2.RowCount = 1
        Me.TLP2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP2.Size = New System.Drawing.Size(123, 53)
        Me.TLP2.TabIndex = 12
        '
        'RB_SandKabd
        '
        Me.RB_SandKabd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_SandKabd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_SandKabd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_SandKabd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_SandKabd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_SandKabd.Image = Global.ZenmeRix.My.Resources.Resource1.Wallet
        Me.RB_SandKabd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_SandKabd.Location = New System.Drawing.Point(65, 3)
        Me.RB_SandKabd.Name = "RB_SandKabd"
        Me.RB_SandKabd.Size = New System.Drawing.Size(55, 47)
        Me.RB_SandKabd.TabIndex = 0
        Me.RB_SandKabd.Text = "صندوق قبض"
        Me.RB_SandKabd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_SandKabd.UseVisualStyleBackColor = True
        '
        'RB_SandSarf
        '
        Me.RB_SandSarf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_SandSarf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_SandSarf.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_SandSarf.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_SandSarf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_SandSarf.Image = Global.ZenmeRix.My.Resources.Resource1.Wallet5
        Me.RB_SandSarf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_SandSarf.Location = New System.Drawing.Point(3, 3)
        Me.RB_SandSarf.Name = "RB_SandSarf"
        Me.RB_SandSarf.Size = New System.Drawing.Size(56, 47)
        Me.RB_SandSarf.TabIndex = 1
        Me.RB_SandSarf.Text = "صندوق صرف"
        Me.RB_SandSarf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_SandSarf.UseVisualStyleBackColor = True
        '
        'Lab2
        '
        Me.Lab2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab2.Location = New System.Drawing.Point(0, 53)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(123, 16)
        Me.Lab2.TabIndex = 13
        Me.Lab2.Text = "الصناديق"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panl4
        '
        Me.Panl4.Controls.Add(Me.TLP4)
        Me.Panl4.Controls.Add(Me.Lab4)
        Me.Panl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl4.Location = New System.Drawing.Point(3, 3)
        Me.Panl4.Name = "Panl4"
        Me.Panl4.Size = New System.Drawing.Size(395, 69)
        Me.Panl4.TabIndex = 5
        '
        'TLP4
        '
        Me.TLP4.ColumnCount = 7
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLP4.Controls.Add(Me.Button1, 6, 0)
        Me.TLP4.Controls.Add(Me.RB_TsgelTalbat, 0, 0)
        Me.TLP4.Controls.Add(Me.RB_KhadmatOkhra, 0, 0)
        Me.TLP4.Controls.Add(Me.RB_Eshare, 0, 0)
        Me.TLP4.Controls.Add(Me.RB_EgaratOkhra, 1, 0)
        Me.TLP4.Controls.Add(Me.RB_GhatSarf, 2, 0)
        Me.TLP4.Controls.Add(Me.RB_Mokhatat, 3, 0)
        Me.TLP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP4.Location = New System.Drawing.Point(0, 0)
        Me.TLP4.Name = "TLP4"
        Me.TLP4.RowCount = 1
        Me.TLP4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP4.Size = New System.Drawing.Size(395, 53)
        Me.TLP4.TabIndex = 12
        '
        'RB_TsgelTalbat
        '
        Me.RB_TsgelTalbat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_TsgelTalbat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_TsgelTalbat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_TsgelTalbat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_TsgelTalbat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_TsgelTalbat.Image = Global.ZenmeRix.My.Resources.Resource1.ar_Time
        Me.RB_TsgelTalbat.Location = New System.Drawing.Point(286, 3)
        Me.RB_TsgelTalbat.Name = "RB_TsgelTalbat"
        Me.RB_TsgelTalbat.Size = New System.Drawing.Size(50, 47)
        Me.RB_TsgelTalbat.TabIndex = 2
        Me.RB_TsgelTalbat.Text = "تسجيل طلبات"
        Me.RB_TsgelTalbat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_TsgelTalbat.UseVisualStyleBackColor = True
        '
        'RB_KhadmatOkhra
        '
        Me.RB_KhadmatOkhra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_KhadmatOkhra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_KhadmatOkhra.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_KhadmatOkhra.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_KhadmatOkhra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_KhadmatOkhra.Image = Global.ZenmeRix.My.Resources.Resource1.fileoo
        Me.RB_KhadmatOkhra.Location = New System.Drawing.Point(342, 3)
        Me.RB_KhadmatOkhra.Name = "RB_KhadmatOkhra"
        Me.RB_KhadmatOkhra.Size = New System.Drawing.Size(50, 47)
        Me.RB_KhadmatOkhra.TabIndex = 1
        Me.RB_KhadmatOkhra.Text = "خدمات اخرى"
        Me.RB_KhadmatOkhra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_KhadmatOkhra.UseVisualStyleBackColor = True
        '
        'RB_Eshare
        '
        Me.RB_Eshare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Eshare.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Eshare.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Eshare.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Eshare.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Eshare.Image = Global.ZenmeRix.My.Resources.Resource1.sembol
        Me.RB_Eshare.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Eshare.Location = New System.Drawing.Point(230, 3)
        Me.RB_Eshare.Name = "RB_Eshare"
        Me.RB_Eshare.Size = New System.Drawing.Size(50, 47)
        Me.RB_Eshare.TabIndex = 0
        Me.RB_Eshare.Text = "أشارات"
        Me.RB_Eshare.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Eshare.UseVisualStyleBackColor = True
        '
        'RB_EgaratOkhra
        '
        Me.RB_EgaratOkhra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_EgaratOkhra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_EgaratOkhra.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_EgaratOkhra.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_EgaratOkhra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_EgaratOkhra.Image = Global.ZenmeRix.My.Resources.Resource1.Other
        Me.RB_EgaratOkhra.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_EgaratOkhra.Location = New System.Drawing.Point(174, 3)
        Me.RB_EgaratOkhra.Name = "RB_EgaratOkhra"
        Me.RB_EgaratOkhra.Size = New System.Drawing.Size(50, 47)
        Me.RB_EgaratOkhra.TabIndex = 3
        Me.RB_EgaratOkhra.Text = "اضافات اخرى"
        Me.RB_EgaratOkhra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_EgaratOkhra.UseVisualStyleBackColor = True
        '
        'RB_GhatSarf
        '
        Me.RB_GhatSarf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_GhatSarf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_GhatSarf.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_GhatSarf.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_GhatSarf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_GhatSarf.Image = Global.ZenmeRix.My.Resources.Resource1.muque
        Me.RB_GhatSarf.Location = New System.Drawing.Point(118, 3)
        Me.RB_GhatSarf.Name = "RB_GhatSarf"
        Me.RB_GhatSarf.Size = New System.Drawing.Size(50, 47)
        Me.RB_GhatSarf.TabIndex = 4
        Me.RB_GhatSarf.Text = "غطاء صرف"
        Me.RB_GhatSarf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_GhatSarf.UseVisualStyleBackColor = True
        '
        'RB_Mokhatat
        '
        Me.RB_Mokhatat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Mokhatat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mokhatat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Mokhatat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Mokhatat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mokhatat.Image = Global.ZenmeRix.My.Resources.Resource1.blueprint_lrg
        Me.RB_Mokhatat.Location = New System.Drawing.Point(62, 3)
        Me.RB_Mokhatat.Name = "RB_Mokhatat"
        Me.RB_Mokhatat.Size = New System.Drawing.Size(50, 47)
        Me.RB_Mokhatat.TabIndex = 5
        Me.RB_Mokhatat.Text = "مخططات"
        Me.RB_Mokhatat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mokhatat.UseVisualStyleBackColor = True
        '
        'Lab4
        '
        Me.Lab4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab4.Location = New System.Drawing.Point(0, 53)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(395, 16)
        Me.Lab4.TabIndex = 13
        Me.Lab4.Text = "إدارة الحســاب"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(404, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 69)
        Me.Panel1.TabIndex = 23
        '
        'Panl3
        '
        Me.Panl3.Controls.Add(Me.TLP3)
        Me.Panl3.Controls.Add(Me.Lab3)
        Me.Panl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl3.Location = New System.Drawing.Point(411, 3)
        Me.Panl3.Name = "Panl3"
        Me.Panl3.Size = New System.Drawing.Size(197, 69)
        Me.Panl3.TabIndex = 4
        '
        'TLP3
        '
        Me.TLP3.ColumnCount = 3
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TLP3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TLP3.Controls.Add(Me.RB_Aqaratinvist, 2, 0)
        Me.TLP3.Controls.Add(Me.RB_AqaratRrent, 0, 0)
        Me.TLP3.Controls.Add(Me.RB_AqaratSales, 1, 0)
        Me.TLP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP3.Location = New System.Drawing.Point(0, 0)
        Me.TLP3.Name = "TLP3"
        Me.TLP3.RowCount = 1
        Me.TLP3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP3.Size = New System.Drawing.Size(197, 53)
        Me.TLP3.TabIndex = 12
        '
        'RB_Aqaratinvist
        '
        Me.RB_Aqaratinvist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Aqaratinvist.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Aqaratinvist.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Aqaratinvist.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Aqaratinvist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Aqaratinvist.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.RB_Aqaratinvist.Image = Global.ZenmeRix.My.Resources.Resource1.format__1_
        Me.RB_Aqaratinvist.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Aqaratinvist.Location = New System.Drawing.Point(3, 3)
        Me.RB_Aqaratinvist.Name = "RB_Aqaratinvist"
        Me.RB_Aqaratinvist.Size = New System.Drawing.Size(61, 47)
        Me.RB_Aqaratinvist.TabIndex = 2
        Me.RB_Aqaratinvist.Text = "عقارات مستثمرة"
        Me.RB_Aqaratinvist.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Aqaratinvist.UseVisualStyleBackColor = True
        '
        'RB_AqaratRrent
        '
        Me.RB_AqaratRrent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_AqaratRrent.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_AqaratRrent.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_AqaratRrent.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_AqaratRrent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_AqaratRrent.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.RB_AqaratRrent.Image = Global.ZenmeRix.My.Resources.Resource1.Vendisplay
        Me.RB_AqaratRrent.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_AqaratRrent.Location = New System.Drawing.Point(135, 3)
        Me.RB_AqaratRrent.Name = "RB_AqaratRrent"
        Me.RB_AqaratRrent.Size = New System.Drawing.Size(59, 47)
        Me.RB_AqaratRrent.TabIndex = 0
        Me.RB_AqaratRrent.Text = "خدمات عقارية"
        Me.RB_AqaratRrent.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_AqaratRrent.UseVisualStyleBackColor = True
        '
        'RB_AqaratSales
        '
        Me.RB_AqaratSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_AqaratSales.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_AqaratSales.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_AqaratSales.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_AqaratSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_AqaratSales.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.RB_AqaratSales.Image = Global.ZenmeRix.My.Resources.Resource1.home__1_
        Me.RB_AqaratSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_AqaratSales.Location = New System.Drawing.Point(70, 3)
        Me.RB_AqaratSales.Name = "RB_AqaratSales"
        Me.RB_AqaratSales.Size = New System.Drawing.Size(59, 47)
        Me.RB_AqaratSales.TabIndex = 1
        Me.RB_AqaratSales.Text = "عقارات للبيع"
        Me.RB_AqaratSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_AqaratSales.UseVisualStyleBackColor = True
        '
        'Lab3
        '
        Me.Lab3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab3.Location = New System.Drawing.Point(0, 53)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(197, 16)
        Me.Lab3.TabIndex = 13
        Me.Lab3.Text = "العقارات"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_Akd)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(621, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(58, 69)
        Me.Panel2.TabIndex = 3
        '
        'RB_Akd
        '
        Me.RB_Akd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Akd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Akd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Akd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Akd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Akd.Image = Global.ZenmeRix.My.Resources.Resource1.Akod
        Me.RB_Akd.Location = New System.Drawing.Point(0, 0)
        Me.RB_Akd.Name = "RB_Akd"
        Me.RB_Akd.Size = New System.Drawing.Size(58, 53)
        Me.RB_Akd.TabIndex = 0
        Me.RB_Akd.Text = "عقود"
        Me.RB_Akd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Akd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(0, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "عمليات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 47)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "تنبهات"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MnHom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnHom"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 75)
        Me.TLAHom.ResumeLayout(False)
        Me.Panl1.ResumeLayout(False)
        Me.TLP1.ResumeLayout(False)
        Me.Panl2.ResumeLayout(False)
        Me.TLP2.ResumeLayout(False)
        Me.Panl4.ResumeLayout(False)
        Me.TLP4.ResumeLayout(False)
        Me.Panl3.ResumeLayout(False)
        Me.TLP3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLAHom As TableLayoutPanel
    Friend WithEvents Spl2 As Panel
    Friend WithEvents Spl3 As Panel
    Friend WithEvents Spl1 As Panel
    Friend WithEvents Panl1 As Panel
    Friend WithEvents TLP1 As TableLayoutPanel
    Friend WithEvents RB_Malak As Button
    Friend WithEvents RB_Mstagren As Button
    Friend WithEvents Lab1 As Label
    Friend WithEvents Panl2 As Panel
    Friend WithEvents TLP2 As TableLayoutPanel
    Friend WithEvents RB_SandKabd As Button
    Friend WithEvents RB_SandSarf As Button
    Friend WithEvents Lab2 As Label
    Friend WithEvents Panl3 As Panel
    Friend WithEvents TLP3 As TableLayoutPanel
    Friend WithEvents RB_AqaratSales As Button
    Friend WithEvents Lab3 As Label
    Friend WithEvents Panl4 As Panel
    Friend WithEvents TLP4 As TableLayoutPanel
    Friend WithEvents RB_Eshare As Button
    Friend WithEvents RB_EgaratOkhra As Button
    Friend WithEvents RB_GhatSarf As Button
    Friend WithEvents RB_Mokhatat As Button
    Friend WithEvents Lab4 As Label
    Friend WithEvents RB_TsgelTalbat As Button
    Friend WithEvents RB_KhadmatOkhra As Button
    Friend WithEvents RB_AqaratRrent As Button
    Friend WithEvents RB_Aqaratinvist As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RB_Akd As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
End Class
