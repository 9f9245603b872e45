Partial Class Album
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindSos As BindingSource
    Friend WithEvents cmd As OleDb.OleDbCommand
    Friend WithEvents qmdEnrgs As OleDb.OleDbCommand
    Friend WithEvents cmdDel As OleDb.OleDbCommand
    Friend WithEvents cmdEd As OleDb.OleDbCommand
    Friend WithEvents Adpts As OleDb.OleDbDataAdapter
    Friend WithEvents MPVF As ContextMenuStrip
    Friend WithEvents ImgPrevDoc As Printing.PrintDocument
End Class
