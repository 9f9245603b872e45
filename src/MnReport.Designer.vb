<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnReport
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
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.RB_MosafatEstrha = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RB_MstagryEstrha = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RB_MosafatMathra = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RB_MstagryMathra = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panl3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RB_MosafatMrakez = New System.Windows.Forms.Button()
        Me.RB_MstagryMrakez = New System.Windows.Forms.Button()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.RB_MosafatMard = New System.Windows.Forms.Button()
        Me.RB_MstagryMard = New System.Windows.Forms.Button()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RB_MosafatWrsh = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RB_MstagryWrsh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panl1 = New System.Windows.Forms.Panel()
        Me.TLP1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.RB_MosafatAmaer = New System.Windows.Forms.Button()
        Me.RB_MstagryAmaer = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RB_MosafatMahlat = New System.Windows.Forms.Button()
        Me.RB_MstagryMahlat = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RB_MosafatGrf = New System.Windows.Forms.Button()
        Me.RB_MstagryGrf = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RB_MosafatShaqq = New System.Windows.Forms.Button()
        Me.RB_MstagryShaqq = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Spl2 = New System.Windows.Forms.Panel()
        Me.Spl1 = New System.Windows.Forms.Panel()
        Me.Panl2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RB_MosafatVill = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RB_MstagryVill = New System.Windows.Forms.Button()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Panl4 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RB_MosafatArady = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RB_MstagryArady = New System.Windows.Forms.Button()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Spl3 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RB_MosafatMstoda = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RB_MstagryMstoda = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TLAHom.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panl3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panl1.SuspendLayout()
        Me.TLP1.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panl2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panl4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLAHom
        '
        Me.TLAHom.BackColor = NavBCol
        Me.TLAHom.ColumnCount = 15
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.47412!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.47592!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLAHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.841659!))
        Me.TLAHom.Controls.Add(Me.Panel19, 14, 0)
        Me.TLAHom.Controls.Add(Me.Panel17, 12, 0)
        Me.TLAHom.Controls.Add(Me.Panl3, 4, 0)
        Me.TLAHom.Controls.Add(Me.Panel16, 13, 0)
        Me.TLAHom.Controls.Add(Me.Panel11, 11, 0)
        Me.TLAHom.Controls.Add(Me.Panel12, 8, 0)
        Me.TLAHom.Controls.Add(Me.Panl1, 0, 0)
        Me.TLAHom.Controls.Add(Me.Spl2, 3, 0)
        Me.TLAHom.Controls.Add(Me.Spl1, 1, 0)
        Me.TLAHom.Controls.Add(Me.Panl2, 2, 0)
        Me.TLAHom.Controls.Add(Me.Panl4, 6, 0)
        Me.TLAHom.Controls.Add(Me.Panel9, 7, 0)
        Me.TLAHom.Controls.Add(Me.Panel10, 9, 0)
        Me.TLAHom.Controls.Add(Me.Spl3, 5, 0)
        Me.TLAHom.Controls.Add(Me.Panel14, 10, 0)
        Me.TLAHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLAHom.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TLAHom.ForeColor = NavFCol
        Me.TLAHom.Location = New System.Drawing.Point(0, 0)
        Me.TLAHom.Name = "TLAHom"
        Me.TLAHom.RowCount = 1
        Me.TLAHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLAHom.Size = New System.Drawing.Size(954, 78)
        Me.TLAHom.TabIndex = 2
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.Label12)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(85, 72)
        Me.Panel19.TabIndex = 28
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.RB_MosafatEstrha)
        Me.Panel20.Controls.Add(Me.Label11)
        Me.Panel20.Controls.Add(Me.RB_MstagryEstrha)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(85, 56)
        Me.Panel20.TabIndex = 16
        '
        'RB_MosafatEstrha
        '
        Me.RB_MosafatEstrha.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatEstrha.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatEstrha.FlatAppearance.BorderSize = 0
        Me.RB_MosafatEstrha.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatEstrha.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatEstrha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatEstrha.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatEstrha.Name = "RB_MosafatEstrha"
        Me.RB_MosafatEstrha.Size = New System.Drawing.Size(85, 23)
        Me.RB_MosafatEstrha.TabIndex = 6
        Me.RB_MosafatEstrha.Text = "أسهم"
        Me.RB_MosafatEstrha.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatEstrha.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label11.Location = New System.Drawing.Point(0, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 1)
        Me.Label11.TabIndex = 15
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryEstrha
        '
        Me.RB_MstagryEstrha.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryEstrha.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryEstrha.FlatAppearance.BorderSize = 0
        Me.RB_MstagryEstrha.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryEstrha.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryEstrha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryEstrha.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryEstrha.Name = "RB_MstagryEstrha"
        Me.RB_MstagryEstrha.Size = New System.Drawing.Size(85, 23)
        Me.RB_MstagryEstrha.TabIndex = 7
        Me.RB_MstagryEstrha.Text = "أسهم"
        Me.RB_MstagryEstrha.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryEstrha.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "أسهم بنكية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.Label10)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(101, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(83, 72)
        Me.Panel17.TabIndex = 28
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.RB_MosafatMathra)
        Me.Panel18.Controls.Add(Me.Label9)
        Me.Panel18.Controls.Add(Me.RB_MstagryMathra)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(83, 56)
        Me.Panel18.TabIndex = 16
        '
        'RB_MosafatMathra
        '
        Me.RB_MosafatMathra.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatMathra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatMathra.FlatAppearance.BorderSize = 0
        Me.RB_MosafatMathra.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatMathra.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatMathra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatMathra.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatMathra.Name = "RB_MosafatMathra"
        Me.RB_MosafatMathra.Size = New System.Drawing.Size(83, 23)
        Me.RB_MosafatMathra.TabIndex = 6
        Me.RB_MosafatMathra.Text = "ودائع ثابتة"
        Me.RB_MosafatMathra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatMathra.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(0, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 1)
        Me.Label9.TabIndex = 15
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryMathra
        '
        Me.RB_MstagryMathra.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryMathra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryMathra.FlatAppearance.BorderSize = 0
        Me.RB_MstagryMathra.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryMathra.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryMathra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryMathra.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryMathra.Name = "RB_MstagryMathra"
        Me.RB_MstagryMathra.Size = New System.Drawing.Size(83, 23)
        Me.RB_MstagryMathra.TabIndex = 7
        Me.RB_MstagryMathra.Text = "مدخرات"
        Me.RB_MstagryMathra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryMathra.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 16)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "ودائع"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panl3
        '
        Me.Panl3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panl3.Controls.Add(Me.Panel7)
        Me.Panl3.Controls.Add(Me.Lab3)
        Me.Panl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl3.Location = New System.Drawing.Point(485, 3)
        Me.Panl3.Name = "Panl3"
        Me.Panl3.Size = New System.Drawing.Size(97, 72)
        Me.Panl3.TabIndex = 21
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel28, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel29, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(97, 53)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RB_MosafatMrakez)
        Me.Panel23.Controls.Add(Me.RB_MstagryMrakez)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(75, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(19, 47)
        Me.Panel23.TabIndex = 26
        '
        'RB_MosafatMrakez
        '
        Me.RB_MosafatMrakez.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatMrakez.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatMrakez.FlatAppearance.BorderSize = 0
        Me.RB_MosafatMrakez.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatMrakez.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatMrakez.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatMrakez.Image = Global.ZenmeRix.My.Resources.Resources._141885726_stop
        Me.RB_MosafatMrakez.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatMrakez.Name = "RB_MosafatMrakez"
        Me.RB_MosafatMrakez.Size = New System.Drawing.Size(19, 23)
        Me.RB_MosafatMrakez.TabIndex = 4
        Me.RB_MosafatMrakez.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatMrakez.UseVisualStyleBackColor = True
        '
        'RB_MstagryMrakez
        '
        Me.RB_MstagryMrakez.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryMrakez.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryMrakez.FlatAppearance.BorderSize = 0
        Me.RB_MstagryMrakez.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryMrakez.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryMrakez.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryMrakez.Image = Global.ZenmeRix.My.Resources.Resources._1418864308_add
        Me.RB_MstagryMrakez.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryMrakez.Name = "RB_MstagryMrakez"
        Me.RB_MstagryMrakez.Size = New System.Drawing.Size(19, 23)
        Me.RB_MstagryMrakez.TabIndex = 5
        Me.RB_MstagryMrakez.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryMrakez.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.RB_MosafatMard)
        Me.Panel28.Controls.Add(Me.RB_MstagryMard)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(3, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(59, 47)
        Me.Panel28.TabIndex = 22
        '
        'RB_MosafatMard
        '
        Me.RB_MosafatMard.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatMard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatMard.FlatAppearance.BorderSize = 0
        Me.RB_MosafatMard.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatMard.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatMard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatMard.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatMard.Name = "RB_MosafatMard"
        Me.RB_MosafatMard.Size = New System.Drawing.Size(59, 23)
        Me.RB_MosafatMard.TabIndex = 4
        Me.RB_MosafatMard.Text = "ترخيص"
        Me.RB_MosafatMard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatMard.UseVisualStyleBackColor = True
        '
        'RB_MstagryMard
        '
        Me.RB_MstagryMard.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryMard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryMard.FlatAppearance.BorderSize = 0
        Me.RB_MstagryMard.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryMard.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryMard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryMard.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryMard.Name = "RB_MstagryMard"
        Me.RB_MstagryMard.Size = New System.Drawing.Size(59, 23)
        Me.RB_MstagryMard.TabIndex = 5
        Me.RB_MstagryMard.Text = "رخص"
        Me.RB_MstagryMard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryMard.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Location = New System.Drawing.Point(68, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1, 47)
        Me.Panel29.TabIndex = 25
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 55)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(97, 1)
        Me.Panel7.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 1)
        Me.Label5.TabIndex = 15
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab3
        '
        Me.Lab3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab3.Location = New System.Drawing.Point(0, 56)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(97, 16)
        Me.Lab3.TabIndex = 13
        Me.Lab3.Text = "تراخيص"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel16.Location = New System.Drawing.Point(94, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 72)
        Me.Panel16.TabIndex = 17
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel11.Location = New System.Drawing.Point(190, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 72)
        Me.Panel11.TabIndex = 17
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(293, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(83, 72)
        Me.Panel12.TabIndex = 26
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.RB_MosafatWrsh)
        Me.Panel13.Controls.Add(Me.Label7)
        Me.Panel13.Controls.Add(Me.RB_MstagryWrsh)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(83, 56)
        Me.Panel13.TabIndex = 17
        '
        'RB_MosafatWrsh
        '
        Me.RB_MosafatWrsh.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatWrsh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatWrsh.FlatAppearance.BorderSize = 0
        Me.RB_MosafatWrsh.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatWrsh.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatWrsh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatWrsh.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatWrsh.Name = "RB_MosafatWrsh"
        Me.RB_MosafatWrsh.Size = New System.Drawing.Size(83, 23)
        Me.RB_MosafatWrsh.TabIndex = 6
        Me.RB_MosafatWrsh.Text = "محافظ استثمار"
        Me.RB_MosafatWrsh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatWrsh.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label7.Location = New System.Drawing.Point(0, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 1)
        Me.Label7.TabIndex = 15
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryWrsh
        '
        Me.RB_MstagryWrsh.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryWrsh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryWrsh.FlatAppearance.BorderSize = 0
        Me.RB_MstagryWrsh.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryWrsh.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryWrsh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryWrsh.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryWrsh.Name = "RB_MstagryWrsh"
        Me.RB_MstagryWrsh.Size = New System.Drawing.Size(83, 23)
        Me.RB_MstagryWrsh.TabIndex = 7
        Me.RB_MstagryWrsh.Text = "مؤسسات"
        Me.RB_MstagryWrsh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryWrsh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "مؤسسات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panl1
        '
        Me.Panl1.Controls.Add(Me.TLP1)
        Me.Panl1.Controls.Add(Me.Lab1)
        Me.Panl1.Controls.Add(Me.Label3)
        Me.Panl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl1.Location = New System.Drawing.Point(691, 3)
        Me.Panl1.Name = "Panl1"
        Me.Panl1.Size = New System.Drawing.Size(260, 72)
        Me.Panl1.TabIndex = 22
        '
        'TLP1
        '
        Me.TLP1.ColumnCount = 7
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLP1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP1.Controls.Add(Me.Panel22, 0, 0)
        Me.TLP1.Controls.Add(Me.Panel5, 6, 0)
        Me.TLP1.Controls.Add(Me.Panel2, 4, 0)
        Me.TLP1.Controls.Add(Me.Panel4, 5, 0)
        Me.TLP1.Controls.Add(Me.Panel3, 3, 0)
        Me.TLP1.Controls.Add(Me.Panel1, 2, 0)
        Me.TLP1.Controls.Add(Me.Panel21, 1, 0)
        Me.TLP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP1.Location = New System.Drawing.Point(0, 0)
        Me.TLP1.Name = "TLP1"
        Me.TLP1.RowCount = 1
        Me.TLP1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP1.Size = New System.Drawing.Size(260, 55)
        Me.TLP1.TabIndex = 12
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.RB_MosafatAmaer)
        Me.Panel22.Controls.Add(Me.RB_MstagryAmaer)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(233, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(24, 49)
        Me.Panel22.TabIndex = 26
        '
        'RB_MosafatAmaer
        '
        Me.RB_MosafatAmaer.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatAmaer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatAmaer.FlatAppearance.BorderSize = 0
        Me.RB_MosafatAmaer.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatAmaer.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatAmaer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatAmaer.Image = Global.ZenmeRix.My.Resources.Resources._141885726_stop
        Me.RB_MosafatAmaer.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatAmaer.Name = "RB_MosafatAmaer"
        Me.RB_MosafatAmaer.Size = New System.Drawing.Size(24, 23)
        Me.RB_MosafatAmaer.TabIndex = 4
        Me.RB_MosafatAmaer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatAmaer.UseVisualStyleBackColor = True
        '
        'RB_MstagryAmaer
        '
        Me.RB_MstagryAmaer.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryAmaer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryAmaer.FlatAppearance.BorderSize = 0
        Me.RB_MstagryAmaer.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryAmaer.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryAmaer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryAmaer.Image = Global.ZenmeRix.My.Resources.Resources._1418864308_add
        Me.RB_MstagryAmaer.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryAmaer.Name = "RB_MstagryAmaer"
        Me.RB_MstagryAmaer.Size = New System.Drawing.Size(24, 23)
        Me.RB_MstagryAmaer.TabIndex = 5
        Me.RB_MstagryAmaer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryAmaer.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RB_MosafatMahlat)
        Me.Panel5.Controls.Add(Me.RB_MstagryMahlat)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(65, 49)
        Me.Panel5.TabIndex = 24
        '
        'RB_MosafatMahlat
        '
        Me.RB_MosafatMahlat.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatMahlat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatMahlat.FlatAppearance.BorderSize = 0
        Me.RB_MosafatMahlat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatMahlat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatMahlat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatMahlat.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatMahlat.Name = "RB_MosafatMahlat"
        Me.RB_MosafatMahlat.Size = New System.Drawing.Size(65, 23)
        Me.RB_MosafatMahlat.TabIndex = 4
        Me.RB_MosafatMahlat.Text = "محلات"
        Me.RB_MosafatMahlat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatMahlat.UseVisualStyleBackColor = True
        '
        'RB_MstagryMahlat
        '
        Me.RB_MstagryMahlat.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryMahlat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryMahlat.FlatAppearance.BorderSize = 0
        Me.RB_MstagryMahlat.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryMahlat.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryMahlat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryMahlat.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryMahlat.Name = "RB_MstagryMahlat"
        Me.RB_MstagryMahlat.Size = New System.Drawing.Size(65, 23)
        Me.RB_MstagryMahlat.TabIndex = 5
        Me.RB_MstagryMahlat.Text = "مخلات"
        Me.RB_MstagryMahlat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryMahlat.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_MosafatGrf)
        Me.Panel2.Controls.Add(Me.RB_MstagryGrf)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(81, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(63, 49)
        Me.Panel2.TabIndex = 23
        '
        'RB_MosafatGrf
        '
        Me.RB_MosafatGrf.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatGrf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatGrf.FlatAppearance.BorderSize = 0
        Me.RB_MosafatGrf.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatGrf.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatGrf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatGrf.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatGrf.Name = "RB_MosafatGrf"
        Me.RB_MosafatGrf.Size = New System.Drawing.Size(63, 23)
        Me.RB_MosafatGrf.TabIndex = 4
        Me.RB_MosafatGrf.Text = "أموال"
        Me.RB_MosafatGrf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatGrf.UseVisualStyleBackColor = True
        '
        'RB_MstagryGrf
        '
        Me.RB_MstagryGrf.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryGrf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryGrf.FlatAppearance.BorderSize = 0
        Me.RB_MstagryGrf.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryGrf.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryGrf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryGrf.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryGrf.Name = "RB_MstagryGrf"
        Me.RB_MstagryGrf.Size = New System.Drawing.Size(63, 23)
        Me.RB_MstagryGrf.TabIndex = 5
        Me.RB_MstagryGrf.Text = "سامر خليل"
        Me.RB_MstagryGrf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryGrf.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(74, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 49)
        Me.Panel4.TabIndex = 21
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(150, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 47)
        Me.Panel3.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_MosafatShaqq)
        Me.Panel1.Controls.Add(Me.RB_MstagryShaqq)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(157, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(63, 49)
        Me.Panel1.TabIndex = 22
        '
        'RB_MosafatShaqq
        '
        Me.RB_MosafatShaqq.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatShaqq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatShaqq.FlatAppearance.BorderSize = 0
        Me.RB_MosafatShaqq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatShaqq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatShaqq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatShaqq.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatShaqq.Name = "RB_MosafatShaqq"
        Me.RB_MosafatShaqq.Size = New System.Drawing.Size(63, 23)
        Me.RB_MosafatShaqq.TabIndex = 4
        Me.RB_MosafatShaqq.Text = "شقق سكنية"
        Me.RB_MosafatShaqq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatShaqq.UseVisualStyleBackColor = True
        '
        'RB_MstagryShaqq
        '
        Me.RB_MstagryShaqq.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryShaqq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryShaqq.FlatAppearance.BorderSize = 0
        Me.RB_MstagryShaqq.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryShaqq.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryShaqq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryShaqq.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryShaqq.Name = "RB_MstagryShaqq"
        Me.RB_MstagryShaqq.Size = New System.Drawing.Size(63, 23)
        Me.RB_MstagryShaqq.TabIndex = 5
        Me.RB_MstagryShaqq.Text = "شقق"
        Me.RB_MstagryShaqq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryShaqq.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Location = New System.Drawing.Point(226, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1, 47)
        Me.Panel21.TabIndex = 25
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.White
        Me.Lab1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Lab1.Location = New System.Drawing.Point(0, 55)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(260, 1)
        Me.Lab1.TabIndex = 13
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "محافظ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spl2
        '
        Me.Spl2.BackColor = System.Drawing.Color.White
        Me.Spl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl2.Location = New System.Drawing.Point(588, 3)
        Me.Spl2.Name = "Spl2"
        Me.Spl2.Size = New System.Drawing.Size(1, 72)
        Me.Spl2.TabIndex = 15
        '
        'Spl1
        '
        Me.Spl1.BackColor = System.Drawing.Color.White
        Me.Spl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Spl1.Location = New System.Drawing.Point(684, 3)
        Me.Spl1.Name = "Spl1"
        Me.Spl1.Size = New System.Drawing.Size(1, 72)
        Me.Spl1.TabIndex = 17
        '
        'Panl2
        '
        Me.Panl2.Controls.Add(Me.Panel6)
        Me.Panl2.Controls.Add(Me.Lab2)
        Me.Panl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl2.Location = New System.Drawing.Point(595, 3)
        Me.Panl2.Name = "Panl2"
        Me.Panl2.Size = New System.Drawing.Size(83, 72)
        Me.Panl2.TabIndex = 19
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RB_MosafatVill)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.RB_MstagryVill)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(83, 56)
        Me.Panel6.TabIndex = 14
        '
        'RB_MosafatVill
        '
        Me.RB_MosafatVill.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatVill.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatVill.FlatAppearance.BorderSize = 0
        Me.RB_MosafatVill.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatVill.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatVill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatVill.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatVill.Name = "RB_MosafatVill"
        Me.RB_MosafatVill.Size = New System.Drawing.Size(83, 23)
        Me.RB_MosafatVill.TabIndex = 6
        Me.RB_MosafatVill.Text = "فلل سكنية"
        Me.RB_MosafatVill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatVill.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(0, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 1)
        Me.Label4.TabIndex = 14
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryVill
        '
        Me.RB_MstagryVill.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryVill.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryVill.FlatAppearance.BorderSize = 0
        Me.RB_MstagryVill.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryVill.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryVill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryVill.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryVill.Name = "RB_MstagryVill"
        Me.RB_MstagryVill.Size = New System.Drawing.Size(83, 23)
        Me.RB_MstagryVill.TabIndex = 7
        Me.RB_MstagryVill.Text = "فلل"
        Me.RB_MstagryVill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryVill.UseVisualStyleBackColor = True
        '
        'Lab2
        '
        Me.Lab2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab2.Location = New System.Drawing.Point(0, 56)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(83, 16)
        Me.Lab2.TabIndex = 13
        Me.Lab2.Text = "فلل سكنية"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panl4
        '
        Me.Panl4.Controls.Add(Me.Panel8)
        Me.Panl4.Controls.Add(Me.Lab4)
        Me.Panl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panl4.Location = New System.Drawing.Point(389, 3)
        Me.Panl4.Name = "Panl4"
        Me.Panl4.Size = New System.Drawing.Size(83, 72)
        Me.Panl4.TabIndex = 21
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RB_MosafatArady)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.RB_MstagryArady)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(83, 56)
        Me.Panel8.TabIndex = 16
        '
        'RB_MosafatArady
        '
        Me.RB_MosafatArady.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatArady.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatArady.FlatAppearance.BorderSize = 0
        Me.RB_MosafatArady.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatArady.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatArady.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatArady.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatArady.Name = "RB_MosafatArady"
        Me.RB_MosafatArady.Size = New System.Drawing.Size(83, 23)
        Me.RB_MosafatArady.TabIndex = 6
        Me.RB_MosafatArady.Text = "أراضي بناء"
        Me.RB_MosafatArady.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatArady.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(0, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 1)
        Me.Label6.TabIndex = 15
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryArady
        '
        Me.RB_MstagryArady.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryArady.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryArady.FlatAppearance.BorderSize = 0
        Me.RB_MstagryArady.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryArady.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryArady.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryArady.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryArady.Name = "RB_MstagryArady"
        Me.RB_MstagryArady.Size = New System.Drawing.Size(83, 23)
        Me.RB_MstagryArady.TabIndex = 7
        Me.RB_MstagryArady.Text = "أراضي"
        Me.RB_MstagryArady.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryArady.UseVisualStyleBackColor = True
        '
        'Lab4
        '
        Me.Lab4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab4.Location = New System.Drawing.Point(0, 56)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(83, 16)
        Me.Lab4.TabIndex = 13
        Me.Lab4.Text = "أراضي بناء"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(382, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 72)
        Me.Panel9.TabIndex = 23
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(286, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 72)
        Me.Panel10.TabIndex = 24
        '
        'Spl3
        '
        Me.Spl3.BackColor = System.Drawing.Color.White
        Me.Spl3.Location = New System.Drawing.Point(478, 3)
        Me.Spl3.Name = "Spl3"
        Me.Spl3.Size = New System.Drawing.Size(1, 69)
        Me.Spl3.TabIndex = 16
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Label2)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(197, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(83, 72)
        Me.Panel14.TabIndex = 27
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.RB_MosafatMstoda)
        Me.Panel15.Controls.Add(Me.Label8)
        Me.Panel15.Controls.Add(Me.RB_MstagryMstoda)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(83, 56)
        Me.Panel15.TabIndex = 16
        '
        'RB_MosafatMstoda
        '
        Me.RB_MosafatMstoda.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MosafatMstoda.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MosafatMstoda.FlatAppearance.BorderSize = 0
        Me.RB_MosafatMstoda.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MosafatMstoda.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MosafatMstoda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MosafatMstoda.Location = New System.Drawing.Point(0, 23)
        Me.RB_MosafatMstoda.Name = "RB_MosafatMstoda"
        Me.RB_MosafatMstoda.Size = New System.Drawing.Size(83, 23)
        Me.RB_MosafatMstoda.TabIndex = 6
        Me.RB_MosafatMstoda.Text = "مستودعات"
        Me.RB_MosafatMstoda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MosafatMstoda.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(0, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 1)
        Me.Label8.TabIndex = 15
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MstagryMstoda
        '
        Me.RB_MstagryMstoda.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_MstagryMstoda.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MstagryMstoda.FlatAppearance.BorderSize = 0
        Me.RB_MstagryMstoda.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.RB_MstagryMstoda.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_MstagryMstoda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_MstagryMstoda.Location = New System.Drawing.Point(0, 0)
        Me.RB_MstagryMstoda.Name = "RB_MstagryMstoda"
        Me.RB_MstagryMstoda.Size = New System.Drawing.Size(83, 23)
        Me.RB_MstagryMstoda.TabIndex = 7
        Me.RB_MstagryMstoda.Text = "مؤسسات"
        Me.RB_MstagryMstoda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_MstagryMstoda.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "مستودعات"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MnReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TLAHom)
        Me.Name = "MnReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(954, 78)
        Me.TLAHom.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panl3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panl1.ResumeLayout(False)
        Me.TLP1.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panl2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panl4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLAHom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Spl2 As System.Windows.Forms.Panel
    Friend WithEvents Spl3 As System.Windows.Forms.Panel
    Friend WithEvents Spl1 As System.Windows.Forms.Panel
    Friend WithEvents Panl1 As System.Windows.Forms.Panel
    Friend WithEvents TLP1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents Panl2 As System.Windows.Forms.Panel
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Panl4 As System.Windows.Forms.Panel
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryMahlat As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatMahlat As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryGrf As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatGrf As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryShaqq As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatShaqq As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryVill As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatVill As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryArady As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatArady As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryMstoda As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatMstoda As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents RB_MstagryWrsh As System.Windows.Forms.Button
    Friend WithEvents RB_MosafatWrsh As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents RB_MosafatEstrha As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RB_MstagryEstrha As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents RB_MosafatMathra As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RB_MstagryMathra As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents RB_MosafatAmaer As System.Windows.Forms.Button
    Friend WithEvents RB_MstagryAmaer As System.Windows.Forms.Button
    Friend WithEvents Panl3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents RB_MosafatMrakez As System.Windows.Forms.Button
    Friend WithEvents RB_MstagryMrakez As System.Windows.Forms.Button
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents RB_MosafatMard As System.Windows.Forms.Button
    Friend WithEvents RB_MstagryMard As System.Windows.Forms.Button
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label

End Class
