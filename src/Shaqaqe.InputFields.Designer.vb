Partial Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Friend WithEvents Da2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Da4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Da5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AmlacDa As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AmlacDa1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AmlacDa2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AmlacDa4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AmlacDa5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ShqDa As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents NomAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NomAddBS As System.Windows.Forms.BindingSource
    Friend WithEvents FloClDa As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents FloClDa1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FloClDa2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FloClDa4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FloClDa5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TabeqNoTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents TashtebTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VatTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents EgarPricTx As System.Windows.Forms.TextBox
    Friend WithEvents TaxEgarLb As System.Windows.Forms.Label
    Friend WithEvents EgarNoTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents KahrbaadadTx As System.Windows.Forms.ComboBox
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents SomPricTx As System.Windows.Forms.TextBox
    Friend WithEvents TakeefCB As System.Windows.Forms.CheckBox
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarNoTx As System.Windows.Forms.TextBox
    Friend WithEvents AqdEgar As System.Windows.Forms.Button
    Friend WithEvents MoagrahCB As System.Windows.Forms.CheckBox
    Friend WithEvents AmaerIDTx As System.Windows.Forms.TextBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarIDTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AmarNamTx As System.Windows.Forms.Label
    Friend WithEvents AmarNoTx As System.Windows.Forms.Label
End Class
