Partial Class Customers
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButDiale4 As Button
    Friend WithEvents ButDiale2 As Button
    Friend WithEvents ButDiale3 As Button
    Friend WithEvents ButDiale1 As Button
    Friend WithEvents MobilTx As TextBox
    Friend WithEvents FaxNoTx As TextBox
    Friend WithEvents JobTx As TextBox
    Friend WithEvents EmilTx As TextBox
    Friend WithEvents HomTelTx As TextBox
    Friend WithEvents WorkTelTx As TextBox
    Friend WithEvents URLTx As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents CityCb As ComboBox
    Friend WithEvents CountryCb As ComboBox
    Friend WithEvents BoxTx As TextBox
    Friend WithEvents DatTx As TextBox
    Friend WithEvents AmelNoTx As TextBox
    Friend WithEvents AmelNamATx As TextBox
    Friend WithEvents DatDP As DateTimePicker
    Friend WithEvents PBoxTx As TextBox
    Friend WithEvents AdresTx As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents TypFld As ComboBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents SerchTx As TextBox
    Friend WithEvents TypSerch As CheckBox
    Friend WithEvents KafilDatTx As TextBox
    Friend WithEvents KafilNamATx As TextBox
    Friend WithEvents KafilDatDP As DateTimePicker
    Friend WithEvents KafilAdresATx As TextBox
    Friend WithEvents KafilMobilTx As TextBox
    Friend WithEvents AmelNamALabel As Label
    Friend WithEvents AmelNoLabel As Label
    Friend WithEvents NationCb As ComboBox
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents KafilNationalIDCb As ComboBox
    Friend WithEvents KafilNoTx As TextBox
    Friend WithEvents IqamaNoTx As TextBox
End Class
