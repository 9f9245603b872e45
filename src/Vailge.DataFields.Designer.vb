Partial Class Vailge
    Inherits System.Windows.Forms.Form

    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents MV6Elec6001BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Foun60ut1_atms13BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Image_FoundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SearchVic_ATms15Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchVic_DatmsCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchBt_EmgCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents End_Time_SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents End_Time_Select As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents InsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Select_DefnSms8Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchBt_Emg2Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents Select_RatSms8Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents ATms15TableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SearchBt_EmgATms15Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchBt_EmgVic_ATms15Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchBt_EmgVic_AtmsCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents MinoElec4001TableAdapter As System.Data.OleDb.OleDbCommand
End Class
