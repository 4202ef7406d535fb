<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStars
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStars))
        Me.RatingStar1 = New DevComponents.DotNetBar.Controls.RatingStar()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtMitteilung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAbsender = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuspendLayout()
        '
        'RatingStar1
        '
        Me.RatingStar1.AutoSize = True
        Me.RatingStar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RatingStar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RatingStar1.ForeColor = System.Drawing.Color.Black
        Me.RatingStar1.Location = New System.Drawing.Point(123, 12)
        Me.RatingStar1.Name = "RatingStar1"
        Me.RatingStar1.Size = New System.Drawing.Size(68, 15)
        Me.RatingStar1.TabIndex = 0
        Me.RatingStar1.TextColor = System.Drawing.Color.Empty
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(9, 33)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(291, 59)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "LabelX1"
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'txtMitteilung
        '
        Me.txtMitteilung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtMitteilung.Border.Class = "TextBoxBorder"
        Me.txtMitteilung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMitteilung.DisabledBackColor = System.Drawing.Color.White
        Me.txtMitteilung.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtMitteilung, True)
        Me.txtMitteilung.Location = New System.Drawing.Point(9, 98)
        Me.txtMitteilung.Multiline = True
        Me.txtMitteilung.Name = "txtMitteilung"
        Me.txtMitteilung.PreventEnterBeep = True
        Me.txtMitteilung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMitteilung.Size = New System.Drawing.Size(292, 106)
        Me.txtMitteilung.TabIndex = 1
        Me.txtMitteilung.WatermarkText = "Wenn Sie uns etwas mitteilen wollen, dann schreiben Sie uns hier..."
        '
        'txtAbsender
        '
        Me.txtAbsender.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtAbsender.Border.Class = "TextBoxBorder"
        Me.txtAbsender.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAbsender.DisabledBackColor = System.Drawing.Color.White
        Me.txtAbsender.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtAbsender, True)
        Me.txtAbsender.Location = New System.Drawing.Point(9, 220)
        Me.txtAbsender.Name = "txtAbsender"
        Me.txtAbsender.PreventEnterBeep = True
        Me.txtAbsender.Size = New System.Drawing.Size(291, 22)
        Me.txtAbsender.TabIndex = 2
        Me.txtAbsender.WatermarkText = "Ihre E-Mail, wenn Antwort gewünscht..."
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(181, 254)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(119, 39)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "&Senden"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(9, 254)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(120, 39)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "Sch&ließen"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmStars
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 303)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.txtAbsender)
        Me.Controls.Add(Me.txtMitteilung)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.RatingStar1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStars"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ihre Bewertung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RatingStar1 As DevComponents.DotNetBar.Controls.RatingStar
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMitteilung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAbsender As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
End Class
