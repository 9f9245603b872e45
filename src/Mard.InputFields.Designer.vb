Partial Class Mard
    Inherits System.Windows.Forms.Form

    Friend WithEvents Da As System.Data.OleDb.OleDbCommand
    Friend WithEvents DbAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BndSrc As System.Windows.Forms.BindingSource
    Friend WithEvents DbAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Da1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Da2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Da4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel3 As Panel
    Friend WithEvents AqarStatCB As ComboBox
    Friend WithEvents TashtebTypCB As ComboBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents EgarPricTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents RomAddTx As NumericUpDown
    Friend WithEvents NshatMardCB As ComboBox
    Friend WithEvents WaghhCB As ComboBox
    Friend WithEvents HamamatTx As NumericUpDown
    Friend WithEvents KahrbaadadTx As ComboBox
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents MdakhlAddTx As NumericUpDown
    Friend WithEvents SomPricTx As TextBox
    Friend WithEvents TakeefCB As CheckBox
    Friend WithEvents MesahTx As TextBox
    Friend WithEvents AqarNoTx As TextBox
    Friend WithEvents MrakezIDTx As TextBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents AmarNamTx As Label
    Friend WithEvents AmarNoTx As Label
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents MalkBros As Button
    Friend WithEvents MalkNew As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents BLoction1 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
End Class
