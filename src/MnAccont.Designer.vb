<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnAccont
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SndKMn = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SndKTo = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_PrentSandKabd = New System.Windows.Forms.Button()
        Me.RB_BahsSandKabd = New System.Windows.Forms.Button()
        Me.RB_ArdSandKabd = New System.Windows.Forms.Button()
        Me.RB_SandKabd1 = New System.Windows.Forms.Button()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Panl3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_PrentSandS = New System.Windows.Forms.Button()
        Me.RB_BahsSandS = New System.Windows.Forms.Button()
        Me.RB_ArdSandS = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SndSMn = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SndSTo = New System.Windows.Forms.DateTimePicker()
        Me.RB_SandSarf1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_BahsHarktSandoq = New System.Windows.Forms.Button()
        Me.RB_ArdHarktSandoq = New System.Windows.Forms.Button()
        Me.RB_PrentHarktSandoq = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.SndoqMn = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SndoqTo = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TLAHom.SuspendLayout()
        Me.Panl1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panl3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TLAHom.ColumnCount = 6
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panl3, 2, 0)
        Me.TLAHom.Controls.Add(Me.Panel2, 4, 0)
        Me.TLAHom.Controls.Add(Me.Panel4, 3, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLAHom.ForeColor = System.Drawing.Color.White
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.TabIndex = 2
        '
        'Panl1
        '
        Me.Panl1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panl1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panl1.Controls.Add(Me.RB_SandKabd1)
        Me.Panl1.Controls.Add(Me.Lab1)
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(632, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(319, 77)
        Me.Panl1.TabIndex = 22
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.SndKMn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SndKTo, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(245, 29)
        Me.TableLayoutPanel2.TabIndex = 16
        '
        'SndKMn
        '
        Me.SndKMn.CustomFormat = "yyyy/MM/dd"
        Me.SndKMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndKMn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndKMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndKMn.Location = New System.Drawing.Point(127, 3)
        Me.SndKMn.Name = "SndKMn"
        Me.SndKMn.RightToLeftLayout = True
        Me.SndKMn.Size = New System.Drawing.Size(79, 21)
        Me.SndKMn.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(212, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 29)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "الى"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(91, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "من"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndKTo
        '
        Me.SndKTo.CustomFormat = "yyyy/MM/dd"
        Me.SndKTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndKTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndKTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndKTo.Location = New System.Drawing.Point(3, 3)
        Me.SndKTo.Name = "SndKTo"
        Me.SndKTo.RightToLeftLayout = True
        Me.SndKTo.Size = New System.Drawing.Size(82, 21)
        Me.SndKTo.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.RB_PrentSandKabd, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB_BahsSandKabd, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB_ArdSandKabd, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(245, 32)
        Me.TableLayoutPanel1.TabIndex = 15
        '
        'RB_PrentSandKabd
        '
        Me.RB_PrentSandKabd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_PrentSandKabd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrentSandKabd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrentSandKabd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrentSandKabd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrentSandKabd.Image = Global.ZenmeRix.My.Resources.Resources.icons8_select_52
        Me.RB_PrentSandKabd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_PrentSandKabd.Location = New System.Drawing.Point(3, 4)
        Me.RB_PrentSandKabd.Name = "RB_PrentSandKabd"
        Me.RB_PrentSandKabd.Size = New System.Drawing.Size(77, 25)
        Me.RB_PrentSandKabd.TabIndex = 6
        Me.RB_PrentSandKabd.Text = "برنت"
        Me.RB_PrentSandKabd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_PrentSandKabd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_PrentSandKabd.UseVisualStyleBackColor = True
        '
        'RB_BahsSandKabd
        '
        Me.RB_BahsSandKabd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_BahsSandKabd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_BahsSandKabd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_BahsSandKabd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_BahsSandKabd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_BahsSandKabd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_BahsSandKabd.Location = New System.Drawing.Point(86, 4)
        Me.RB_BahsSandKabd.Name = "RB_BahsSandKabd"
        Me.RB_BahsSandKabd.Size = New System.Drawing.Size(75, 25)
        Me.RB_BahsSandKabd.TabIndex = 5
        Me.RB_BahsSandKabd.Text = "بحث"
        Me.RB_BahsSandKabd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_BahsSandKabd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_BahsSandKabd.UseVisualStyleBackColor = True
        '
        'RB_ArdSandKabd
        '
        Me.RB_ArdSandKabd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_ArdSandKabd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdSandKabd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdSandKabd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdSandKabd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdSandKabd.Image = Global.ZenmeRix.My.Resources.Resources.AstRep
        Me.RB_ArdSandKabd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_ArdSandKabd.Location = New System.Drawing.Point(167, 4)
        Me.RB_ArdSandKabd.Name = "RB_ArdSandKabd"
        Me.RB_ArdSandKabd.Size = New System.Drawing.Size(75, 25)
        Me.RB_ArdSandKabd.TabIndex = 4
        Me.RB_ArdSandKabd.Text = "عرض"
        Me.RB_ArdSandKabd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_ArdSandKabd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdSandKabd.UseVisualStyleBackColor = True
        '
        'RB_SandKabd1
        '
        Me.RB_SandKabd1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RB_SandKabd1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_SandKabd1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_SandKabd1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_SandKabd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_SandKabd1.Image = Global.ZenmeRix.My.Resources.Resources.SdKabd
        Me.RB_SandKabd1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_SandKabd1.Location = New System.Drawing.Point(245, 0)
        Me.RB_SandKabd1.Name = "RB_SandKabd1"
        Me.RB_SandKabd1.Size = New System.Drawing.Size(74, 61)
        Me.RB_SandKabd1.TabIndex = 1
        Me.RB_SandKabd1.Text = "الصندوق"
        Me.RB_SandKabd1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_SandKabd1.UseVisualStyleBackColor = True
        '
        'Lab1
        '
        Me.Lab1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab1.Location = New System.Drawing.Point(0, 61)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(319, 16)
        Me.Lab1.TabIndex = 13
        Me.Lab1.Text = "الصندوق"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(622, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(4, 77)
        Me.Spl2.TabIndex = 15
        '
        'Panl3
        '
        Me.Panl3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panl3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panl3.Controls.Add(Me.RB_SandSarf1)
        Me.Panl3.Controls.Add(Me.Label4)
        Me.Panl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl3.Location = New System.Drawing.Point(297, 3)
        Me.Panl3.Name = "Panl3"
        Me.Panl3.Size = New System.Drawing.Size(319, 77)
        Me.Panl3.TabIndex = 20
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Controls.Add(Me.RB_PrentSandS, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RB_BahsSandS, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RB_ArdSandS, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 29)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(245, 32)
        Me.TableLayoutPanel3.TabIndex = 19
        '
        'RB_PrentSandS
        '
        Me.RB_PrentSandS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_PrentSandS.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrentSandS.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrentSandS.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrentSandS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrentSandS.Image = Global.ZenmeRix.My.Resources.Resources.icons8_select_52
        Me.RB_PrentSandS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_PrentSandS.Location = New System.Drawing.Point(3, 4)
        Me.RB_PrentSandS.Name = "RB_PrentSandS"
        Me.RB_PrentSandS.Size = New System.Drawing.Size(77, 25)
        Me.RB_PrentSandS.TabIndex = 12
        Me.RB_PrentSandS.Text = "برنت"
        Me.RB_PrentSandS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_PrentSandS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_PrentSandS.UseVisualStyleBackColor = True
        '
        'RB_BahsSandS
        '
        Me.RB_BahsSandS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_BahsSandS.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_BahsSandS.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_BahsSandS.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_BahsSandS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_BahsSandS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_BahsSandS.Location = New System.Drawing.Point(86, 4)
        Me.RB_BahsSandS.Name = "RB_BahsSandS"
        Me.RB_BahsSandS.Size = New System.Drawing.Size(75, 25)
        Me.RB_BahsSandS.TabIndex = 11
        Me.RB_BahsSandS.Text = "بحث"
        Me.RB_BahsSandS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_BahsSandS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_BahsSandS.UseVisualStyleBackColor = True
        '
        'RB_ArdSandS
        '
        Me.RB_ArdSandS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_ArdSandS.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdSandS.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdSandS.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdSandS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdSandS.Image = Global.ZenmeRix.My.Resources.Resources.AstRep
        Me.RB_ArdSandS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_ArdSandS.Location = New System.Drawing.Point(167, 4)
        Me.RB_ArdSandS.Name = "RB_ArdSandS"
        Me.RB_ArdSandS.Size = New System.Drawing.Size(75, 25)
        Me.RB_ArdSandS.TabIndex = 10
        Me.RB_ArdSandS.Text = "عرض"
        Me.RB_ArdSandS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_ArdSandS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdSandS.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.SndSMn, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.SndSTo, 3, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(245, 23)
        Me.TableLayoutPanel4.TabIndex = 17
        '
        'SndSMn
        '
        Me.SndSMn.CustomFormat = "yyyy/MM/dd"
        Me.SndSMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndSMn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndSMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndSMn.Location = New System.Drawing.Point(127, 3)
        Me.SndSMn.Name = "SndSMn"
        Me.SndSMn.RightToLeftLayout = True
        Me.SndSMn.Size = New System.Drawing.Size(79, 21)
        Me.SndSMn.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(212, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "الى"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(91, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "من"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndSTo
        '
        Me.SndSTo.CustomFormat = "yyyy/MM/dd"
        Me.SndSTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndSTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndSTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndSTo.Location = New System.Drawing.Point(3, 3)
        Me.SndSTo.Name = "SndSTo"
        Me.SndSTo.RightToLeftLayout = True
        Me.SndSTo.Size = New System.Drawing.Size(82, 21)
        Me.SndSTo.TabIndex = 9
        '
        'RB_SandSarf1
        '
        Me.RB_SandSarf1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RB_SandSarf1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_SandSarf1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_SandSarf1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_SandSarf1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_SandSarf1.Image = Global.ZenmeRix.My.Resources.Resources.SndSarf1
        Me.RB_SandSarf1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_SandSarf1.Location = New System.Drawing.Point(245, 0)
        Me.RB_SandSarf1.Name = "RB_SandSarf1"
        Me.RB_SandSarf1.Size = New System.Drawing.Size(74, 61)
        Me.RB_SandSarf1.TabIndex = 7
        Me.RB_SandSarf1.Text = "الصندوق"
        Me.RB_SandSarf1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_SandSarf1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Location = New System.Drawing.Point(0, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(319, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "الصندوق"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(35, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(246, 77)
        Me.Panel2.TabIndex = 24
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33444!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33444!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33112!))
        Me.TableLayoutPanel6.Controls.Add(Me.RB_BahsHarktSandoq, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RB_ArdHarktSandoq, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RB_PrentHarktSandoq, 2, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 29)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(246, 32)
        Me.TableLayoutPanel6.TabIndex = 20
        '
        'RB_BahsHarktSandoq
        '
        Me.RB_BahsHarktSandoq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_BahsHarktSandoq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_BahsHarktSandoq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_BahsHarktSandoq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_BahsHarktSandoq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_BahsHarktSandoq.Font = New System.Drawing.Font("Cambria", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RB_BahsHarktSandoq.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_BahsHarktSandoq.Location = New System.Drawing.Point(85, 4)
        Me.RB_BahsHarktSandoq.Name = "RB_BahsHarktSandoq"
        Me.RB_BahsHarktSandoq.Size = New System.Drawing.Size(76, 25)
        Me.RB_BahsHarktSandoq.TabIndex = 16
        Me.RB_BahsHarktSandoq.Text = "بحث"
        Me.RB_BahsHarktSandoq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_BahsHarktSandoq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_BahsHarktSandoq.UseVisualStyleBackColor = True
        '
        'RB_ArdHarktSandoq
        '
        Me.RB_ArdHarktSandoq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_ArdHarktSandoq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_ArdHarktSandoq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_ArdHarktSandoq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_ArdHarktSandoq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_ArdHarktSandoq.Image = Global.ZenmeRix.My.Resources.Resources.AstRep
        Me.RB_ArdHarktSandoq.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_ArdHarktSandoq.Location = New System.Drawing.Point(167, 4)
        Me.RB_ArdHarktSandoq.Name = "RB_ArdHarktSandoq"
        Me.RB_ArdHarktSandoq.Size = New System.Drawing.Size(76, 25)
        Me.RB_ArdHarktSandoq.TabIndex = 15
        Me.RB_ArdHarktSandoq.Text = "عرض"
        Me.RB_ArdHarktSandoq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_ArdHarktSandoq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_ArdHarktSandoq.UseVisualStyleBackColor = True
        '
        'RB_PrentHarktSandoq
        '
        Me.RB_PrentHarktSandoq.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RB_PrentHarktSandoq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_PrentHarktSandoq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_PrentHarktSandoq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_PrentHarktSandoq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_PrentHarktSandoq.Image = Global.ZenmeRix.My.Resources.Resources.icons8_select_52
        Me.RB_PrentHarktSandoq.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_PrentHarktSandoq.Location = New System.Drawing.Point(3, 4)
        Me.RB_PrentHarktSandoq.Name = "RB_PrentHarktSandoq"
        Me.RB_PrentHarktSandoq.Size = New System.Drawing.Size(76, 25)
        Me.RB_PrentHarktSandoq.TabIndex = 17
        Me.RB_PrentHarktSandoq.Text = "برنت"
        Me.RB_PrentHarktSandoq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RB_PrentHarktSandoq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_PrentHarktSandoq.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.SndoqMn, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.SndoqTo, 3, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(246, 23)
        Me.TableLayoutPanel5.TabIndex = 18
        '
        'SndoqMn
        '
        Me.SndoqMn.CustomFormat = "yyyy/MM/dd"
        Me.SndoqMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndoqMn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndoqMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndoqMn.Location = New System.Drawing.Point(127, 3)
        Me.SndoqMn.Name = "SndoqMn"
        Me.SndoqMn.RightToLeftLayout = True
        Me.SndoqMn.Size = New System.Drawing.Size(80, 21)
        Me.SndoqMn.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(213, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "الى"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(91, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "من"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndoqTo
        '
        Me.SndoqTo.CustomFormat = "yyyy/MM/dd"
        Me.SndoqTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndoqTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndoqTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SndoqTo.Location = New System.Drawing.Point(3, 3)
        Me.SndoqTo.Name = "SndoqTo"
        Me.SndoqTo.RightToLeftLayout = True
        Me.SndoqTo.Size = New System.Drawing.Size(82, 21)
        Me.SndoqTo.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Location = New System.Drawing.Point(0, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(246, 16)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "حرك سند صرف"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(287, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(4, 77)
        Me.Panel4.TabIndex = 26
        '
        'MnAccont
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnAccont"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 83)
        Me.TLAHom.ResumeLayout(False)
        Me.Panl1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panl3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLAHom As TableLayoutPanel
    Friend WithEvents Spl2 As Panel
    Friend WithEvents Panl3 As Panel
    Friend WithEvents Panl1 As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents SndKTo As DateTimePicker
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Lab1 As Label
    Friend WithEvents SndKMn As DateTimePicker
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents SndSMn As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents SndSTo As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents RB_PrentSandKabd As Button
    Friend WithEvents RB_BahsSandKabd As Button
    Friend WithEvents RB_ArdSandKabd As Button
    Friend WithEvents RB_SandKabd1 As Button
    Friend WithEvents RB_SandSarf1 As Button
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents RB_PrentSandS As Button
    Friend WithEvents RB_BahsSandS As Button
    Friend WithEvents RB_ArdSandS As Button
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents RB_PrentHarktSandoq As Button
    Friend WithEvents RB_ArdHarktSandoq As Button
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents SndoqMn As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents SndoqTo As DateTimePicker
    Friend WithEvents RB_BahsHarktSandoq As Button
End Class
