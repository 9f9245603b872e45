Partial Public Class Mahal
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
    Friend WithEvents MahalBindingSource As BindingSource
    Friend WithEvents AqarIDTx As System.Windows.Forms.TextBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents SomPricTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarNoTx As System.Windows.Forms.TextBox

    Friend WithEvents TakeefCB As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AdresATx As System.Windows.Forms.TextBox
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents NshatMahalCB As System.Windows.Forms.ComboBox
    Friend WithEvents TashtebTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents LoctionTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents CityCb As System.Windows.Forms.ComboBox
    Friend WithEvents CountryCb As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents BindingSource2 As BindingSource
End Class
