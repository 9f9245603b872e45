Partial Class Mahal
    Inherits System.Windows.Forms.Form

    Friend WithEvents BLoction1 As Button
    Friend WithEvents BLoction As Button
    Friend WithEvents AqarGhrdTX As TextBox
    Friend WithEvents SqlCommand6 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand5 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand4 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand7 As OleDb.OleDbCommand
    Friend WithEvents SqlDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents SqlCommand9 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand8 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand13 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand10 As OleDb.OleDbCommand
    Friend WithEvents SqlDataAdapter3 As OleDb.OleDbDataAdapter
    Friend WithEvents SqlCommand11 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand12 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand17 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand18 As OleDb.OleDbCommand
    Friend WithEvents SqlDataAdapter4 As OleDb.OleDbDataAdapter
    Friend WithEvents BindingSource3 As BindingSource
    Friend WithEvents sqlDataAdapter5 As OleDb.OleDbDataAdapter
    Friend WithEvents SqlCommand16 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand15 As OleDb.OleDbCommand
    Friend WithEvents SqlCommand14 As OleDb.OleDbCommand
    Friend WithEvents AmaerIDTx As TextBox
    Friend WithEvents MdakhlAddTx As NumericUpDown
    Friend WithEvents MasadCB As CheckBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents KahrbaadadTx As ComboBox
    Friend WithEvents HamamatTx As NumericUpDown
    Friend WithEvents RomAddTx As NumericUpDown
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents EgarPricTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
End Class
