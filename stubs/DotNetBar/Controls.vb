' Stand-in for the DevComponents DotNetBar UI library (no registry serves it): forms, controls and services.
Imports System.ComponentModel
Imports System.Linq
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    Friend Module ControlsMarkup
        Function PlainText(s As String) As String
            If s Is Nothing Then Return ""
            s = Regex.Replace(s, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            Return Regex.Replace(s, "</?(b|i|u|font|a|div|span|p)(\s[^>]*)?/?>", "", RegexOptions.IgnoreCase)
        End Function

        ' The text the code set, as long as the control still shows it.
        Function RawText(raw As String, shown As String) As String
            Return If(raw IsNot Nothing AndAlso PlainText(raw) = shown, raw, shown)
        End Function
    End Module

    Public Class SchemeColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
        Public Property BackColor1 As New SchemeColor
        Public Property BorderColor As New SchemeColor
        Public Property ForeColor As New SchemeColor
    End Class

    Public Class Office2007RibbonForm : Inherits Form : End Class

    Public Class ButtonX : Inherits Button
        Private _raw As String
        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public Shadows Property Text As String
            Get
                Return RawText(_raw, MyBase.Text)
            End Get
            Set(value As String)
                _raw = value : MyBase.Text = PlainText(value)
            End Set
        End Property
        Public Property Style As eDotNetBarStyle
        Public Property ColorTable As eButtonColor
        Public Property AntiAlias As Boolean
        Public Property ImageTextSpacing As Integer
        Public Property Symbol As String
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single
        Public Property TextColor As Color
        Public Sub Pulse()
        End Sub
    End Class

    Public Class LabelX : Inherits Label
        Private _raw As String
        Private _h As StringAlignment, _v As StringAlignment = StringAlignment.Center
        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Public Shadows Property Text As String
            Get
                Return RawText(_raw, MyBase.Text)
            End Get
            Set(value As String)
                _raw = value : MyBase.Text = PlainText(value)
            End Set
        End Property
        Public Property TextAlignment As StringAlignment
            Get
                Return _h
            End Get
            Set(value As StringAlignment)
                _h = value : TextAlign = CType(1 << (_h + 4 * _v), ContentAlignment)
            End Set
        End Property
        Public Property TextLineAlignment As StringAlignment
            Get
                Return _v
            End Get
            Set(value As StringAlignment)
                _v = value : TextAlign = CType(1 << (_h + 4 * _v), ContentAlignment)
            End Set
        End Property
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property FontBold As Boolean
        Public Property WordWrap As Boolean
        Public Property TextOrientation As eOrientation
        Public Property VerticalTextTopUp As Boolean
    End Class

    Public Class PanelEx : Inherits Panel
        Public Property Style As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, PlainText(Text), Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

    Public Class ExpandablePanel : Inherits PanelEx
        Private ReadOnly _title As New Button With {.Name = "TitleButton", .Dock = DockStyle.Top, .Height = 26}
        Private _expanded As Boolean = True, _full As Integer
        Public Sub New()
            Controls.Add(_title)
            AddHandler _title.Click, Sub() Expanded = Not Expanded
        End Sub
        Public Property TitleStyle As New ElementStyle
        Public Property AnimationTime As Integer
        Public Property HideControlsWhenCollapsed As Boolean
        Public Property TitleText As String
            Get
                Return _title.Text
            End Get
            Set(value As String)
                _title.Text = PlainText(value)
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If value Then
                    Height = _full
                Else
                    _full = Height : Height = _title.Height
                End If
            End Set
        End Property
    End Class

    Public Class SuperTooltipInfo
        Public Property BodyText As String
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor, Optional headerVisible As Boolean = True, Optional footerVisible As Boolean = True, Optional customSize As Size = Nothing)
            Me.BodyText = bodyText
        End Sub
    End Class

    Public Class SuperTooltip : Inherits Component
        Private ReadOnly _tip As New ToolTip
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property LicenseKey As String
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Sub SetSuperTooltip(c As Control, info As SuperTooltipInfo)
            _tip.SetToolTip(c, PlainText(info?.BodyText))
        End Sub
    End Class

    Public Class BalloonTip : Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class StyleManager : Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        ' A modal dialog named "MessageBoxEx" with German buttons; returns the button pressed.
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Dim answers = {DialogResult.OK}
            Select Case buttons
                Case MessageBoxButtons.OKCancel : answers = {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : answers = {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.YesNoCancel : answers = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.RetryCancel : answers = {DialogResult.Retry, DialogResult.Cancel}
            End Select
            Using f As New Form With {.Name = "MessageBoxEx", .Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False}
                Dim l As New Label With {.AutoSize = True, .MaximumSize = New Size(460, 0), .Location = New Point(16, 16), .Text = PlainText(text)}
                f.Controls.Add(l)
                f.ClientSize = New Size(Math.Max(l.PreferredSize.Width + 32, answers.Length * 96 + 24), l.PreferredSize.Height + 72)
                For i = 0 To answers.Length - 1
                    Dim b As New Button With {.DialogResult = answers(i), .Size = New Size(88, 26), .Location = New Point(f.ClientSize.Width - (answers.Length - i) * 96 - 8, f.ClientSize.Height - 38),
                        .Text = Split("|OK|Abbrechen||Wiederholen||Ja|Nein", "|")(answers(i))}
                    f.Controls.Add(b)
                    If i = 0 Then f.AcceptButton = b
                    f.CancelButton = b
                Next
                Return f.ShowDialog()
            End Using
        End Function
    End Class

    Public Class ToastNotification
        Public Shared Property ToastBackColor As Color = Color.Black

        Public Shared Sub Show(parent As Control, message As String, position As eToastPosition)
            Show(parent, message, Nothing, 3000, eToastGlowColor.Blue, position)
        End Sub

        ' Shows the text on a label named "ToastNotification" over the parent for timeoutInterval ms.
        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutInterval As Integer, glowColor As eToastGlowColor, position As eToastPosition)
            For Each old In parent.Controls.Find("ToastNotification", False)
                old.Dispose()
            Next
            Dim l As New Label With {.Name = "ToastNotification", .AutoSize = True, .MaximumSize = New Size(Math.Max(100, parent.ClientSize.Width - 20), 0), .Padding = New Padding(12), .BackColor = ToastBackColor, .ForeColor = Color.White, .Text = PlainText(message)}
            parent.Controls.Add(l)
            l.BringToFront()
            Dim w = parent.ClientSize.Width - l.PreferredSize.Width, h = parent.ClientSize.Height - l.PreferredSize.Height
            Select Case position
                Case eToastPosition.TopCenter : l.Location = New Point(w \ 2, 10)
                Case eToastPosition.BottomRight : l.Location = New Point(w - 10, h - 10)
                Case Else : l.Location = New Point(w \ 2, h \ 2)
            End Select
            Dim t As New Timer With {.Interval = Math.Max(1, timeoutInterval)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   l.Dispose()
                               End Sub
            t.Start()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroForm : Inherits Form : End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Shared ReadOnly Office2016Blue, Office2016DarkBlue, Office2016Green, Office2016Orange, Office2016Red, Office2016Purple As New MetroColorGeneratorParameters
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxButton
        Friend ReadOnly B As New Button With {.Name = "ButtonCustom", .Dock = DockStyle.Right, .Width = 24, .Text = "...", .Visible = False, .Cursor = Cursors.Default, .BackColor = SystemColors.Control, .Font = New Font(FontFamily.GenericSansSerif, 6)}
        Public Property Tooltip As String
        Public Property Visible As Boolean
            Get
                Return B.Visible
            End Get
            Set(value As Boolean)
                B.Visible = value
            End Set
        End Property
        Public Property Text As String
            Get
                Return B.Text
            End Get
            Set(value As String)
                B.Text = value
            End Set
        End Property
        Public Property Image As Image
            Get
                Return B.Image
            End Get
            Set(value As Image)
                B.Image = value
            End Set
        End Property
    End Class

    Public Class TextBoxX : Inherits TextBox
        Public Event ButtonCustomClick As EventHandler
        Public Sub New()
            Controls.Add(ButtonCustom.B)
            AddHandler ButtonCustom.B.Click, Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty)
        End Sub
        Public ReadOnly Property ButtonCustom As New TextBoxButton
        Public ReadOnly Property ButtonCustom2 As New TextBoxButton
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String
    End Class

    Public Class CheckBoxX : Inherits CheckBox
        Private _boxStyle As eCheckBoxStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _boxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _boxStyle = value : AutoCheck = value <> eCheckBoxStyle.RadioButton
            End Set
        End Property
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
        Protected Overrides Sub OnClick(e As EventArgs)
            If _boxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub
        ' Radio style: checking one unchecks its radio-style siblings.
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso _boxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each c In Parent.Controls.OfType(Of CheckBoxX)().Where(Function(x) x IsNot Me AndAlso x._boxStyle = eCheckBoxStyle.RadioButton)
                    c.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    Public Class ComboBoxEx : Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Shadows Property DrawMode As DrawMode
    End Class

    Public Class SymbolBox : Inherits Control
        Public Property BackgroundStyle As New ElementStyle
        Public Property Symbol As String
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolColor As Color
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using b As New SolidBrush(If(SymbolColor.IsEmpty, ForeColor, SymbolColor))
                Dim d = Math.Max(4, Math.Min(Width, Height) - 6)
                e.Graphics.FillEllipse(b, (Width - d) \ 2, (Height - d) \ 2, d, d)
            End Using
        End Sub
    End Class

    Public Class ReflectionLabel : Inherits LabelX : End Class

    Public Class ReflectionImage : Inherits PictureBox
        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class GroupPanel : Inherits GroupBox
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class Line : Inherits Control
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using p As New Pen(ForeColor)
                If Width >= Height Then e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2) Else e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
            End Using
        End Sub
    End Class

    Public Class ProgressBarX : Inherits ProgressBar
        Private _type As eProgressItemType
        Public Property BackgroundStyle As New ElementStyle
        Public Shadows Property Style As eDotNetBarStyle
        Public Property ProgressType As eProgressItemType
            Get
                Return _type
            End Get
            Set(value As eProgressItemType)
                _type = value : MyBase.Style = If(value = eProgressItemType.Marquee, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
            End Set
        End Property
    End Class

    Public Class RichTextBoxEx : Inherits RichTextBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property ScrollBarAppearance As eScrollBarAppearance
    End Class

    Public Class MaskedTextBoxAdv : Inherits MaskedTextBox
        Public Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonClear As New TextBoxButton
        Public Property DisabledBackColor As Color
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class Flyout : Inherits Component
        Public Property Content As Control
        Public Property TargetControl As Control
    End Class

    ' Shows its text with an options button (OptionsClick) and a close button (CloseClick).
    Public Class WarningBox : Inherits Panel
        Private ReadOnly _label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly _options As New Button With {.Name = "OptionsButton", .Text = "Optionen", .Dock = DockStyle.Right, .Width = 80}
        Private ReadOnly _close As New Button With {.Name = "CloseButton", .Text = "X", .Dock = DockStyle.Right, .Width = 28}
        Public Event OptionsClick As EventHandler
        Public Event CloseClick As EventHandler
        Public Sub New()
            Controls.AddRange({_label, _options, _close})
            AddHandler _options.Click, Sub() RaiseEvent OptionsClick(Me, EventArgs.Empty)
            AddHandler _close.Click, Sub() RaiseEvent CloseClick(Me, EventArgs.Empty)
        End Sub
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value : _label.Text = PlainText(value)
            End Set
        End Property
        Public Property ColorScheme As eWarningBoxColorScheme
        Public Property OptionsButtonVisible As Boolean
            Get
                Return _options.Visible
            End Get
            Set(value As Boolean)
                _options.Visible = value
            End Set
        End Property
        Public Property CloseButtonVisible As Boolean
            Get
                Return _close.Visible
            End Get
            Set(value As Boolean)
                _close.Visible = value
            End Set
        End Property
    End Class

    ' Five stars; a click sets RatingValue and raises RatingChanged.
    Public Class RatingStar : Inherits Control
        Private _value As Integer
        Public Event RatingChanged As EventHandler
        Public Property BackgroundStyle As New ElementStyle
        Public Property TextColor As Color
        Public Shadows Property AutoSize As Boolean
        Public Property RatingValue As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = value : Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            For i = 0 To 4
                TextRenderer.DrawText(e.Graphics, If(i < _value, "★", "☆"), Font, New Rectangle(i * Width \ 5, 0, Width \ 5, Height), Color.DarkOrange)
            Next
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            RatingValue = Math.Min(5, e.X * 5 \ Math.Max(1, Width) + 1)
            RaiseEvent RatingChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ListViewEx : Inherits ListView : End Class

    ' A small borderless TopMost window named "DesktopAlert" that closes after AutoCloseTimeOut seconds.
    Public Class DesktopAlert
        Public Shared Property AlertPosition As eAlertPosition
        Public Shared Property AlertColor As eDesktopAlertColor
        Public Shared Property AutoCloseTimeOut As Integer = 5
        Public Shared Property TextMarkupEnabled As Boolean

        Public Shared Sub Show(text As String, image As Image)
            Dim n = Application.OpenForms.OfType(Of Form)().Count(Function(x) x.Name = "DesktopAlert")
            Dim f As New Form With {.Name = "DesktopAlert", .Text = PlainText(text), .FormBorderStyle = FormBorderStyle.None, .TopMost = True, .ShowInTaskbar = False,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(340, 100), .BackColor = Color.SteelBlue, .ForeColor = Color.White}
            Dim area = Screen.PrimaryScreen.WorkingArea
            f.Location = New Point(area.Right - f.Width - 10, area.Top + 10 + n * (f.Height + 10))
            f.Controls.AddRange({New Label With {.Dock = DockStyle.Fill, .Text = f.Text, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(8)},
                                 New PictureBox With {.Dock = DockStyle.Left, .Width = 64, .Image = image, .SizeMode = PictureBoxSizeMode.Zoom}})
            Dim t As New Timer With {.Interval = Math.Max(1, AutoCloseTimeOut) * 1000}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   f.Dispose()
                               End Sub
            t.Start()
            f.Show()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Class Highlighter : Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property LicenseKey As String
        Public Property ContainerControl As Control
        Public Sub SetHighlightOnFocus(c As Control, highlight As Boolean)
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors
    Public Class ComboItem
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
