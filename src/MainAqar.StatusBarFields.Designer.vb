Partial Class MainAqar
    Inherits System.Windows.Forms.Form


    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TablHom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MHom As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MAqar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MEgar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MSand As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MSerch As System.Windows.Forms.ToolStripButton
    Friend WithEvents Opton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BarMinmaiz As System.Windows.Forms.ToolStripButton
    Friend WithEvents HeadrBN As System.Windows.Forms.BindingNavigator
    Friend WithEvents Lok As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Hor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tol As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Dat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Dat1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UsrNamLb As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UsrNamTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BrnchLb As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BrnchTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ServerLb As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ServerTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FileLb As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FileTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VergnTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tol1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
