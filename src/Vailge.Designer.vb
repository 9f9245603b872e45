<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Vailge
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tol_Btn As BindingNavigator
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BEdt As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents BFind As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents BPrnt As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents Tnql As BindingNavigator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Add_New As ToolStripLabel
    Friend WithEvents MovFrst As ToolStripButton
    Friend WithEvents Movprv As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MovNxt As ToolStripButton
    Friend WithEvents MovLast As ToolStripButton
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents VailgeBindingSource As BindingSource
    Friend WithEvents bindingSource1 As BindingSource
    Friend WithEvents ImgFnBindingSource As BindingSource
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As OleDb.OleDbDataAdapter
    Friend WithEvents CarKrageCB As CheckBox
    Friend WithEvents BrkatSbahaCB As CheckBox
    Friend WithEvents KhadmRoomCB As CheckBox
    Friend WithEvents HadiqaCB As CheckBox
    Friend WithEvents GrafSumTx As NumericUpDown
    Friend WithEvents MagalsAddTx As NumericUpDown
    Friend WithEvents MatabkhAddTx As NumericUpDown
    Friend WithEvents HamamatAddTx As NumericUpDown
    Friend WithEvents SharfatAddTx As NumericUpDown
    Friend WithEvents MaishaAddTx As NumericUpDown
    Friend WithEvents NomAddTx As NumericUpDown
    Friend WithEvents ScurtyRoomCB As CheckBox
    Friend WithEvents TakeefCB As CheckBox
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
    Friend WithEvents BaytTypCB As ComboBox
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents TashtebTypCB As ComboBox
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
    Friend WithEvents AqarStatCB As ComboBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem

    Private ReadOnly ob21 As New ClssQyery
    Private xx As String
    Private TId As String
    Private TMalkNo As String
    Private TAqarNo As String
    Public idvla As String
End Class
