<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HrktSndoq
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.HrktTitl = New System.Windows.Forms.Label()
        Me.HrktDGV = New System.Windows.Forms.DataGridView()
        Me.SandNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moqabl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayWay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balnc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HrktCont = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DebtSum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CredtSum = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BalncSum = New System.Windows.Forms.TextBox()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HrktDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.DataMember = "HrktSndoq"
        Me.FormBS.DataSource = Me.AqareDS
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormTA
        '
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.HrktTitl, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HrktDGV, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        '
        'HrktTitl
        '
        Me.HrktTitl.AutoSize = True
        Me.HrktTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HrktTitl.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.HrktTitl.Name = "HrktTitl"
        Me.HrktTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HrktDGV
        '
        Me.HrktDGV.AllowUserToAddRows = False
        Me.HrktDGV.AllowUserToDeleteRows = False
        Me.HrktDGV.AutoGenerateColumns = False
        Me.HrktDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.HrktDGV.BackgroundColor = System.Drawing.Color.White
        Me.HrktDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SandNo, Me.DatTx, Me.Nam, Me.Moqabl, Me.PayWay, Me.Debt, Me.Credt, Me.Balnc})
        Me.HrktDGV.DataSource = Me.FormBS
        Me.HrktDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HrktDGV.Name = "HrktDGV"
        Me.HrktDGV.ReadOnly = True
        Me.HrktDGV.RowHeadersVisible = False
        Me.SandNo.DataPropertyName = "SandNo"
        Me.SandNo.HeaderText = "رقم السند"
        Me.SandNo.Name = "SandNo"
        Me.DatTx.DataPropertyName = "DatTx"
        Me.DatTx.HeaderText = "التاريخ"
        Me.DatTx.Name = "DatTx"
        Me.Nam.DataPropertyName = "Nam"
        Me.Nam.HeaderText = "الاسم"
        Me.Nam.Name = "Nam"
        Me.Moqabl.DataPropertyName = "Moqabl"
        Me.Moqabl.HeaderText = "مقابل"
        Me.Moqabl.Name = "Moqabl"
        Me.PayWay.DataPropertyName = "PayWay"
        Me.PayWay.HeaderText = "طريقة الدفع"
        Me.PayWay.Name = "PayWay"
        Me.Debt.DataPropertyName = "Debt"
        Me.Debt.HeaderText = "مدين"
        Me.Debt.Name = "Debt"
        Me.Credt.DataPropertyName = "Credt"
        Me.Credt.HeaderText = "دائن"
        Me.Credt.Name = "Credt"
        Me.Balnc.DataPropertyName = "Balnc"
        Me.Balnc.HeaderText = "الرصيد"
        Me.Balnc.Name = "Balnc"
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.HrktCont)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DebtSum)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CredtSum)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BalncSum)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "العدد"
        Me.HrktCont.ReadOnly = True
        Me.HrktCont.Name = "HrktCont"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "مدين"
        Me.DebtSum.ReadOnly = True
        Me.DebtSum.Name = "DebtSum"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "دائن"
        Me.CredtSum.ReadOnly = True
        Me.CredtSum.Name = "CredtSum"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "الرصيد"
        Me.BalncSum.ReadOnly = True
        Me.BalncSum.Name = "BalncSum"
        '
        'HrktSndoq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "HrktSndoq"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1046, 558)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HrktDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents HrktTitl As System.Windows.Forms.Label
    Friend WithEvents HrktDGV As System.Windows.Forms.DataGridView
    Friend WithEvents SandNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatTx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Moqabl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayWay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balnc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HrktCont As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DebtSum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CredtSum As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BalncSum As System.Windows.Forms.TextBox
End Class
