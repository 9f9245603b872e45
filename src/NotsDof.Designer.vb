<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotsDof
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButInsrt = New System.Windows.Forms.Button()
        Me.NoteTx = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ButInsrt)
        Me.Panel1.Controls.Add(Me.NoteTx)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(489, 137)
        Me.Panel1.TabIndex = 4
        '
        'ButInsrt
        '
        Me.ButInsrt.BackColor = NavBCol
        Me.ButInsrt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButInsrt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButInsrt.ForeColor = NavFCol
        Me.ButInsrt.Image = My.Resources.Save
        Me.ButInsrt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButInsrt.Location = New System.Drawing.Point(355, 102)
        Me.ButInsrt.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButInsrt.Name = "ButInsrt"
        Me.ButInsrt.Size = New System.Drawing.Size(85, 32)
        Me.ButInsrt.TabIndex = 150
        Me.ButInsrt.Text = "تأكيد"
        Me.ButInsrt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButInsrt.UseVisualStyleBackColor = False
        '
        'NoteTx
        '
        Me.NoteTx.BackColor = System.Drawing.Color.White
        Me.NoteTx.Location = New System.Drawing.Point(4, 4)
        Me.NoteTx.Margin = New System.Windows.Forms.Padding(4)
        Me.NoteTx.Multiline = True
        Me.NoteTx.Name = "NoteTx"
        Me.NoteTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTx.Size = New System.Drawing.Size(480, 95)
        Me.NoteTx.TabIndex = 120
        '
        'NotsDof
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 137)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "NotsDof"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "ملاحظات"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButInsrt As Button
    Friend WithEvents NoteTx As TextBox
End Class
