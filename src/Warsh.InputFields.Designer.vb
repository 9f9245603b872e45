Partial Class Warsh
    Inherits System.Windows.Forms.Form

    Friend WithEvents SqlDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents SqlSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents SqlInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents SqlUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents HamamatAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents AqarGhrdTX As System.Windows.Forms.TextBox
    Friend WithEvents BLoction1 As System.Windows.Forms.Button
    Friend WithEvents BLoction As System.Windows.Forms.Button
    Friend WithEvents LoctionTx As System.Windows.Forms.TextBox
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents GrbTolTx As System.Windows.Forms.TextBox
    Friend WithEvents ShmalTolTx As System.Windows.Forms.TextBox
    Friend WithEvents ShrqTolTx As System.Windows.Forms.TextBox
    Friend WithEvents GnobTolTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AqarNoTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarNamATx As System.Windows.Forms.TextBox
    Friend WithEvents AdresATx As System.Windows.Forms.TextBox
    Friend WithEvents DatTx As System.Windows.Forms.TextBox
    Friend WithEvents CityCb As System.Windows.Forms.ComboBox
    Friend WithEvents CountryCb As System.Windows.Forms.ComboBox
    Friend WithEvents MalkNamATx As System.Windows.Forms.Label
    Friend WithEvents MalkNoTx As System.Windows.Forms.Label
    Friend WithEvents TashtebTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents MalkBros As System.Windows.Forms.Button
    Friend WithEvents MalkNew As System.Windows.Forms.Button
    Friend WithEvents SakNoTx As System.Windows.Forms.TextBox
    Friend WithEvents DatDP As System.Windows.Forms.DateTimePicker
    Friend WithEvents AqarAgeTx As System.Windows.Forms.TextBox
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VatTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents EgarPricTx As System.Windows.Forms.TextBox
    Friend WithEvents SomPricTx As System.Windows.Forms.TextBox
    Friend WithEvents TaxEgarLb As System.Windows.Forms.Label
    Friend WithEvents EgarNoTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarIDTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AkdNoTx As System.Windows.Forms.LinkLabel
End Class
