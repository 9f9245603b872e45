Partial Class MainAqar
    Inherits System.Windows.Forms.Form

    Friend WithEvents MSeting As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCall As System.Windows.Forms.ToolStripButton
    Friend WithEvents MapGogl As System.Windows.Forms.ToolStripButton
    Friend WithEvents Color_ As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HotTrack_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Black_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DimGray_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Brown_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkOrange_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Olive_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkSeaGreen_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkOrchid_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Silver_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wheat_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Thistle_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tan_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkyBlue_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Crimson_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActiveCaption_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DodgerBlue_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Purple_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Khaki_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeepPink_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkSlateGray_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DemoVer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgresImg As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PnlEsharShow As System.Windows.Forms.Panel
    Friend WithEvents SendReslt As System.Windows.Forms.Label
    Friend WithEvents WaitSend As System.Windows.Forms.PictureBox
    Friend WithEvents Clos1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ProgStop As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtMsg As System.Windows.Forms.Label

End Class
