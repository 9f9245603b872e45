<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SignIn
    Inherits System.Windows.Forms.Form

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
        Me.UserLbl = New System.Windows.Forms.Label()
        Me.UserNamTx = New System.Windows.Forms.TextBox()
        Me.PassLbl = New System.Windows.Forms.Label()
        Me.PassWrdTx = New System.Windows.Forms.TextBox()
        Me.MsgLbl = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'UserLbl
        '
        Me.UserLbl.AutoSize = True
        Me.UserLbl.Location = New System.Drawing.Point(12, 18)
        Me.UserLbl.Name = "UserLbl"
        Me.UserLbl.Text = "اسم المستخدم"
        '
        'UserNamTx
        '
        Me.UserNamTx.Location = New System.Drawing.Point(110, 15)
        Me.UserNamTx.Name = "UserNamTx"
        Me.UserNamTx.Size = New System.Drawing.Size(180, 20)
        Me.UserNamTx.TabIndex = 0
        '
        'PassLbl
        '
        Me.PassLbl.AutoSize = True
        Me.PassLbl.Location = New System.Drawing.Point(12, 50)
        Me.PassLbl.Name = "PassLbl"
        Me.PassLbl.Text = "كلمة المرور"
        '
        'PassWrdTx
        '
        Me.PassWrdTx.Location = New System.Drawing.Point(110, 47)
        Me.PassWrdTx.Name = "PassWrdTx"
        Me.PassWrdTx.Size = New System.Drawing.Size(180, 20)
        Me.PassWrdTx.TabIndex = 1
        Me.PassWrdTx.UseSystemPasswordChar = True
        '
        'MsgLbl
        '
        Me.MsgLbl.ForeColor = System.Drawing.Color.Red
        Me.MsgLbl.Location = New System.Drawing.Point(12, 76)
        Me.MsgLbl.Name = "MsgLbl"
        Me.MsgLbl.Size = New System.Drawing.Size(278, 18)
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(110, 100)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 28)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "دخول"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(202, 100)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(88, 28)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "الغاء "
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'SignIn
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(304, 140)
        Me.ControlBox = False
        Me.Controls.Add(Me.UserLbl)
        Me.Controls.Add(Me.UserNamTx)
        Me.Controls.Add(Me.PassLbl)
        Me.Controls.Add(Me.PassWrdTx)
        Me.Controls.Add(Me.MsgLbl)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SignIn"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UserLbl As System.Windows.Forms.Label
    Friend WithEvents UserNamTx As System.Windows.Forms.TextBox
    Friend WithEvents PassLbl As System.Windows.Forms.Label
    Friend WithEvents PassWrdTx As System.Windows.Forms.TextBox
    Friend WithEvents MsgLbl As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
