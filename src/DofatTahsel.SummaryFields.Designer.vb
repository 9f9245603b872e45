Partial Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents SheqMada_TB As System.Data.OleDb.OleDbCommand
    Friend WithEvents IsertShMaT As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpDate_shmaH As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpDatShmag As System.Data.OleDb.OleDbCommand
    Friend WithEvents SheqManTAd As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SndTitl As System.Windows.Forms.Label
    Friend WithEvents EnterTit As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DofatS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MadfoaS As System.Windows.Forms.TextBox
    Friend WithEvents BaqeyS As System.Windows.Forms.TextBox
    Friend WithEvents SheqNoLb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EgarS As System.Windows.Forms.TextBox
    Friend WithEvents Cont As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SndCtxMen As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BCancl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SndDGV As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ErrTxt As System.Windows.Forms.Label
    Friend WithEvents TDial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AmelNamATx As System.Windows.Forms.Label
    Friend WithEvents EmilCustTx As System.Windows.Forms.Label
    Friend WithEvents MobilTx As System.Windows.Forms.Label
    Friend WithEvents TypSerch As System.Windows.Forms.CheckBox
    Friend WithEvents PrntTBtn As System.Windows.Forms.Button
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TSandK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButSort As System.Windows.Forms.Button
End Class
