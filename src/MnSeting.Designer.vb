<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnSeting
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
        Me.Panl4 = New System.Windows.Forms.Panel()
        Me.TLP4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RB_Backup = New System.Windows.Forms.Button()
        Me.RB_Users = New System.Windows.Forms.Button()
        Me.RB_FileMang = New System.Windows.Forms.Button()
        Me.RB_Sms = New System.Windows.Forms.Button()
        Me.RB_Brnch = New System.Windows.Forms.Button()
        Me.RB_SysOP = New System.Windows.Forms.Button()
        Me.RB_Import = New System.Windows.Forms.Button()
        Me.RB_Akd = New System.Windows.Forms.Button()
        Me.RB_Map = New System.Windows.Forms.Button()
        Me.RB_Emil = New System.Windows.Forms.Button()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.ButC = New System.Windows.Forms.Button()
        Me.ButY = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TLAHom.SuspendLayout()
        Me.Panl4.SuspendLayout()
        Me.TLP4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = NavBCol
        Me.TLAHom.ColumnCount = 1
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLAHom.Controls.Add(Me.Panl4, 0, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("", 8.0!)
        Me.TLAHom.ForeColor = NavFCol
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 75)
        Me.TLAHom.TabIndex = 2
        '
        'Panl4
        '
        Me.Panl4.Controls.Add(Me.TLP4)
        Me.Panl4.Controls.Add(Me.Lab4)
        Me.Panl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl4.Location = New System.Drawing.Point(3, 3)
        Me.Panl4.Name = "Panl4"
        Me.Panl4.Size = New System.Drawing.Size(948, 69)
        Me.Panl4.TabIndex = 21
        '
        'TLP4
        '
        Me.TLP4.ColumnCount = 11
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TLP4.Controls.Add(Me.RB_Backup, 4, 0)
        Me.TLP4.Controls.Add(Me.RB_Users, 2, 0)
        Me.TLP4.Controls.Add(Me.RB_FileMang, 0, 0)
        Me.TLP4.Controls.Add(Me.RB_Sms, 5, 0)
        Me.TLP4.Controls.Add(Me.RB_Brnch, 3, 0)
        Me.TLP4.Controls.Add(Me.RB_SysOP, 1, 0)
        Me.TLP4.Controls.Add(Me.RB_Import, 9, 0)
        Me.TLP4.Controls.Add(Me.RB_Akd, 8, 0)
        Me.TLP4.Controls.Add(Me.RB_Map, 6, 0)
        Me.TLP4.Controls.Add(Me.RB_Emil, 7, 0)
        Me.TLP4.Controls.Add(Me.TableLayoutPanel1, 10, 0)
        Me.TLP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP4.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLP4.Location = New System.Drawing.Point(0, 0)
        Me.TLP4.Name = "TLP4"
        Me.TLP4.RowCount = 1
        Me.TLP4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP4.Size = New System.Drawing.Size(948, 53)
        Me.TLP4.TabIndex = 12
        '
        'RB_Backup
        '
        Me.RB_Backup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Backup.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Backup.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Backup.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Backup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Backup.Image = Global.ZenmeRix.My.Resources.Resources.Back
        Me.RB_Backup.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_Backup.Location = New System.Drawing.Point(521, 3)
        Me.RB_Backup.Name = "RB_Backup"
        Me.RB_Backup.Size = New System.Drawing.Size(80, 47)
        Me.RB_Backup.TabIndex = 10
        Me.RB_Backup.Text = ""
        Me.RB_Backup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Backup.UseVisualStyleBackColor = True
        '
        'RB_Users
        '
        Me.RB_Users.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Users.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Users.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Users.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Users.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Users.Image = Global.ZenmeRix.My.Resources.Resources.Users
        Me.RB_Users.Location = New System.Drawing.Point(693, 3)
        Me.RB_Users.Name = "RB_Users"
        Me.RB_Users.Size = New System.Drawing.Size(80, 47)
        Me.RB_Users.TabIndex = 9
        Me.RB_Users.Text = ""
        Me.RB_Users.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Users.UseVisualStyleBackColor = True
        '
        'RB_FileMang
        '
        Me.RB_FileMang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_FileMang.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_FileMang.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_FileMang.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_FileMang.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_FileMang.Image = Global.ZenmeRix.My.Resources.Resources.setting
        Me.RB_FileMang.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_FileMang.Location = New System.Drawing.Point(865, 3)
        Me.RB_FileMang.Name = "RB_FileMang"
        Me.RB_FileMang.Size = New System.Drawing.Size(80, 47)
        Me.RB_FileMang.TabIndex = 7
        Me.RB_FileMang.Text = ""
        Me.RB_FileMang.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_FileMang.UseVisualStyleBackColor = True
        '
        'RB_Sms
        '
        Me.RB_Sms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Sms.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Sms.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Sms.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Sms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Sms.Image = Global.ZenmeRix.My.Resources.Resources.Smss
        Me.RB_Sms.Location = New System.Drawing.Point(435, 3)
        Me.RB_Sms.Name = "RB_Sms"
        Me.RB_Sms.Size = New System.Drawing.Size(80, 47)
        Me.RB_Sms.TabIndex = 14
        Me.RB_Sms.Text = ""
        Me.RB_Sms.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Sms.UseVisualStyleBackColor = True
        '
        'RB_Brnch
        '
        Me.RB_Brnch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Brnch.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Brnch.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Brnch.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Brnch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Brnch.Image = Global.ZenmeRix.My.Resources.Resources.Branch_64
        Me.RB_Brnch.Location = New System.Drawing.Point(607, 3)
        Me.RB_Brnch.Name = "RB_Brnch"
        Me.RB_Brnch.Size = New System.Drawing.Size(80, 47)
        Me.RB_Brnch.TabIndex = 13
        Me.RB_Brnch.Text = ""
        Me.RB_Brnch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Brnch.UseVisualStyleBackColor = True
        '
        'RB_SysOP
        '
        Me.RB_SysOP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_SysOP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_SysOP.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_SysOP.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_SysOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_SysOP.Image = Global.ZenmeRix.My.Resources.Resources.Opton
        Me.RB_SysOP.Location = New System.Drawing.Point(779, 3)
        Me.RB_SysOP.Name = "RB_SysOP"
        Me.RB_SysOP.Size = New System.Drawing.Size(80, 47)
        Me.RB_SysOP.TabIndex = 8
        Me.RB_SysOP.Text = ""
        Me.RB_SysOP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_SysOP.UseVisualStyleBackColor = True
        '
        'RB_Import
        '
        Me.RB_Import.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Import.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Import.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Import.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Import.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Import.Image = Global.ZenmeRix.My.Resources.Resources.Xl
        Me.RB_Import.Location = New System.Drawing.Point(91, 3)
        Me.RB_Import.Name = "RB_Import"
        Me.RB_Import.Size = New System.Drawing.Size(80, 47)
        Me.RB_Import.TabIndex = 12
        Me.RB_Import.Text = ""
        Me.RB_Import.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Import.UseVisualStyleBackColor = True
        '
        'RB_Akd
        '
        Me.RB_Akd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Akd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Akd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Akd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Akd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Akd.Image = Global.ZenmeRix.My.Resources.Resources.Akod
        Me.RB_Akd.Location = New System.Drawing.Point(177, 3)
        Me.RB_Akd.Name = "RB_Akd"
        Me.RB_Akd.Size = New System.Drawing.Size(80, 47)
        Me.RB_Akd.TabIndex = 11
        Me.RB_Akd.Text = ""
        Me.RB_Akd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Akd.UseVisualStyleBackColor = True
        '
        'RB_Map
        '
        Me.RB_Map.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Map.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Map.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Map.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Map.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Map.Image = Global.ZenmeRix.My.Resources.Resources.Map1
        Me.RB_Map.Location = New System.Drawing.Point(349, 3)
        Me.RB_Map.Name = "RB_Map"
        Me.RB_Map.Size = New System.Drawing.Size(80, 47)
        Me.RB_Map.TabIndex = 15
        Me.RB_Map.Text = ""
        Me.RB_Map.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Map.UseVisualStyleBackColor = True
        '
        'RB_Emil
        '
        Me.RB_Emil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_Emil.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Emil.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_Emil.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_Emil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Emil.Image = Global.ZenmeRix.My.Resources.Resources.LollLoggo
        Me.RB_Emil.Location = New System.Drawing.Point(263, 3)
        Me.RB_Emil.Name = "RB_Emil"
        Me.RB_Emil.Size = New System.Drawing.Size(80, 47)
        Me.RB_Emil.TabIndex = 16
        Me.RB_Emil.Text = ""
        Me.RB_Emil.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Emil.UseVisualStyleBackColor = True
        '
        'Lab4
        '
        Me.Lab4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab4.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab4.Location = New System.Drawing.Point(0, 53)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(948, 16)
        Me.Lab4.TabIndex = 13
        Me.Lab4.Text = ""
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButC
        '
        Me.ButC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButC.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.ButC.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButC.Location = New System.Drawing.Point(0, 0)
        Me.ButC.Margin = New System.Windows.Forms.Padding(0)
        Me.ButC.Name = "ButC"
        Me.ButC.Size = New System.Drawing.Size(88, 26)
        Me.ButC.TabIndex = 12
        Me.ButC.Text = ""
        Me.ButC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButC.UseVisualStyleBackColor = True
        '
        'ButY
        '
        Me.ButY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButY.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButY.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.ButY.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButY.Location = New System.Drawing.Point(0, 26)
        Me.ButY.Margin = New System.Windows.Forms.Padding(0)
        Me.ButY.Name = "ButY"
        Me.ButY.Size = New System.Drawing.Size(88, 27)
        Me.ButY.TabIndex = 13
        Me.ButY.Text = ""
        Me.ButY.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButY.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButY, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButC, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(88, 53)
        Me.TableLayoutPanel1.TabIndex = 17
        '
        'MnSeting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnSeting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 75)
        Me.TLAHom.ResumeLayout(False)
        Me.Panl4.ResumeLayout(False)
        Me.TLP4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLAHom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panl4 As System.Windows.Forms.Panel
    Friend WithEvents TLP4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RB_FileMang As System.Windows.Forms.Button
    Friend WithEvents RB_Backup As System.Windows.Forms.Button
    Friend WithEvents RB_Akd As System.Windows.Forms.Button
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents RB_Users As System.Windows.Forms.Button
    Friend WithEvents RB_SysOP As System.Windows.Forms.Button
    Friend WithEvents RB_Import As System.Windows.Forms.Button
    Friend WithEvents RB_Brnch As System.Windows.Forms.Button
    Friend WithEvents RB_Sms As System.Windows.Forms.Button
    Friend WithEvents RB_Map As System.Windows.Forms.Button
    Friend WithEvents RB_Emil As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButY As System.Windows.Forms.Button
    Friend WithEvents ButC As System.Windows.Forms.Button
End Class
