<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRepV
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRepV))
        Me.OleDbSC = New System.Data.OleDb.OleDbCommand()
        Me.OleDbIC = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUC = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDC = New System.Data.OleDb.OleDbCommand()
        Me.ReportTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ReportV = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RepNo = New System.Windows.Forms.Label()
        Me.ComTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.HeadrTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.ShrotTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.Shrot = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeadrBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shrot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadrBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportTA
        '
        Me.ReportTA.DeleteCommand = Me.OleDbDC
        Me.ReportTA.InsertCommand = Me.OleDbIC
        Me.ReportTA.SelectCommand = Me.OleDbSC
        Me.ReportTA.UpdateCommand = Me.OleDbUC
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.190722!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 97.80928!))
        Me.TableLayoutPanel1.Controls.Add(Me.ReportV, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(909, 493)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ReportV
        '
        Me.ReportV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportV.DocumentMapWidth = 11
        ReportDataSource3.Name = "Shrot_Shrot"
        ReportDataSource3.Value = Me.Shrot
        ReportDataSource4.Name = "AqareDS_Com"
        ReportDataSource4.Value = Me.ComBS
        ReportDataSource5.Name = "AqareDS_Headr"
        ReportDataSource5.Value = Me.ReportBS
        ReportDataSource6.Name = "DataSet_Headr"
        ReportDataSource6.Value = Me.HeadrBS
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportV.LocalReport.EnableExternalImages = True
        Me.ReportV.LocalReport.ReportEmbeddedResource = "ZenmeRix.Report65mm.rdlc"
        Me.ReportV.Location = New System.Drawing.Point(3, 3)
        Me.ReportV.Name = "ReportV"
        Me.ReportV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ReportV.ServerReport.BearerToken = Nothing
        Me.ReportV.Size = New System.Drawing.Size(884, 487)
        Me.ReportV.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RepNo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(893, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(13, 487)
        Me.Panel1.TabIndex = 3
        '
        'RepNo
        '
        Me.RepNo.AutoSize = True
        Me.RepNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!)
        Me.RepNo.Location = New System.Drawing.Point(4, 49)
        Me.RepNo.Name = "RepNo"
        Me.RepNo.Size = New System.Drawing.Size(3, 2)
        Me.RepNo.TabIndex = 2
        Me.RepNo.Text = "1"
        '
        'ComTA
        '
        Me.ComTA.DeleteCommand = Me.OleDbCommand5
        Me.ComTA.InsertCommand = Me.OleDbCommand6
        Me.ComTA.SelectCommand = Me.OleDbCommand7
        Me.OleDbCommand7.CommandText = "SELECT * FROM Company"
        Me.ComTA.UpdateCommand = Me.OleDbCommand8
        '
        'HeadrTA
        '
        Me.HeadrTA.SelectCommand = Me.OleDbCommand3
        '
        'ShrotTA
        '
        Me.ShrotTA.DeleteCommand = Me.OleDbCommand1
        Me.ShrotTA.InsertCommand = Me.OleDbCommand2
        Me.ShrotTA.SelectCommand = Me.OleDbCommand4
        Me.OleDbCommand4.CommandText = "SELECT * FROM Shrot"
        Me.ShrotTA.UpdateCommand = Me.OleDbCommand9
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Shrot
        '
        Me.Shrot.DataMember = "Shrot"
        Me.Shrot.DataSource = Me.AqareDS
        '
        'ComBS
        '
        Me.ComBS.DataMember = "Company"
        Me.ComBS.DataSource = Me.AqareDS
        '
        'ReportBS
        '
        Me.ReportBS.DataMember = "Headr"
        Me.ReportBS.DataSource = Me.AqareDS
        '
        'HeadrBS
        '
        Me.HeadrBS.DataMember = "Headr"
        Me.HeadrBS.DataSource = Me.AqareDS
        '
        'FrmRepV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(909, 493)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRepV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "معاينة التقرير"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shrot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadrBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OleDbSC As OleDb.OleDbCommand
    Friend WithEvents OleDbIC As OleDb.OleDbCommand
    Friend WithEvents OleDbUC As OleDb.OleDbCommand
    Friend WithEvents OleDbDC As OleDb.OleDbCommand
    Friend WithEvents ReportTA As OleDb.OleDbDataAdapter
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ComTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As OleDb.OleDbCommand
    Friend WithEvents HeadrTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand3 As OleDb.OleDbCommand
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RepNo As Label
    Friend WithEvents ReportV As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ShrotTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand9 As OleDb.OleDbCommand
    Friend WithEvents Shrot As BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents ComBS As BindingSource
    Friend WithEvents ReportBS As BindingSource
    Friend WithEvents HeadrBS As BindingSource
End Class
