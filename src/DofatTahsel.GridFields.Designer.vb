Partial Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PrntBill As Button
    Friend WithEvents PnlEdt As Panel
    Friend WithEvents Cancl_But As Button
    Friend WithEvents Ok_but As Button
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents BillNoTx As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents AmelNam As DataGridViewTextBoxColumn
    Friend WithEvents TWa As ToolStripMenuItem
    Friend WithEvents Bill As ToolStripMenuItem
    Friend WithEvents TNote As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TblID As DataGridViewTextBoxColumn
    Friend WithEvents DofatID As DataGridViewTextBoxColumn
    Friend WithEvents AmelID As DataGridViewTextBoxColumn
    Friend WithEvents Selct As DataGridViewCheckBoxColumn
    Friend WithEvents Smss As DataGridViewTextBoxColumn
    Friend WithEvents Emil As DataGridViewTextBoxColumn
    Friend WithEvents AkdNo As DataGridViewTextBoxColumn
    Friend WithEvents MalkNamA As DataGridViewTextBoxColumn
    Friend WithEvents AqarNamA As DataGridViewTextBoxColumn
    Friend WithEvents AmelNamA As DataGridViewTextBoxColumn
    Friend WithEvents DofatNo As DataGridViewTextBoxColumn
    Friend WithEvents Monte As DataGridViewTextBoxColumn
    Friend WithEvents DatMnTx As DataGridViewTextBoxColumn
    Friend WithEvents DatToTx As DataGridViewTextBoxColumn
    Friend WithEvents PricEgar As DataGridViewTextBoxColumn
    Friend WithEvents Madfoa As DataGridViewTextBoxColumn
    Friend WithEvents Baqy As DataGridViewTextBoxColumn
    Friend WithEvents DatMn As DataGridViewTextBoxColumn
    Friend WithEvents DatTo As DataGridViewTextBoxColumn
    Friend WithEvents Wsf As DataGridViewTextBoxColumn
    Friend WithEvents Nots As DataGridViewTextBoxColumn
    Friend WithEvents ContDofa As DataGridViewTextBoxColumn
    Friend WithEvents VatTax As DataGridViewTextBoxColumn
    Friend WithEvents MontNonVat As DataGridViewTextBoxColumn
    Friend WithEvents TypFld As ComboBox
    Friend WithEvents SerchTx As TextBox
    Friend WithEvents Label7 As Label
End Class
