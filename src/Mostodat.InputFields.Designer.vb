Partial Class Mostodat
    Inherits System.Windows.Forms.Form

    Friend WithEvents DatAdptr As OleDb.OleDbDataAdapter
    Friend WithEvents SqlCmd As OleDb.OleDbCommand
    Friend WithEvents SakCmd As OleDb.OleDbCommand
    Friend WithEvents DelCmd As OleDb.OleDbCommand
    Friend WithEvents HamamatAddTx As NumericUpDown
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
    Friend WithEvents CityCb As System.Windows.Forms.ComboBox
    Friend WithEvents CountryCb As System.Windows.Forms.ComboBox
    Friend WithEvents MalkNamATx As System.Windows.Forms.Label
    Friend WithEvents MalkNoTx As System.Windows.Forms.Label
    Friend WithEvents TashtebTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents MalkBros As System.Windows.Forms.Button
    Friend WithEvents MalkNew As System.Windows.Forms.Button
    Friend WithEvents SakNoTx As TextBox
    Friend WithEvents DatDP As DateTimePicker
    Friend WithEvents AqarAgeTx As System.Windows.Forms.TextBox
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents VatTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents EgarPricTx As System.Windows.Forms.TextBox
    Friend WithEvents SomPricTx As System.Windows.Forms.TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents AqarStatCB As ComboBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents AkdNoTx As LinkLabel
End Class
