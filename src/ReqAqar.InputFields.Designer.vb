Partial Class ReqAqar
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButDiale1 As System.Windows.Forms.Button
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents WsfTx As System.Windows.Forms.TextBox
    Friend WithEvents EmilTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CityCb As System.Windows.Forms.ComboBox
    Friend WithEvents CountryCb As System.Windows.Forms.ComboBox
    Friend WithEvents NamArTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TypFld As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SerchTx As System.Windows.Forms.TextBox
    Friend WithEvents TypSerch As System.Windows.Forms.CheckBox
    Friend WithEvents NationCb As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FRec As System.Windows.Forms.Label
    Friend WithEvents AqarTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RomAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents WaghhCB As System.Windows.Forms.ComboBox
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents EgarPricTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarGhrdTx As System.Windows.Forms.TextBox
    Friend WithEvents DatTx As System.Windows.Forms.TextBox
    Friend WithEvents OrderNoTx As System.Windows.Forms.TextBox
    Friend WithEvents DatDP As System.Windows.Forms.DateTimePicker
    Friend WithEvents TypTx As System.Windows.Forms.TextBox
    Friend WithEvents Teltx1 As System.Windows.Forms.TextBox
    Friend WithEvents Teltx0 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
End Class
