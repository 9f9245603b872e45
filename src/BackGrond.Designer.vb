<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackGrond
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
        Me.components = New System.ComponentModel.Container()
        Me.BackGrondImg = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.add_backgrond = New System.Windows.Forms.ToolStripMenuItem()
        Me.auto_change = New System.Windows.Forms.ToolStripMenuItem()
        Me.next_backgrond = New System.Windows.Forms.ToolStripMenuItem()
        Me.prev_backgrond = New System.Windows.Forms.ToolStripMenuItem()
        Me.defalt_backgrond = New System.Windows.Forms.ToolStripMenuItem()
        Me.set_backgrond = New System.Windows.Forms.ToolStripMenuItem()
        Me.delt_img = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.BackGrondImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackGrondImg
        '
        Me.BackGrondImg.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BackGrondImg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackGrondImg.Image = Global.ZenmeRix.My.Resources.Resources.Logo
        Me.BackGrondImg.Location = New System.Drawing.Point(0, 0)
        Me.BackGrondImg.Name = "BackGrondImg"
        Me.BackGrondImg.Size = New System.Drawing.Size(972, 453)
        Me.BackGrondImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BackGrondImg.TabIndex = 0
        Me.BackGrondImg.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.add_backgrond, Me.auto_change, Me.next_backgrond, Me.prev_backgrond, Me.defalt_backgrond, Me.set_backgrond, Me.delt_img})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 158)
        '
        'add_backgrond
        '
        Me.add_backgrond.Name = "add_backgrond"
        Me.add_backgrond.Size = New System.Drawing.Size(160, 22)
        Me.add_backgrond.Text = "تحميل صور جديدة"
        '
        'auto_change
        '
        Me.auto_change.Name = "auto_change"
        Me.auto_change.Size = New System.Drawing.Size(160, 22)
        Me.auto_change.Text = "تغيير تلقائى"
        '
        'next_backgrond
        '
        Me.next_backgrond.Name = "next_backgrond"
        Me.next_backgrond.Size = New System.Drawing.Size(160, 22)
        Me.next_backgrond.Text = "الصورة التالية"
        '
        'prev_backgrond
        '
        Me.prev_backgrond.Name = "prev_backgrond"
        Me.prev_backgrond.Size = New System.Drawing.Size(160, 22)
        Me.prev_backgrond.Text = "الصورة السابقة"
        '
        'defalt_backgrond
        '
        Me.defalt_backgrond.Name = "defalt_backgrond"
        Me.defalt_backgrond.Size = New System.Drawing.Size(160, 22)
        Me.defalt_backgrond.Text = "الصورة الاساسية"
        '
        'set_backgrond
        '
        Me.set_backgrond.Name = "set_backgrond"
        Me.set_backgrond.Size = New System.Drawing.Size(160, 22)
        Me.set_backgrond.Text = "ضبط كخلفية ثابتة"
        '
        'delt_img
        '
        Me.delt_img.Name = "delt_img"
        Me.delt_img.Size = New System.Drawing.Size(160, 22)
        Me.delt_img.Text = "اضهار مجلد الصور"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300000
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "ادارة الخلفيات: "
        '
        'BackGrond
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.BackGrondImg)
        Me.Name = "BackGrond"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(972, 453)
        CType(Me.BackGrondImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AmelNamADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackGrondImg As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents add_backgrond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents next_backgrond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents prev_backgrond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents auto_change As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents defalt_backgrond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents set_backgrond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents delt_img As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
