Partial Class Estrha
    Inherits System.Windows.Forms.Form

    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_EstrhaImg As BindingSource
    Friend WithEvents BindingSource_EstrhaImg1 As BindingSource
    Friend WithEvents SelecCM As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectBrkatAcc As System.Data.OleDb.OleDbCommand
    Friend WithEvents selectHadiqaEcc As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectMlabt As System.Data.OleDb.OleDbCommand
    Friend WithEvents dataAdapter76 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Estrha_SavCMD As System.Data.OleDb.OleDbCommand
End Class
