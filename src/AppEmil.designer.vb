<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppEmil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AppEmil))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ErrTx = New System.Windows.Forms.Label()
        Me.Panel_Sub = New System.Windows.Forms.Panel()
        Me.SubjectMsg = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel_body = New System.Windows.Forms.Panel()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.Panel_BCC = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.EmailBCC = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Panel_CC = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.EmailCC = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Panel_To = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.EmailTo = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Panel_Tool = New System.Windows.Forms.Panel()
        Me.PicBox = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLay1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Attach1 = New System.Windows.Forms.Button()
        Me.Lab1 = New System.Windows.Forms.LinkLabel()
        Me.TableLay2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lab2 = New System.Windows.Forms.LinkLabel()
        Me.Attach2 = New System.Windows.Forms.Button()
        Me.TableLay3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lab3 = New System.Windows.Forms.LinkLabel()
        Me.Attach3 = New System.Windows.Forms.Button()
        Me.TableLay4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lab4 = New System.Windows.Forms.LinkLabel()
        Me.Attach4 = New System.Windows.Forms.Button()
        Me.TableLay5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lab5 = New System.Windows.Forms.LinkLabel()
        Me.Attach5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSendSMS = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EncodingMsg = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MsgBodyHtml = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MsgPriority = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel_Sub.SuspendLayout()
        Me.Panel_body.SuspendLayout()
        Me.Panel_BCC.SuspendLayout()
        Me.Panel_CC.SuspendLayout()
        Me.Panel_To.SuspendLayout()
        Me.Panel_Tool.SuspendLayout()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLay1.SuspendLayout()
        Me.TableLay2.SuspendLayout()
        Me.TableLay3.SuspendLayout()
        Me.TableLay4.SuspendLayout()
        Me.TableLay5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = WinBCol
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ErrTx, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_Sub, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_body, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_BCC, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_CC, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_To, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_Tool, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(972, 453)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'ErrTx
        '
        Me.ErrTx.BackColor = System.Drawing.Color.Red
        Me.ErrTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrTx.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrTx.ForeColor = NavFCol
        Me.ErrTx.Location = New System.Drawing.Point(3, 380)
        Me.ErrTx.Name = "ErrTx"
        Me.ErrTx.Size = New System.Drawing.Size(966, 20)
        Me.ErrTx.TabIndex = 57
        Me.ErrTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrTx.Visible = False
        '
        'Panel_Sub
        '
        Me.Panel_Sub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Sub.Controls.Add(Me.SubjectMsg)
        Me.Panel_Sub.Controls.Add(Me.Panel4)
        Me.Panel_Sub.Controls.Add(Me.Label10)
        Me.Panel_Sub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Sub.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Panel_Sub.Location = New System.Drawing.Point(0, 63)
        Me.Panel_Sub.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sub.Name = "Panel_Sub"
        Me.Panel_Sub.Size = New System.Drawing.Size(972, 25)
        Me.Panel_Sub.TabIndex = 5
        '
        'SubjectMsg
        '
        Me.SubjectMsg.BackColor = System.Drawing.Color.White
        Me.SubjectMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SubjectMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SubjectMsg.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SubjectMsg.Location = New System.Drawing.Point(0, 4)
        Me.SubjectMsg.MaxLength = 100
        Me.SubjectMsg.Multiline = True
        Me.SubjectMsg.Name = "SubjectMsg"
        Me.SubjectMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SubjectMsg.Size = New System.Drawing.Size(847, 19)
        Me.SubjectMsg.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(847, 4)
        Me.Panel4.TabIndex = 49
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(847, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 23)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "الموضوع"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_body
        '
        Me.Panel_body.Controls.Add(Me.TxtMsg)
        Me.Panel_body.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_body.Location = New System.Drawing.Point(3, 115)
        Me.Panel_body.Name = "Panel_body"
        Me.Panel_body.Size = New System.Drawing.Size(966, 262)
        Me.Panel_body.TabIndex = 3
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.White
        Me.TxtMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtMsg.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TxtMsg.Location = New System.Drawing.Point(0, 0)
        Me.TxtMsg.Multiline = True
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtMsg.Size = New System.Drawing.Size(966, 262)
        Me.TxtMsg.TabIndex = 5
        '
        'Panel_BCC
        '
        Me.Panel_BCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_BCC.Controls.Add(Me.Button7)
        Me.Panel_BCC.Controls.Add(Me.Button8)
        Me.Panel_BCC.Controls.Add(Me.EmailBCC)
        Me.Panel_BCC.Controls.Add(Me.Panel1)
        Me.Panel_BCC.Controls.Add(Me.LinkLabel2)
        Me.Panel_BCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_BCC.Location = New System.Drawing.Point(0, 42)
        Me.Panel_BCC.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_BCC.Name = "Panel_BCC"
        Me.Panel_BCC.Size = New System.Drawing.Size(972, 21)
        Me.Panel_BCC.TabIndex = 3
        Me.Panel_BCC.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = NavBCol
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = NavFCol
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(945, -3)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 27)
        Me.Button7.TabIndex = 56
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = NavBCol
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button8.ForeColor = NavFCol
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(849, -4)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 27)
        Me.Button8.TabIndex = 55
        Me.Button8.Text = "حدد من :"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'EmailBCC
        '
        Me.EmailBCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailBCC.BackColor = System.Drawing.Color.White
        Me.EmailBCC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmailBCC.Location = New System.Drawing.Point(80, 2)
        Me.EmailBCC.Multiline = True
        Me.EmailBCC.Name = "EmailBCC"
        Me.EmailBCC.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EmailBCC.Size = New System.Drawing.Size(767, 15)
        Me.EmailBCC.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(80, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 2)
        Me.Panel1.TabIndex = 47
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(80, 19)
        Me.LinkLabel2.TabIndex = 46
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "إضافةBCC"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_CC
        '
        Me.Panel_CC.Controls.Add(Me.Button4)
        Me.Panel_CC.Controls.Add(Me.Button5)
        Me.Panel_CC.Controls.Add(Me.EmailCC)
        Me.Panel_CC.Controls.Add(Me.Panel2)
        Me.Panel_CC.Controls.Add(Me.LinkLabel1)
        Me.Panel_CC.Controls.Add(Me.LinkLabel4)
        Me.Panel_CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_CC.Location = New System.Drawing.Point(0, 21)
        Me.Panel_CC.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_CC.Name = "Panel_CC"
        Me.Panel_CC.Size = New System.Drawing.Size(972, 21)
        Me.Panel_CC.TabIndex = 2
        Me.Panel_CC.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = NavBCol
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = NavFCol
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(946, -3)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 27)
        Me.Button4.TabIndex = 54
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = NavBCol
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = NavFCol
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(850, -4)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 27)
        Me.Button5.TabIndex = 53
        Me.Button5.Text = "حدد من :"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'EmailCC
        '
        Me.EmailCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailCC.BackColor = System.Drawing.Color.White
        Me.EmailCC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmailCC.Location = New System.Drawing.Point(102, 2)
        Me.EmailCC.Margin = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.EmailCC.Multiline = True
        Me.EmailCC.Name = "EmailCC"
        Me.EmailCC.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EmailCC.Size = New System.Drawing.Size(746, 15)
        Me.EmailCC.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(102, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 2)
        Me.Panel2.TabIndex = 48
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = New System.Drawing.Point(30, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(72, 21)
        Me.LinkLabel1.TabIndex = 45
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "إضافة CC"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel4.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(30, 21)
        Me.LinkLabel4.TabIndex = 46
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "CC"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_To
        '
        Me.Panel_To.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_To.Controls.Add(Me.Button3)
        Me.Panel_To.Controls.Add(Me.Button2)
        Me.Panel_To.Controls.Add(Me.EmailTo)
        Me.Panel_To.Controls.Add(Me.Panel3)
        Me.Panel_To.Controls.Add(Me.LinkLabel3)
        Me.Panel_To.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_To.Location = New System.Drawing.Point(0, 0)
        Me.Panel_To.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_To.Name = "Panel_To"
        Me.Panel_To.Size = New System.Drawing.Size(972, 21)
        Me.Panel_To.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = NavBCol
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = NavFCol
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(945, -4)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 27)
        Me.Button3.TabIndex = 52
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = NavBCol
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = NavFCol
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(849, -5)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 27)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "حدد من :"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'EmailTo
        '
        Me.EmailTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.EmailTo.BackColor = System.Drawing.Color.White
        Me.EmailTo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmailTo.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.EmailTo.Location = New System.Drawing.Point(31, 2)
        Me.EmailTo.Multiline = True
        Me.EmailTo.Name = "EmailTo"
        Me.EmailTo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EmailTo.Size = New System.Drawing.Size(816, 15)
        Me.EmailTo.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(31, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(939, 2)
        Me.Panel3.TabIndex = 48
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(31, 19)
        Me.LinkLabel3.TabIndex = 46
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "To"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Tool
        '
        Me.Panel_Tool.BackColor = NavBCol
        Me.Panel_Tool.Controls.Add(Me.PicBox)
        Me.Panel_Tool.Controls.Add(Me.Button6)
        Me.Panel_Tool.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel_Tool.Controls.Add(Me.btnSendSMS)
        Me.Panel_Tool.Controls.Add(Me.Button1)
        Me.Panel_Tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Tool.Location = New System.Drawing.Point(3, 403)
        Me.Panel_Tool.Name = "Panel_Tool"
        Me.Panel_Tool.Size = New System.Drawing.Size(966, 47)
        Me.Panel_Tool.TabIndex = 4
        '
        'PicBox
        '
        Me.PicBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBox.Image = Global.ZenmeRix.My.Resources.Resources.LoadGif
        Me.PicBox.Location = New System.Drawing.Point(868, 0)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(57, 44)
        Me.PicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox.TabIndex = 57
        Me.PicBox.TabStop = False
        Me.PicBox.Visible = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.AutoSize = True
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = Global.ZenmeRix.My.Resources.Resources.Attach
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(764, 6)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(19, 33)
        Me.Button6.TabIndex = 18
        Me.Button6.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.TableLay1)
        Me.FlowLayoutPanel1.Controls.Add(Me.TableLay2)
        Me.FlowLayoutPanel1.Controls.Add(Me.TableLay3)
        Me.FlowLayoutPanel1.Controls.Add(Me.TableLay4)
        Me.FlowLayoutPanel1.Controls.Add(Me.TableLay5)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(755, 43)
        Me.FlowLayoutPanel1.TabIndex = 19
        '
        'TableLay1
        '
        Me.TableLay1.AutoSize = True
        Me.TableLay1.ColumnCount = 2
        Me.TableLay1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLay1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLay1.Controls.Add(Me.Attach1, 0, 0)
        Me.TableLay1.Controls.Add(Me.Lab1, 1, 0)
        Me.TableLay1.Location = New System.Drawing.Point(708, 0)
        Me.TableLay1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLay1.Name = "TableLay1"
        Me.TableLay1.RowCount = 1
        Me.TableLay1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLay1.Size = New System.Drawing.Size(47, 34)
        Me.TableLay1.TabIndex = 21
        Me.TableLay1.Visible = False
        '
        'Attach1
        '
        Me.Attach1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attach1.AutoSize = True
        Me.Attach1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Attach1.FlatAppearance.BorderSize = 0
        Me.Attach1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attach1.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Attach1.ForeColor = NavFCol
        Me.Attach1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Attach1.Location = New System.Drawing.Point(23, 5)
        Me.Attach1.Margin = New System.Windows.Forms.Padding(0)
        Me.Attach1.Name = "Attach1"
        Me.Attach1.Size = New System.Drawing.Size(24, 23)
        Me.Attach1.TabIndex = 20
        Me.Attach1.Text = "➽"
        Me.Attach1.UseVisualStyleBackColor = False
        '
        'Lab1
        '
        Me.Lab1.Font = New System.Drawing.Font("Calibri", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Lab1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lab1.LinkColor = System.Drawing.Color.Red
        Me.Lab1.Location = New System.Drawing.Point(4, 0)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(16, 34)
        Me.Lab1.TabIndex = 21
        Me.Lab1.TabStop = True
        Me.Lab1.Text = "✕"
        Me.Lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLay2
        '
        Me.TableLay2.AutoSize = True
        Me.TableLay2.ColumnCount = 2
        Me.TableLay2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLay2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLay2.Controls.Add(Me.Lab2, 1, 0)
        Me.TableLay2.Controls.Add(Me.Attach2, 0, 0)
        Me.TableLay2.Location = New System.Drawing.Point(661, 0)
        Me.TableLay2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLay2.Name = "TableLay2"
        Me.TableLay2.RowCount = 1
        Me.TableLay2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLay2.Size = New System.Drawing.Size(47, 34)
        Me.TableLay2.TabIndex = 22
        Me.TableLay2.Visible = False
        '
        'Lab2
        '
        Me.Lab2.Font = New System.Drawing.Font("Calibri", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Lab2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lab2.LinkColor = System.Drawing.Color.Red
        Me.Lab2.Location = New System.Drawing.Point(4, 0)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(16, 34)
        Me.Lab2.TabIndex = 24
        Me.Lab2.TabStop = True
        Me.Lab2.Text = "✕"
        Me.Lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Attach2
        '
        Me.Attach2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attach2.AutoSize = True
        Me.Attach2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Attach2.FlatAppearance.BorderSize = 0
        Me.Attach2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attach2.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Attach2.ForeColor = NavFCol
        Me.Attach2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Attach2.Location = New System.Drawing.Point(23, 5)
        Me.Attach2.Margin = New System.Windows.Forms.Padding(0)
        Me.Attach2.Name = "Attach2"
        Me.Attach2.Size = New System.Drawing.Size(24, 23)
        Me.Attach2.TabIndex = 23
        Me.Attach2.Text = "➽"
        Me.Attach2.UseVisualStyleBackColor = False
        '
        'TableLay3
        '
        Me.TableLay3.AutoSize = True
        Me.TableLay3.ColumnCount = 2
        Me.TableLay3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLay3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLay3.Controls.Add(Me.Lab3, 1, 0)
        Me.TableLay3.Controls.Add(Me.Attach3, 0, 0)
        Me.TableLay3.Location = New System.Drawing.Point(614, 0)
        Me.TableLay3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLay3.Name = "TableLay3"
        Me.TableLay3.RowCount = 1
        Me.TableLay3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLay3.Size = New System.Drawing.Size(47, 34)
        Me.TableLay3.TabIndex = 25
        Me.TableLay3.Visible = False
        '
        'Lab3
        '
        Me.Lab3.Font = New System.Drawing.Font("Calibri", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Lab3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lab3.LinkColor = System.Drawing.Color.Red
        Me.Lab3.Location = New System.Drawing.Point(4, 0)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(16, 34)
        Me.Lab3.TabIndex = 27
        Me.Lab3.TabStop = True
        Me.Lab3.Text = "✕"
        Me.Lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Attach3
        '
        Me.Attach3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attach3.AutoSize = True
        Me.Attach3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Attach3.FlatAppearance.BorderSize = 0
        Me.Attach3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attach3.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Attach3.ForeColor = NavFCol
        Me.Attach3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Attach3.Location = New System.Drawing.Point(23, 5)
        Me.Attach3.Margin = New System.Windows.Forms.Padding(0)
        Me.Attach3.Name = "Attach3"
        Me.Attach3.Size = New System.Drawing.Size(24, 23)
        Me.Attach3.TabIndex = 26
        Me.Attach3.Text = "➽"
        Me.Attach3.UseVisualStyleBackColor = False
        '
        'TableLay4
        '
        Me.TableLay4.AutoSize = True
        Me.TableLay4.ColumnCount = 2
        Me.TableLay4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLay4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLay4.Controls.Add(Me.Lab4, 1, 0)
        Me.TableLay4.Controls.Add(Me.Attach4, 0, 0)
        Me.TableLay4.Location = New System.Drawing.Point(567, 0)
        Me.TableLay4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLay4.Name = "TableLay4"
        Me.TableLay4.RowCount = 1
        Me.TableLay4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLay4.Size = New System.Drawing.Size(47, 34)
        Me.TableLay4.TabIndex = 28
        Me.TableLay4.Visible = False
        '
        'Lab4
        '
        Me.Lab4.Font = New System.Drawing.Font("Calibri", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Lab4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lab4.LinkColor = System.Drawing.Color.Red
        Me.Lab4.Location = New System.Drawing.Point(4, 0)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(16, 34)
        Me.Lab4.TabIndex = 30
        Me.Lab4.TabStop = True
        Me.Lab4.Text = "✕"
        Me.Lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Attach4
        '
        Me.Attach4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attach4.AutoSize = True
        Me.Attach4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Attach4.FlatAppearance.BorderSize = 0
        Me.Attach4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attach4.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Attach4.ForeColor = NavFCol
        Me.Attach4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Attach4.Location = New System.Drawing.Point(23, 5)
        Me.Attach4.Margin = New System.Windows.Forms.Padding(0)
        Me.Attach4.Name = "Attach4"
        Me.Attach4.Size = New System.Drawing.Size(24, 23)
        Me.Attach4.TabIndex = 29
        Me.Attach4.Text = "➽"
        Me.Attach4.UseVisualStyleBackColor = False
        '
        'TableLay5
        '
        Me.TableLay5.AutoSize = True
        Me.TableLay5.ColumnCount = 2
        Me.TableLay5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLay5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLay5.Controls.Add(Me.Lab5, 1, 0)
        Me.TableLay5.Controls.Add(Me.Attach5, 0, 0)
        Me.TableLay5.Location = New System.Drawing.Point(520, 0)
        Me.TableLay5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLay5.Name = "TableLay5"
        Me.TableLay5.RowCount = 1
        Me.TableLay5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLay5.Size = New System.Drawing.Size(47, 34)
        Me.TableLay5.TabIndex = 59
        Me.TableLay5.Visible = False
        '
        'Lab5
        '
        Me.Lab5.Font = New System.Drawing.Font("Calibri", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Lab5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lab5.LinkColor = System.Drawing.Color.Red
        Me.Lab5.Location = New System.Drawing.Point(4, 0)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(16, 34)
        Me.Lab5.TabIndex = 32
        Me.Lab5.TabStop = True
        Me.Lab5.Text = "✕"
        Me.Lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Attach5
        '
        Me.Attach5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attach5.AutoSize = True
        Me.Attach5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Attach5.FlatAppearance.BorderSize = 0
        Me.Attach5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attach5.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Attach5.ForeColor = NavFCol
        Me.Attach5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Attach5.Location = New System.Drawing.Point(23, 5)
        Me.Attach5.Margin = New System.Windows.Forms.Padding(0)
        Me.Attach5.Name = "Attach5"
        Me.Attach5.Size = New System.Drawing.Size(24, 23)
        Me.Attach5.TabIndex = 31
        Me.Attach5.Text = "➽"
        Me.Attach5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSize = True
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = NavFCol
        Me.Button1.Image = Global.ZenmeRix.My.Resources.Resources.Save1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(929, 9)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 26)
        Me.Button1.TabIndex = 56
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSMS.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnSendSMS.ForeColor = NavFCol
        Me.btnSendSMS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSendSMS.Location = New System.Drawing.Point(790, 8)
        Me.btnSendSMS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(76, 30)
        Me.btnSendSMS.TabIndex = 17
        Me.btnSendSMS.Text = "ارسال"
        Me.btnSendSMS.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.EncodingMsg)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.MsgBodyHtml)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.RadioButton1)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.MsgPriority)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(0, 88)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(972, 24)
        Me.Panel5.TabIndex = 58
        '
        'EncodingMsg
        '
        Me.EncodingMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EncodingMsg.FormattingEnabled = True
        Me.EncodingMsg.Location = New System.Drawing.Point(84, 2)
        Me.EncodingMsg.Name = "EncodingMsg"
        Me.EncodingMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EncodingMsg.Size = New System.Drawing.Size(282, 21)
        Me.EncodingMsg.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(370, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "ترميز الرساله"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MsgBodyHtml
        '
        Me.MsgBodyHtml.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MsgBodyHtml.AutoSize = True
        Me.MsgBodyHtml.Location = New System.Drawing.Point(505, 2)
        Me.MsgBodyHtml.Name = "MsgBodyHtml"
        Me.MsgBodyHtml.Size = New System.Drawing.Size(51, 17)
        Me.MsgBodyHtml.TabIndex = 15
        Me.MsgBodyHtml.Text = "هتمل"
        Me.MsgBodyHtml.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(621, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "نص مجرد"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(561, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "تصوص"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(823, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "الاولويه"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MsgPriority
        '
        Me.MsgPriority.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MsgPriority.FormattingEnabled = True
        Me.MsgPriority.Items.AddRange(New Object() {"عاجل", "عادي", "بطيء"})
        Me.MsgPriority.Location = New System.Drawing.Point(722, 2)
        Me.MsgPriority.Name = "MsgPriority"
        Me.MsgPriority.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MsgPriority.Size = New System.Drawing.Size(97, 21)
        Me.MsgPriority.TabIndex = 13
        Me.MsgPriority.Text = "عادي"
        '
        'AppEmil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "AppEmil"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(972, 453)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel_Sub.ResumeLayout(False)
        Me.Panel_Sub.PerformLayout()
        Me.Panel_body.ResumeLayout(False)
        Me.Panel_body.PerformLayout()
        Me.Panel_BCC.ResumeLayout(False)
        Me.Panel_BCC.PerformLayout()
        Me.Panel_CC.ResumeLayout(False)
        Me.Panel_CC.PerformLayout()
        Me.Panel_To.ResumeLayout(False)
        Me.Panel_To.PerformLayout()
        Me.Panel_Tool.ResumeLayout(False)
        Me.Panel_Tool.PerformLayout()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TableLay1.ResumeLayout(False)
        Me.TableLay1.PerformLayout()
        Me.TableLay2.ResumeLayout(False)
        Me.TableLay2.PerformLayout()
        Me.TableLay3.ResumeLayout(False)
        Me.TableLay3.PerformLayout()
        Me.TableLay4.ResumeLayout(False)
        Me.TableLay4.PerformLayout()
        Me.TableLay5.ResumeLayout(False)
        Me.TableLay5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AmelNamADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel_Sub As Panel
    Friend WithEvents SubjectMsg As TextBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel_body As Panel
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents Panel_BCC As Panel
    Friend WithEvents EmailBCC As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Panel_CC As Panel
    Friend WithEvents EmailCC As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents Panel_To As Panel
    Friend WithEvents EmailTo As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents Panel_Tool As Panel
    Friend WithEvents Button6 As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TableLay1 As TableLayoutPanel
    Friend WithEvents Attach1 As Button
    Friend WithEvents Lab1 As LinkLabel
    Friend WithEvents TableLay2 As TableLayoutPanel
    Friend WithEvents Lab2 As LinkLabel
    Friend WithEvents Attach2 As Button
    Friend WithEvents TableLay3 As TableLayoutPanel
    Friend WithEvents Lab3 As LinkLabel
    Friend WithEvents Attach3 As Button
    Friend WithEvents TableLay4 As TableLayoutPanel
    Friend WithEvents Lab4 As LinkLabel
    Friend WithEvents Attach4 As Button
    Friend WithEvents TableLay5 As TableLayoutPanel
    Friend WithEvents Lab5 As LinkLabel
    Friend WithEvents Attach5 As Button
    Friend WithEvents btnSendSMS As Button
    Friend WithEvents Button1 As Button
    Private WithEvents PicBox As PictureBox
    Friend WithEvents ErrTx As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Panel5 As Panel
    Friend WithEvents MsgBodyHtml As RadioButton
    Friend WithEvents Label5 As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents MsgPriority As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents EncodingMsg As ComboBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
End Class
