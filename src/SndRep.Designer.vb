<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SndRep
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
            HideProgress()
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.SndCont = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SndTitl = New System.Windows.Forms.Label()
        Me.SndDGV = New System.Windows.Forms.DataGridView()
        Me.SandNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontNonVat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontLabl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MoqablDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Snd_Kabd"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = ""
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1046, 558)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SndSum)
        Me.Panel1.Controls.Add(Me.SheqNoLb)
        Me.Panel1.Controls.Add(Me.SndCont)
        Me.Panel1.Location = New System.Drawing.Point(7, 533)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1039, 25)
        Me.Panel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(594, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "المجـــــــــموع"
        '
        'SndSum
        '
        Me.SndSum.BackColor = System.Drawing.Color.White
        Me.SndSum.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndSum.Location = New System.Drawing.Point(451, 0)
        Me.SndSum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndSum.MaxLength = 12
        Me.SndSum.Name = "SndSum"
        Me.SndSum.Size = New System.Drawing.Size(140, 24)
        Me.SndSum.TabIndex = 141
        Me.SndSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SheqNoLb
        '
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SheqNoLb.Location = New System.Drawing.Point(880, 3)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(90, 20)
        Me.SheqNoLb.TabIndex = 140
        Me.SheqNoLb.Text = "عدد الشــــيكات"
        '
        'SndCont
        '
        Me.SndCont.BackColor = System.Drawing.Color.White
        Me.SndCont.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndCont.Location = New System.Drawing.Point(736, 0)
        Me.SndCont.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndCont.MaxLength = 12
        Me.SndCont.Name = "SndCont"
        Me.SndCont.Size = New System.Drawing.Size(140, 24)
        Me.SndCont.TabIndex = 139
        Me.SndCont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SndTitl)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1040, 25)
        Me.Panel2.TabIndex = 4
        '
        'SndTitl
        '
        Me.SndTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndTitl.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.SndTitl.Location = New System.Drawing.Point(0, 0)
        Me.SndTitl.Name = "SndTitl"
        Me.SndTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndTitl.Size = New System.Drawing.Size(1040, 25)
        Me.SndTitl.TabIndex = 1
        Me.SndTitl.Text = "قائمـــــــــة الشيكات المنصرفة"
        Me.SndTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndDGV
        '
        Me.SndDGV.AllowUserToAddRows = False
        Me.SndDGV.AllowUserToDeleteRows = False
        Me.SndDGV.AutoGenerateColumns = False
        Me.SndDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SndDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SndDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.SndDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SndDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SandNo, Me.Dat, Me.Nam, Me.MontNonVat, Me.VatTax, Me.Mount, Me.MontLabl, Me.MoqablDataGridViewTextBoxColumn})
        Me.SndDGV.DataSource = Me.FormBS
        Me.SndDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndDGV.Location = New System.Drawing.Point(0, 33)
        Me.SndDGV.Margin = New System.Windows.Forms.Padding(0)
        Me.SndDGV.Name = "SndDGV"
        Me.SndDGV.ReadOnly = True
        Me.SndDGV.RowHeadersWidth = 30
        Me.SndDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SndDGV.Size = New System.Drawing.Size(1046, 500)
        Me.SndDGV.TabIndex = 5
        '
        'SandNo
        '
        Me.SandNo.DataPropertyName = "SandNo"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SandNo.DefaultCellStyle = DataGridViewCellStyle14
        Me.SandNo.HeaderText = "رقم الصرف"
        Me.SandNo.Name = "SandNo"
        Me.SandNo.ReadOnly = True
        Me.SandNo.Width = 60
        '
        'Dat
        '
        Me.Dat.DataPropertyName = "Dat"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = DateFmt
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Dat.DefaultCellStyle = DataGridViewCellStyle15
        Me.Dat.HeaderText = "التاريــــــــخ"
        Me.Dat.Name = "Dat"
        Me.Dat.ReadOnly = True
        '
        'Nam
        '
        Me.Nam.DataPropertyName = "Nam"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Nam.DefaultCellStyle = DataGridViewCellStyle16
        Me.Nam.HeaderText = "تسلسل"
        Me.Nam.Name = "Nam"
        Me.Nam.ReadOnly = True
        Me.Nam.Width = 200
        '
        'MontNonVat
        '
        Me.MontNonVat.DataPropertyName = "MontNonVat"
        DataGridViewCellStyle17.Format = "0"
        Me.MontNonVat.DefaultCellStyle = DataGridViewCellStyle17
        Me.MontNonVat.HeaderText = "قبل الضريبة"
        Me.MontNonVat.Name = "MontNonVat"
        Me.MontNonVat.ReadOnly = True
        '
        'VatTax
        '
        Me.VatTax.DataPropertyName = "VatTax"
        DataGridViewCellStyle18.Format = "0"
        Me.VatTax.DefaultCellStyle = DataGridViewCellStyle18
        Me.VatTax.HeaderText = "الضريبة"
        Me.VatTax.Name = "VatTax"
        Me.VatTax.ReadOnly = True
        Me.VatTax.Width = 80
        '
        'Mount
        '
        Me.Mount.DataPropertyName = "Mount"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Mount.DefaultCellStyle = DataGridViewCellStyle19
        Me.Mount.HeaderText = "المبــــلغ"
        Me.Mount.Name = "Mount"
        Me.Mount.ReadOnly = True
        '
        'MontLabl
        '
        Me.MontLabl.DataPropertyName = "MontLabl"
        Me.MontLabl.HeaderText = "المبلغ بالحروف"
        Me.MontLabl.Name = "MontLabl"
        Me.MontLabl.ReadOnly = True
        '
        'MoqablDataGridViewTextBoxColumn
        '
        Me.MoqablDataGridViewTextBoxColumn.DataPropertyName = "Moqabl"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MoqablDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.MoqablDataGridViewTextBoxColumn.HeaderText = "مقابل"
        Me.MoqablDataGridViewTextBoxColumn.Name = "MoqablDataGridViewTextBoxColumn"
        Me.MoqablDataGridViewTextBoxColumn.ReadOnly = True
        Me.MoqablDataGridViewTextBoxColumn.Width = 580
        '
        'SndRep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = WinBCol
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "SndRep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1046, 558)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents SndSum As TextBox
    Friend WithEvents SheqNoLb As Label
    Friend WithEvents SndCont As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents SndTitl As Label
    Friend WithEvents SndDGV As DataGridView
    Friend WithEvents SandNo As DataGridViewTextBoxColumn
    Friend WithEvents Dat As DataGridViewTextBoxColumn
    Friend WithEvents Nam As DataGridViewTextBoxColumn
    Friend WithEvents MontNonVat As DataGridViewTextBoxColumn
    Friend WithEvents VatTax As DataGridViewTextBoxColumn
    Friend WithEvents Mount As DataGridViewTextBoxColumn
    Friend WithEvents MontLabl As DataGridViewTextBoxColumn
    Friend WithEvents MoqablDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
