Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents ButtonItem39 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem40 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem41 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem42 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem43 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem44 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem45 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem46 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem47 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem48 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem49 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem50 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem51 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ButtonItem53 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem52 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem4 As DevComponents.DotNetBar.SwitchButtonItem
    Friend WithEvents txtSuche As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents SymbolBox1 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents cm_Lupe As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImStandardbrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ButtonItem54 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GalleryContainer2 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents ButtonItem55 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem56 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem57 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem58 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem59 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem60 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
End Class
