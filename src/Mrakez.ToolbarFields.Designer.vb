Partial Class Mrakez
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ArdBS As System.Windows.Forms.BindingSource
    Friend WithEvents MasadCB As System.Windows.Forms.CheckBox
    Friend WithEvents TakeefCB As System.Windows.Forms.CheckBox
    Friend WithEvents MardAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents TawbkAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MoolAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents CmndArdInsert As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmndArdUpdate As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmndArdDelet As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmndTeidRadad As System.Data.OleDb.OleDbCommand
    Friend WithEvents DaApArd As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents StorsBS As System.Windows.Forms.BindingSource
    Friend WithEvents ImgBS As System.Windows.Forms.BindingSource
    Friend WithEvents DaApImg As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CmndImgInsert As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmndImgDelet As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmndTeidImgRadad As System.Data.OleDb.OleDbCommand
End Class
