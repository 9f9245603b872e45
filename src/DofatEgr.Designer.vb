Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents DofatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DofatBindingSourceA As System.Windows.Forms.BindingSource
    Friend WithEvents SpltDofat As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OTHER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypTx As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents RqmTx As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Kht As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OkTx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlncDG As System.Windows.Forms.Label
    Friend WithEvents SumDG As System.Windows.Forms.Label
    Friend WithEvents MNonVatDG As System.Windows.Forms.Label
    Friend WithEvents ContDG As System.Windows.Forms.Label
    Friend WithEvents DY1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DY2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DY3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YER1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LIN1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DatToP As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatMnP As System.Windows.Forms.DateTimePicker
    Friend WithEvents MsddCb As System.Windows.Forms.CheckBox
End Class
