<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatMent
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.StatTitl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BalanceTx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DebitTx = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CreditTx = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DiscountTx = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NetTx = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NotesTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.StatTitl, 0, 0)
        Me.TableLayoutPanel1.SetColumnSpan(Me.StatTitl, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BalanceTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DebitTx, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CreditTx, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.DiscountTx, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.NetTx, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.NotesTx, 1, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.StatTitl.AutoSize = True
        Me.StatTitl.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.StatTitl.Name = "StatTitl"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "الرصيد"
        Me.BalanceTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BalanceTx.Name = "BalanceTx"
        Me.BalanceTx.ReadOnly = True
        Me.Label2.AutoSize = True
        Me.Label2.Text = "مدين"
        Me.DebitTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DebitTx.Name = "DebitTx"
        Me.DebitTx.ReadOnly = True
        Me.Label3.AutoSize = True
        Me.Label3.Text = "دائن"
        Me.CreditTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreditTx.Name = "CreditTx"
        Me.CreditTx.ReadOnly = True
        Me.Label4.AutoSize = True
        Me.Label4.Text = "الخصم"
        Me.DiscountTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiscountTx.Name = "DiscountTx"
        Me.DiscountTx.ReadOnly = True
        Me.Label5.AutoSize = True
        Me.Label5.Text = "الصافي"
        Me.NetTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetTx.Name = "NetTx"
        Me.NetTx.ReadOnly = True
        Me.Label6.AutoSize = True
        Me.Label6.Text = "ملاحظات"
        Me.NotesTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotesTx.Name = "NotesTx"
        Me.NotesTx.ReadOnly = True
        Me.NotesTx.Multiline = True
        Me.NotesTx.Height = 80
        '
        'StatMent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "StatMent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(600, 320)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StatTitl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BalanceTx As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DebitTx As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CreditTx As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DiscountTx As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NetTx As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NotesTx As System.Windows.Forms.TextBox
End Class
