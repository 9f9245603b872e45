<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialNumber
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
        Me.Tel0 = New System.Windows.Forms.TextBox()
        Me.Tel1 = New System.Windows.Forms.TextBox()
        Me.Tel2 = New System.Windows.Forms.TextBox()
        Me.ButDial = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Delt1 = New System.Windows.Forms.LinkLabel()
        Me.Delt2 = New System.Windows.Forms.LinkLabel()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Label1.Location = New System.Drawing.Point(8, 11)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(86, 17)
        Label1.TabIndex = 105
        Label1.Text = "رقم الهاتف: "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Label2.Location = New System.Drawing.Point(0, 39)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(94, 17)
        Label2.TabIndex = 107
        Label2.Text = "كود المنطقة: "
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Label3.Location = New System.Drawing.Point(41, 67)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 17)
        Label3.TabIndex = 109
        Label3.Text = "التعليق: "
        '
        'Tel0
        '
        Me.Tel0.BackColor = System.Drawing.Color.White
        Me.Tel0.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Tel0.Location = New System.Drawing.Point(97, 6)
        Me.Tel0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tel0.MaxLength = 5
        Me.Tel0.Name = "Tel0"
        Me.Tel0.Size = New System.Drawing.Size(81, 24)
        Me.Tel0.TabIndex = 104
        '
        'Tel1
        '
        Me.Tel1.BackColor = System.Drawing.Color.White
        Me.Tel1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Tel1.Location = New System.Drawing.Point(97, 36)
        Me.Tel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tel1.MaxLength = 5
        Me.Tel1.Name = "Tel1"
        Me.Tel1.Size = New System.Drawing.Size(81, 24)
        Me.Tel1.TabIndex = 106
        '
        'Tel2
        '
        Me.Tel2.BackColor = System.Drawing.Color.White
        Me.Tel2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Tel2.Location = New System.Drawing.Point(97, 64)
        Me.Tel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tel2.MaxLength = 15
        Me.Tel2.Name = "Tel2"
        Me.Tel2.Size = New System.Drawing.Size(184, 24)
        Me.Tel2.TabIndex = 108
        '
        'ButDial
        '
        Me.ButDial.BackColor = NavBCol
        Me.ButDial.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButDial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDial.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButDial.ForeColor = NavFCol
        Me.ButDial.Image = Global.ZenmeRix.My.Resources.Resources.DialNumber
        Me.ButDial.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButDial.Location = New System.Drawing.Point(0, 93)
        Me.ButDial.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButDial.Name = "ButDial"
        Me.ButDial.Size = New System.Drawing.Size(334, 39)
        Me.ButDial.TabIndex = 149
        Me.ButDial.Text = "اتصال:"
        Me.ButDial.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 132)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(334, 14)
        Me.Panel1.TabIndex = 150
        '
        'Delt1
        '
        Me.Delt1.AutoSize = True
        Me.Delt1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Delt1.LinkColor = System.Drawing.Color.Red
        Me.Delt1.Location = New System.Drawing.Point(185, 10)
        Me.Delt1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Delt1.Name = "Delt1"
        Me.Delt1.Size = New System.Drawing.Size(19, 17)
        Me.Delt1.TabIndex = 151
        Me.Delt1.TabStop = True
        Me.Delt1.Text = "X"
        '
        'Delt2
        '
        Me.Delt2.AutoSize = True
        Me.Delt2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Delt2.LinkColor = System.Drawing.Color.Red
        Me.Delt2.Location = New System.Drawing.Point(185, 40)
        Me.Delt2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Delt2.Name = "Delt2"
        Me.Delt2.Size = New System.Drawing.Size(19, 17)
        Me.Delt2.TabIndex = 152
        Me.Delt2.TabStop = True
        Me.Delt2.Text = "X"
        '
        'DialNumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(334, 146)
        Me.Controls.Add(Me.Delt2)
        Me.Controls.Add(Me.Delt1)
        Me.Controls.Add(Me.ButDial)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Tel2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Tel1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Tel0)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialNumber"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        Me.Text = "اتصال هاتفي"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tel0 As TextBox
    Friend WithEvents Tel1 As TextBox
    Friend WithEvents Tel2 As TextBox
    Friend WithEvents ButDial As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Delt1 As LinkLabel
    Friend WithEvents Delt2 As LinkLabel
End Class
