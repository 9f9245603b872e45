Partial Class MainAqar
    Inherits System.Windows.Forms.Form

    Friend WithEvents SendErrTx As System.Windows.Forms.LinkLabel
    Friend WithEvents SendSucesTx As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PnlSend As System.Windows.Forms.Panel
    Friend WithEvents PnlViwe As System.Windows.Forms.Panel
    Friend WithEvents Clos2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AkdPnl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DofPnl As System.Windows.Forms.TableLayoutPanel
    Private WithEvents AkdSms As System.Windows.Forms.Button
    Private WithEvents AkdEmil As System.Windows.Forms.Button
    Private WithEvents DofSms As System.Windows.Forms.Button
    Private WithEvents DofEmil As System.Windows.Forms.Button
    Friend WithEvents TitlAkd As System.Windows.Forms.LinkLabel
    Friend WithEvents TitlDof As System.Windows.Forms.LinkLabel
    Friend WithEvents DofDate As System.Windows.Forms.Label
    Friend WithEvents AkdDat As System.Windows.Forms.Label
    Friend WithEvents BtnHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TelFrend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Activ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Araa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About_Us As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents إلغاءالآمرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModmCon As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Wizrd_But As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chekupdat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryAmaer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatAmaer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryEstrha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatEstrha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryShaqq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatShaqq As System.Windows.Forms.ToolStripMenuItem
End Class
