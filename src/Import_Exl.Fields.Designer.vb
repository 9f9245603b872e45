Partial Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As Windows.Forms.Panel
    Friend WithEvents SndTitl As Windows.Forms.Label
    Friend WithEvents ExlDGV As Windows.Forms.DataGridView
    Friend WithEvents Timer1 As Windows.Forms.Timer
    Friend WithEvents RelationDGV As Windows.Forms.DataGridView
    Friend WithEvents TablDBCb As Windows.Forms.ComboBox
    Friend WithEvents ExelCb As Windows.Forms.ComboBox
    Friend WithEvents ButAdd As Windows.Forms.Button
    Private WithEvents groupBox1 As Windows.Forms.GroupBox
    Private WithEvents rbHeaderYes As Windows.Forms.RadioButton
    Private WithEvents rbHeaderNo As Windows.Forms.RadioButton
    Private WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents ButImport As Windows.Forms.Button
    Private WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents PagExlCB As Windows.Forms.ComboBox
    Private WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents Selct As Windows.Forms.DataGridViewCheckBoxColumn
    Private WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents TablTypCB As Windows.Forms.ComboBox
    Friend WithEvents TypSerch As Windows.Forms.CheckBox
    Friend WithEvents Malk_Botn As Windows.Forms.Button
    Friend WithEvents MalkNamATx As Windows.Forms.TextBox
    Friend WithEvents MalkIDTx As Windows.Forms.TextBox
    Friend WithEvents MiniMz As Windows.Forms.Button
    Friend WithEvents ExelCb1 As Windows.Forms.ComboBox
    Friend WithEvents SelctCust As Windows.Forms.Button
    Friend WithEvents TextBox1 As Windows.Forms.TextBox
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents FltrCB As Windows.Forms.ComboBox
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents Panel3 As Windows.Forms.Panel
    Private WithEvents DGVCont As Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DelteCust As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents FildTyp As Windows.Forms.DataGridViewTextBoxColumn
End Class
