Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem63 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem64 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem65 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents txtProgrammname As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents RibbonTabItemGroup1 As DevComponents.DotNetBar.RibbonTabItemGroup
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeinBild As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsTXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonItem66 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem67 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem68 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem69 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem70 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem71 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem72 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents conBild As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ScreenshotSpeichernUnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPickerDropDown1 As DevComponents.DotNetBar.ColorPickerDropDown
    Friend WithEvents txtLizenzkosten As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLizenzanzahl As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem73 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem74 As DevComponents.DotNetBar.ButtonItem

End Class
