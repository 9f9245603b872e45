<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AqarOfer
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.RB_Amaer = New System.Windows.Forms.Button()
        Me.RB_Shaqa = New System.Windows.Forms.Button()
        Me.RB_Rom = New System.Windows.Forms.Button()
        Me.RB_Mahl = New System.Windows.Forms.Button()
        Me.RB_Mrakez = New System.Windows.Forms.Button()
        Me.RB_Mard = New System.Windows.Forms.Button()
        Me.RB_Vilge = New System.Windows.Forms.Button()
        Me.RB_Estrha = New System.Windows.Forms.Button()
        Me.RB_Mzra = New System.Windows.Forms.Button()
        Me.RB_Arady = New System.Windows.Forms.Button()
        Me.RB_Warsh = New System.Windows.Forms.Button()
        Me.RB_Mstodat = New System.Windows.Forms.Button()
        Me.FrmTitl = New System.Windows.Forms.Label()
        Me.BPrnt = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1296, 627)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel2.Controls.Add(Me.FrmTitl)
        Me.Panel2.Controls.Add(Me.BPrnt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1288, 26)
        Me.Panel2.TabIndex = 4
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Amaer)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Shaqa)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Rom)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Mahl)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Mrakez)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Mard)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Vilge)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Estrha)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Mzra)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Arady)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Warsh)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB_Mstodat)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(121, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(911, 26)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'RB_Amaer
        '
        Me.RB_Amaer.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Amaer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Amaer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Amaer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Amaer.Location = New System.Drawing.Point(841, 0)
        Me.RB_Amaer.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Amaer.Name = "RB_Amaer"
        Me.RB_Amaer.Size = New System.Drawing.Size(70, 25)
        Me.RB_Amaer.TabIndex = 5
        Me.RB_Amaer.Text = "عمارة"
        Me.RB_Amaer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Amaer.UseVisualStyleBackColor = True
        '
        'RB_Shaqa
        '
        Me.RB_Shaqa.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Shaqa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Shaqa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Shaqa.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Shaqa.Location = New System.Drawing.Point(771, 0)
        Me.RB_Shaqa.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Shaqa.Name = "RB_Shaqa"
        Me.RB_Shaqa.Size = New System.Drawing.Size(70, 25)
        Me.RB_Shaqa.TabIndex = 6
        Me.RB_Shaqa.Text = "شقة"
        Me.RB_Shaqa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Shaqa.UseVisualStyleBackColor = True
        '
        'RB_Rom
        '
        Me.RB_Rom.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Rom.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Rom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Rom.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Rom.Location = New System.Drawing.Point(701, 0)
        Me.RB_Rom.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Rom.Name = "RB_Rom"
        Me.RB_Rom.Size = New System.Drawing.Size(70, 25)
        Me.RB_Rom.TabIndex = 7
        Me.RB_Rom.Text = "روم"
        Me.RB_Rom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Rom.UseVisualStyleBackColor = True
        '
        'RB_Mahl
        '
        Me.RB_Mahl.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Mahl.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mahl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mahl.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Mahl.Location = New System.Drawing.Point(631, 0)
        Me.RB_Mahl.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Mahl.Name = "RB_Mahl"
        Me.RB_Mahl.Size = New System.Drawing.Size(70, 25)
        Me.RB_Mahl.TabIndex = 8
        Me.RB_Mahl.Text = "محلات"
        Me.RB_Mahl.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.RB_Mahl.UseVisualStyleBackColor = True
        '
        'RB_Mrakez
        '
        Me.RB_Mrakez.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Mrakez.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mrakez.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mrakez.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Mrakez.Location = New System.Drawing.Point(561, 0)
        Me.RB_Mrakez.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Mrakez.Name = "RB_Mrakez"
        Me.RB_Mrakez.Size = New System.Drawing.Size(70, 25)
        Me.RB_Mrakez.TabIndex = 16
        Me.RB_Mrakez.Text = "مراكز"
        Me.RB_Mrakez.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mrakez.UseVisualStyleBackColor = True
        '
        'RB_Mard
        '
        Me.RB_Mard.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Mard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mard.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Mard.Location = New System.Drawing.Point(491, 0)
        Me.RB_Mard.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Mard.Name = "RB_Mard"
        Me.RB_Mard.Size = New System.Drawing.Size(70, 25)
        Me.RB_Mard.TabIndex = 9
        Me.RB_Mard.Text = "مرادفات"
        Me.RB_Mard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mard.UseVisualStyleBackColor = True
        '
        'RB_Vilge
        '
        Me.RB_Vilge.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Vilge.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Vilge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Vilge.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Vilge.Location = New System.Drawing.Point(421, 0)
        Me.RB_Vilge.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Vilge.Name = "RB_Vilge"
        Me.RB_Vilge.Size = New System.Drawing.Size(70, 25)
        Me.RB_Vilge.TabIndex = 10
        Me.RB_Vilge.Text = "فيلات"
        Me.RB_Vilge.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Vilge.UseVisualStyleBackColor = True
        '
        'RB_Estrha
        '
        Me.RB_Estrha.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Estrha.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Estrha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Estrha.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Estrha.Location = New System.Drawing.Point(351, 0)
        Me.RB_Estrha.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Estrha.Name = "RB_Estrha"
        Me.RB_Estrha.Size = New System.Drawing.Size(70, 25)
        Me.RB_Estrha.TabIndex = 11
        Me.RB_Estrha.Text = "استراحات"
        Me.RB_Estrha.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Estrha.UseVisualStyleBackColor = True
        '
        'RB_Mzra
        '
        Me.RB_Mzra.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Mzra.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mzra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mzra.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Mzra.Location = New System.Drawing.Point(281, 0)
        Me.RB_Mzra.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Mzra.Name = "RB_Mzra"
        Me.RB_Mzra.Size = New System.Drawing.Size(70, 25)
        Me.RB_Mzra.TabIndex = 12
        Me.RB_Mzra.Text = "مزرعة"
        Me.RB_Mzra.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mzra.UseVisualStyleBackColor = True
        '
        'RB_Arady
        '
        Me.RB_Arady.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Arady.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Arady.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Arady.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Arady.Location = New System.Drawing.Point(211, 0)
        Me.RB_Arady.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Arady.Name = "RB_Arady"
        Me.RB_Arady.Size = New System.Drawing.Size(70, 25)
        Me.RB_Arady.TabIndex = 13
        Me.RB_Arady.Text = "اراضى"
        Me.RB_Arady.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Arady.UseVisualStyleBackColor = True
        '
        'RB_Warsh
        '
        Me.RB_Warsh.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Warsh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Warsh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Warsh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Warsh.Location = New System.Drawing.Point(141, 0)
        Me.RB_Warsh.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Warsh.Name = "RB_Warsh"
        Me.RB_Warsh.Size = New System.Drawing.Size(70, 25)
        Me.RB_Warsh.TabIndex = 14
        Me.RB_Warsh.Text = "ورش"
        Me.RB_Warsh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Warsh.UseVisualStyleBackColor = True
        '
        'RB_Mstodat
        '
        Me.RB_Mstodat.Dock = System.Windows.Forms.DockStyle.Top
        Me.RB_Mstodat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_Mstodat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_Mstodat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RB_Mstodat.Location = New System.Drawing.Point(71, 0)
        Me.RB_Mstodat.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_Mstodat.Name = "RB_Mstodat"
        Me.RB_Mstodat.Size = New System.Drawing.Size(70, 25)
        Me.RB_Mstodat.TabIndex = 15
        Me.RB_Mstodat.Text = "مخازن ومستودعات"
        Me.RB_Mstodat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RB_Mstodat.UseVisualStyleBackColor = True
        '
        'FrmTitl
        '
        Me.FrmTitl.Dock = System.Windows.Forms.DockStyle.Right
        Me.FrmTitl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.FrmTitl.Location = New System.Drawing.Point(1032, 0)
        Me.FrmTitl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FrmTitl.Name = "FrmTitl"
        Me.FrmTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FrmTitl.Size = New System.Drawing.Size(256, 26)
        Me.FrmTitl.TabIndex = 1
        Me.FrmTitl.Text = "عقارات"
        Me.FrmTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BPrnt
        '
        Me.BPrnt.AutoSize = True
        Me.BPrnt.Dock = System.Windows.Forms.DockStyle.Left
        Me.BPrnt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BPrnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BPrnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.BPrnt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BPrnt.Location = New System.Drawing.Point(0, 0)
        Me.BPrnt.Margin = New System.Windows.Forms.Padding(4)
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(121, 26)
        Me.BPrnt.TabIndex = 15
        Me.BPrnt.Text = "&Print"
        Me.BPrnt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BPrnt.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(4, 38)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1288, 585)
        Me.Panel3.TabIndex = 146
        '
        'AqarOfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = WinBCol
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AqarOfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1296, 627)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents FrmTitl As Label
    Friend WithEvents AmelNamADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As Panel
    Friend WithEvents BPrnt As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents RB_Amaer As Button
    Friend WithEvents RB_Shaqa As Button
    Friend WithEvents RB_Rom As Button
    Friend WithEvents RB_Mahl As Button
    Friend WithEvents RB_Mard As Button
    Friend WithEvents RB_Vilge As Button
    Friend WithEvents RB_Estrha As Button
    Friend WithEvents RB_Mzra As Button
    Friend WithEvents RB_Arady As Button
    Friend WithEvents RB_Warsh As Button
    Friend WithEvents RB_Mstodat As Button
    Friend WithEvents RB_Mrakez As Button
End Class
