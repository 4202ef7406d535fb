<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowserSett
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowserSett))
        Me.WarningBox1 = New DevComponents.DotNetBar.Controls.WarningBox
        Me.chkMaximiert = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.chkGoogle = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.chkBing = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.chkDuckDuckGo = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.SuspendLayout()
        '
        'WarningBox1
        '
        Me.WarningBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WarningBox1.CloseButtonVisible = False
        Me.WarningBox1.ColorScheme = DevComponents.DotNetBar.Controls.eWarningBoxColorScheme.Yellow
        Me.WarningBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.WarningBox1.ForeColor = System.Drawing.Color.Black
        Me.WarningBox1.Location = New System.Drawing.Point(0, 0)
        Me.WarningBox1.Name = "WarningBox1"
        Me.WarningBox1.OptionsButtonVisible = False
        Me.WarningBox1.Size = New System.Drawing.Size(368, 34)
        Me.WarningBox1.TabIndex = 33
        Me.WarningBox1.Text = "Einstellungen für den <b>internen Browser</b>. "
        '
        'chkMaximiert
        '
        Me.chkMaximiert.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.chkMaximiert.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMaximiert.ForeColor = System.Drawing.Color.Black
        Me.chkMaximiert.Location = New System.Drawing.Point(12, 49)
        Me.chkMaximiert.Name = "chkMaximiert"
        Me.chkMaximiert.Size = New System.Drawing.Size(185, 23)
        Me.chkMaximiert.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkMaximiert.TabIndex = 34
        Me.chkMaximiert.Text = "Browser maximiert öffnen"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(240, 180)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(116, 35)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX3.SymbolColor = System.Drawing.Color.White
        Me.ButtonX3.SymbolSize = 32.0!
        Me.ButtonX3.TabIndex = 32
        Me.ButtonX3.Text = "&Übernehmen"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(12, 180)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(113, 35)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX1.SymbolColor = System.Drawing.Color.Red
        Me.ButtonX1.SymbolSize = 16.0!
        Me.ButtonX1.TabIndex = 31
        Me.ButtonX1.Text = "&Schließen"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.FontBold = True
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(12, 93)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(235, 23)
        Me.LabelX1.TabIndex = 35
        Me.LabelX1.Text = "Welchen Suchdienst möchten Sie nutzen?"
        '
        'chkGoogle
        '
        Me.chkGoogle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.chkGoogle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGoogle.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkGoogle.Checked = True
        Me.chkGoogle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGoogle.CheckValue = "Y"
        Me.chkGoogle.ForeColor = System.Drawing.Color.Black
        Me.chkGoogle.Location = New System.Drawing.Point(12, 122)
        Me.chkGoogle.Name = "chkGoogle"
        Me.chkGoogle.Size = New System.Drawing.Size(100, 23)
        Me.chkGoogle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGoogle.TabIndex = 36
        Me.chkGoogle.Text = "Google"
        '
        'chkBing
        '
        Me.chkBing.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.chkBing.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBing.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkBing.ForeColor = System.Drawing.Color.Black
        Me.chkBing.Location = New System.Drawing.Point(114, 122)
        Me.chkBing.Name = "chkBing"
        Me.chkBing.Size = New System.Drawing.Size(100, 23)
        Me.chkBing.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBing.TabIndex = 37
        Me.chkBing.Text = "Bing"
        '
        'chkDuckDuckGo
        '
        Me.chkDuckDuckGo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.chkDuckDuckGo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDuckDuckGo.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDuckDuckGo.ForeColor = System.Drawing.Color.Black
        Me.chkDuckDuckGo.Location = New System.Drawing.Point(216, 122)
        Me.chkDuckDuckGo.Name = "chkDuckDuckGo"
        Me.chkDuckDuckGo.Size = New System.Drawing.Size(100, 23)
        Me.chkDuckDuckGo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDuckDuckGo.TabIndex = 38
        Me.chkDuckDuckGo.Text = "DuckDuckGo"
        '
        'frmBrowserSett
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 227)
        Me.Controls.Add(Me.chkDuckDuckGo)
        Me.Controls.Add(Me.chkBing)
        Me.Controls.Add(Me.chkGoogle)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.chkMaximiert)
        Me.Controls.Add(Me.WarningBox1)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBrowserSett"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WarningBox1 As DevComponents.DotNetBar.Controls.WarningBox
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkMaximiert As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkGoogle As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkBing As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDuckDuckGo As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
