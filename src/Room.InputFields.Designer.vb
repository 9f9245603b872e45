Partial Class Room
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SharfatCb As System.Windows.Forms.CheckBox
    Friend WithEvents HamamatCb As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabeqNoTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents TashtebTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VatTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents EgarPricTx As System.Windows.Forms.TextBox
    Friend WithEvents TaxEgarLb As System.Windows.Forms.Label
    Friend WithEvents EgarNoTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents AsasCB As System.Windows.Forms.ComboBox
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents KahrbaadadTx As System.Windows.Forms.ComboBox
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents SomPricTx As System.Windows.Forms.TextBox
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarNoTx As System.Windows.Forms.TextBox
    Friend WithEvents AmaerIDTx As System.Windows.Forms.TextBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarIDTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AmarNamTx As System.Windows.Forms.Label
    Friend WithEvents AmarNoTx As System.Windows.Forms.Label
    Friend WithEvents MalkNamATx As System.Windows.Forms.Label
    Friend WithEvents MalkNoTx As System.Windows.Forms.Label
    Friend WithEvents MalkBros As System.Windows.Forms.Button
    Friend WithEvents MalkNew As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
