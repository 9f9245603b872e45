Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents VatTaxDofTx As TextBox
    Friend WithEvents DofatNoTx As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents AqarNoTx As TextBox
    Friend WithEvents MalkNamATx As TextBox
    Friend WithEvents AqarNamATx As TextBox
    Friend WithEvents MalkNoTx As TextBox
    Friend WithEvents AmelNoTx As TextBox
    Friend WithEvents AmelNamATx As TextBox
    Friend WithEvents AkdNoTx As TextBox
    Friend WithEvents StartEgarTx As DateTimePicker
    Friend WithEvents EndEgarTx As DateTimePicker
    Friend WithEvents Start_egarTx As TextBox
    Friend WithEvents End_egarTx As TextBox
    Friend WithEvents PanelEdt As Panel
    Friend WithEvents TableLayoutPanel14 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As TableLayoutPanel
    Friend WithEvents OkBut As Button
    Friend WithEvents DeltBut As Button
    Friend WithEvents MonteTxDof As Label
    Friend WithEvents SandNoTx As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DofatTbleDGV As DataGridView
    Friend WithEvents MontNonVatTx As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents MonteTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents DatToo As Label
    Friend WithEvents DatMen As Label
End Class
