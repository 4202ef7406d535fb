<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBenutzer
    Inherits DevComponents.DotNetBar.Metro.MetroForm

#Region "Vom Windows Form-Designer generierter Code"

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBenutzer))
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.benAnrede = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.benFirma = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benNachname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benWohnort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benTelefon = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuspendLayout()
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(201, 275)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(94, 35)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.SymbolColor = System.Drawing.Color.White
        Me.ButtonX1.SymbolSize = 16.0!
        Me.ButtonX1.TabIndex = 12
        Me.ButtonX1.Text = "&Okay"
        '
        'benAnrede
        '
        Me.benAnrede.DisplayMember = "Text"
        Me.benAnrede.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.benAnrede.ForeColor = System.Drawing.Color.Black
        Me.benAnrede.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.benAnrede, True)
        Me.benAnrede.ItemHeight = 17
        Me.benAnrede.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7})
        Me.benAnrede.Location = New System.Drawing.Point(86, 12)
        Me.benAnrede.Name = "benAnrede"
        Me.benAnrede.Size = New System.Drawing.Size(101, 23)
        Me.benAnrede.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.benAnrede.TabIndex = 13
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Firma"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Frau"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Frau Dr."
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Frau Prof."
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Herr"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Herr Dr."
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Herr Prof."
        '
        'benFirma
        '
        Me.benFirma.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benFirma.Border.Class = "TextBoxBorder"
        Me.benFirma.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benFirma.DisabledBackColor = System.Drawing.Color.White
        Me.benFirma.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.benFirma.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benFirma, True)
        Me.benFirma.Location = New System.Drawing.Point(86, 40)
        Me.benFirma.Name = "benFirma"
        Me.benFirma.PreventEnterBeep = True
        Me.benFirma.Size = New System.Drawing.Size(210, 22)
        Me.benFirma.TabIndex = 14
        '
        'benVorname
        '
        Me.benVorname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benVorname.Border.Class = "TextBoxBorder"
        Me.benVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benVorname.DisabledBackColor = System.Drawing.Color.White
        Me.benVorname.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benVorname, True)
        Me.benVorname.Location = New System.Drawing.Point(86, 68)
        Me.benVorname.Name = "benVorname"
        Me.benVorname.PreventEnterBeep = True
        Me.benVorname.Size = New System.Drawing.Size(210, 22)
        Me.benVorname.TabIndex = 15
        '
        'benNachname
        '
        Me.benNachname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benNachname.Border.Class = "TextBoxBorder"
        Me.benNachname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benNachname.DisabledBackColor = System.Drawing.Color.White
        Me.benNachname.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benNachname, True)
        Me.benNachname.Location = New System.Drawing.Point(86, 96)
        Me.benNachname.Name = "benNachname"
        Me.benNachname.PreventEnterBeep = True
        Me.benNachname.Size = New System.Drawing.Size(210, 22)
        Me.benNachname.TabIndex = 16
        '
        'benStrasse
        '
        Me.benStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benStrasse.Border.Class = "TextBoxBorder"
        Me.benStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.benStrasse.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benStrasse, True)
        Me.benStrasse.Location = New System.Drawing.Point(86, 124)
        Me.benStrasse.Name = "benStrasse"
        Me.benStrasse.PreventEnterBeep = True
        Me.benStrasse.Size = New System.Drawing.Size(210, 22)
        Me.benStrasse.TabIndex = 17
        '
        'benPLZ
        '
        Me.benPLZ.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benPLZ.Border.Class = "TextBoxBorder"
        Me.benPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.benPLZ.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benPLZ, True)
        Me.benPLZ.Location = New System.Drawing.Point(86, 152)
        Me.benPLZ.MaxLength = 5
        Me.benPLZ.Name = "benPLZ"
        Me.benPLZ.PreventEnterBeep = True
        Me.benPLZ.Size = New System.Drawing.Size(63, 22)
        Me.benPLZ.TabIndex = 18
        '
        'benWohnort
        '
        Me.benWohnort.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benWohnort.Border.Class = "TextBoxBorder"
        Me.benWohnort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benWohnort.DisabledBackColor = System.Drawing.Color.White
        Me.benWohnort.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benWohnort, True)
        Me.benWohnort.Location = New System.Drawing.Point(86, 180)
        Me.benWohnort.Name = "benWohnort"
        Me.benWohnort.PreventEnterBeep = True
        Me.benWohnort.Size = New System.Drawing.Size(210, 22)
        Me.benWohnort.TabIndex = 19
        '
        'benTelefon
        '
        Me.benTelefon.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benTelefon.Border.Class = "TextBoxBorder"
        Me.benTelefon.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benTelefon.DisabledBackColor = System.Drawing.Color.White
        Me.benTelefon.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benTelefon, True)
        Me.benTelefon.Location = New System.Drawing.Point(86, 208)
        Me.benTelefon.Name = "benTelefon"
        Me.benTelefon.PreventEnterBeep = True
        Me.benTelefon.Size = New System.Drawing.Size(210, 22)
        Me.benTelefon.TabIndex = 20
        '
        'benMail
        '
        Me.benMail.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.benMail.Border.Class = "TextBoxBorder"
        Me.benMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benMail.DisabledBackColor = System.Drawing.Color.White
        Me.benMail.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.benMail.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.benMail, True)
        Me.benMail.Location = New System.Drawing.Point(86, 236)
        Me.benMail.Name = "benMail"
        Me.benMail.PreventEnterBeep = True
        Me.benMail.Size = New System.Drawing.Size(210, 22)
        Me.benMail.TabIndex = 21
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(5, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 22
        Me.LabelX1.Text = "Anrede:"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(5, 40)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 23
        Me.LabelX2.Text = "Firma:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(5, 68)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 24
        Me.LabelX3.Text = "Vorname:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(5, 96)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 25
        Me.LabelX4.Text = "Nachname:"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(5, 124)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 26
        Me.LabelX5.Text = "Straße:"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(5, 152)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.TabIndex = 27
        Me.LabelX6.Text = "PLZ:"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(5, 208)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(75, 23)
        Me.LabelX7.TabIndex = 28
        Me.LabelX7.Text = "Telefon:"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(5, 236)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 23)
        Me.LabelX8.TabIndex = 29
        Me.LabelX8.Text = "E-Mail:"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(5, 180)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(75, 23)
        Me.LabelX9.TabIndex = 30
        Me.LabelX9.Text = "Wohnort:"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmBenutzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 322)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.benMail)
        Me.Controls.Add(Me.benTelefon)
        Me.Controls.Add(Me.benWohnort)
        Me.Controls.Add(Me.benPLZ)
        Me.Controls.Add(Me.benStrasse)
        Me.Controls.Add(Me.benNachname)
        Me.Controls.Add(Me.benVorname)
        Me.Controls.Add(Me.benFirma)
        Me.Controls.Add(Me.benAnrede)
        Me.Controls.Add(Me.ButtonX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBenutzer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Benutzer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents benAnrede As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents benMail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benTelefon As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benWohnort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benNachname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benFirma As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
#End Region
End Class
