Partial Class Arady
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MrafqeOkhraTx As TextBox
    Friend WithEvents RkhstBnaCB As ComboBox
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
    Friend WithEvents WaghhCB As ComboBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents EgarPricTx As TextBox
    Friend WithEvents SomPricTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents AqarStatCB As ComboBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
End Class
