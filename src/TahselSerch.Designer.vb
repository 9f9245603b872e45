<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TahselSerch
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
        Me.Panel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.DatCB = New System.Windows.Forms.CheckBox()
        Me.StartDofa = New System.Windows.Forms.RadioButton()
        Me.EndDofa = New System.Windows.Forms.RadioButton()
        Me.DatMen = New System.Windows.Forms.DateTimePicker()
        Me.DatTo = New System.Windows.Forms.DateTimePicker()
        Me.AqarTypCb = New System.Windows.Forms.ComboBox()
        Me.MalkNamATx = New System.Windows.Forms.TextBox()
        Me.Malk_Botn = New System.Windows.Forms.Button()
        Me.AmelNamATx = New System.Windows.Forms.TextBox()
        Me.Amel_Botn = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Controls.Add(Me.DatCB)
        Me.Panel1.Controls.Add(Me.StartDofa)
        Me.Panel1.Controls.Add(Me.EndDofa)
        Me.Panel1.Controls.Add(Me.DatMen)
        Me.Panel1.Controls.Add(Me.DatTo)
        Me.Panel1.Controls.Add(Me.AqarTypCb)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.Malk_Botn)
        Me.Panel1.Controls.Add(Me.AmelNamATx)
        Me.Panel1.Controls.Add(Me.Amel_Botn)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.Cancel_Button)
        Me.DatCB.Name = "DatCB"
        Me.DatCB.Text = "التاريخ"
        Me.DatCB.AutoSize = True
        Me.StartDofa.Name = "StartDofa"
        Me.StartDofa.Text = "بداية الدفعة"
        Me.StartDofa.AutoSize = True
        Me.EndDofa.Name = "EndDofa"
        Me.EndDofa.Text = "نهاية الدفعة"
        Me.EndDofa.AutoSize = True
        Me.DatMen.Name = "DatMen"
        Me.DatMen.Width = 250
        Me.DatTo.Name = "DatTo"
        Me.DatTo.Width = 250
        Me.AqarTypCb.Name = "AqarTypCb"
        Me.AqarTypCb.Width = 250
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Width = 250
        Me.MalkNamATx.ReadOnly = True
        Me.Malk_Botn.Name = "Malk_Botn"
        Me.Malk_Botn.Text = "المالك"
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.Width = 250
        Me.AmelNamATx.ReadOnly = True
        Me.Amel_Botn.Name = "Amel_Botn"
        Me.Amel_Botn.Text = "المستأجر"
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Text = "موافق"
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Text = "إلغاء"
        Me.StartDofa.Checked = True
        Me.AqarTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Visible = False
        Me.Controls.Add(Me.TypTx)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Visible = False
        Me.Controls.Add(Me.MalkIDTx)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.Visible = False
        Me.Controls.Add(Me.AmelIDTx)
        '
        'TahselSerch
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(270, 420)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TahselSerch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بحث الدفعات"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents DatCB As System.Windows.Forms.CheckBox
    Friend WithEvents StartDofa As System.Windows.Forms.RadioButton
    Friend WithEvents EndDofa As System.Windows.Forms.RadioButton
    Friend WithEvents DatMen As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents AqarTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents MalkNamATx As System.Windows.Forms.TextBox
    Friend WithEvents Malk_Botn As System.Windows.Forms.Button
    Friend WithEvents AmelNamATx As System.Windows.Forms.TextBox
    Friend WithEvents Amel_Botn As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TypTx As System.Windows.Forms.TextBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents AmelIDTx As System.Windows.Forms.TextBox
End Class
