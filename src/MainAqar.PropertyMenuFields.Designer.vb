Partial Class MainAqar
    Inherits System.Windows.Forms.Form

    Friend WithEvents RB_MstagryGrf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatGrf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryMahlat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatMahlat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryVill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatVill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryMrakez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatMrakez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryArady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatArady As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryWrsh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatWrsh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryMstoda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatMstoda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryMathra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatMathra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MstagryMard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_MosafatMard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إلغاءالآمرToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PnlTest As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Private WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Label5 As Label
End Class
