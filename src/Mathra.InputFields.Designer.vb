Partial Class Mathra
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents MrafqeOkhraTx As TextBox
    Friend WithEvents AqarGhrdTX As TextBox
    Friend WithEvents BLoction1 As Button
    Friend WithEvents BLoction As Button
    Friend WithEvents LoctionTx As TextBox
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents MesahTx As TextBox
    Friend WithEvents GrbTolTx As TextBox
    Friend WithEvents ShmalTolTx As TextBox
    Friend WithEvents ShrqTolTx As TextBox
    Friend WithEvents GnobTolTx As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents AqarNoTx As TextBox
    Friend WithEvents AqarNamATx As TextBox
    Friend WithEvents AdresATx As TextBox
    Friend WithEvents DatTx As TextBox
    Friend WithEvents CityCb As ComboBox
    Friend WithEvents CountryCb As ComboBox
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents MalkBros As Button
    Friend WithEvents MalkNew As Button
    Friend WithEvents SakNoTx As TextBox
    Friend WithEvents DatDP As DateTimePicker
    Friend WithEvents AqarAgeTx As TextBox
    Friend WithEvents WaghhCB As ComboBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents EgarPricTx As TextBox
    Friend WithEvents SomPricTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
End Class
