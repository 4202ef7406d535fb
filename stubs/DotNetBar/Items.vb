' Stand-in for the DevComponents DotNetBar UI library (no registry serves it): ribbon, bars and items.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Linq

Namespace DevComponents.DotNetBar
    Public Enum eItemAlignment
        Near
        Far
    End Enum

    Public Enum eShortcut
        AltF4
    End Enum

    Friend Module ItemStrips
        Sub Fill(target As ToolStripItemCollection, items As IEnumerable(Of BaseItem), inMenu As Boolean)
            target.Clear()
            For Each b In items
                b.AddTo(target, inMenu)
            Next
        End Sub
    End Module

    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly OnChange As Action

        Friend Sub New(onChange As Action)
            Me.OnChange = onChange
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each b In items
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            item.Parent = Me
            MyBase.InsertItem(index, item) : OnChange()
        End Sub
    End Class

    ' Each item shows itself as one WinForms ToolStripItem, made on demand and kept in sync.
    Public Class BaseItem
        Inherits Component
        Protected Item As ToolStripItem
        Friend Parent As SubItemsCollection
        Private mText As String = ""
        Private mEnabled As Boolean = True
        Private mVisible As Boolean = True
        Private mChecked As Boolean
        Private mTooltip As String = ""
        Private mImage As Image
        Public Event Click As EventHandler
        Public Property Name As String
        Public Property BeginGroup As Boolean
        Public ReadOnly Property SubItems As SubItemsCollection

        Public Sub New()
            SubItems = New SubItemsCollection(Sub() If TypeOf Item Is ToolStripDropDownItem Then Fill(DirectCast(Item, ToolStripDropDownItem).DropDownItems, SubItems, True))
        End Sub

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value : Refresh()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value : Refresh()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Refresh()
            End Set
        End Property

        Public Overridable Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(value As Boolean)
                mChecked = value : Refresh()
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return mTooltip
            End Get
            Set(value As String)
                mTooltip = value : Refresh()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value : Refresh()
            End Set
        End Property

        Public Sub PerformClick()
            OnClick()
        End Sub

        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub Refresh()
            If Item Is Nothing Then Return
            Item.Text = PlainText(mText)
            Item.Enabled = mEnabled
            Item.Available = mVisible
            Item.ToolTipText = mTooltip
            If Not TypeOf Item Is ToolStripControlHost Then Item.Image = mImage
            If TypeOf Item Is ToolStripButton Then DirectCast(Item, ToolStripButton).Checked = mChecked
            If TypeOf Item Is ToolStripMenuItem Then DirectCast(Item, ToolStripMenuItem).Checked = mChecked
        End Sub

        Protected Overridable Function CreateItem(inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Dim t As ToolStripItem = If(SubItems.Count > 0, New ToolStripDropDownButton(), New ToolStripButton())
            t.TextImageRelation = TextImageRelation.ImageAboveText
            t.ImageScaling = ToolStripItemImageScaling.None
            Return t
        End Function

        Friend Overridable Sub AddTo(target As ToolStripItemCollection, inMenu As Boolean)
            If BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
            If Item Is Nothing Then
                Item = CreateItem(inMenu)
                AddHandler Item.Click, Sub() OnClick()
                If TypeOf Item Is ToolStripDropDownItem Then Fill(DirectCast(Item, ToolStripDropDownItem).DropDownItems, SubItems, True)
                Refresh()
            End If
            target.Add(Item)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property AutoExpandOnClick As Boolean
        ''' <summary>
        ''' KeyTips, like the Shortcuts list, is only stored in this stub. DotNetBar shows key tips
        ''' when Alt is pressed and runs the item on its shortcut, but nothing here reads either
        ''' value.
        ''' </summary>
        Public Property KeyTips As String
        ''' <summary>
        ''' Symbol, SymbolColor, SymbolSet and SymbolSize are only stored and never drawn. DotNetBar
        ''' instead paints the symbol glyph on the button in place of an image.
        ''' </summary>
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        ' A click checks the item and unchecks the others of its group among its siblings.
        Public Property OptionGroup As String = ""

        Protected Overrides Sub OnClick()
            If OptionGroup <> "" AndAlso Parent IsNot Nothing Then
                For Each b In Parent.OfType(Of ButtonItem)()
                    If b.OptionGroup = OptionGroup Then b.Checked = b Is Me
                Next
            End If
            MyBase.OnClick()
        End Sub
    End Class

    Public Class ApplicationButton
        Inherits ButtonItem
    End Class

    Public Class ColorPickerDropDown
        Inherits ButtonItem
        Private mColor As Color = Color.Empty
        Public Event SelectedColorChanged As EventHandler

        Public Property SelectedColor As Color
            Get
                Return mColor
            End Get
            Set(value As Color)
                If value = mColor Then Return
                mColor = value
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' A click opens the standard WinForms ColorDialog in this stub, not DotNetBar's drop-down
        ''' colour palette.
        ''' </summary>
        Protected Overrides Sub OnClick()
            Using d As New ColorDialog With {.Color = mColor}
                If d.ShowDialog() = DialogResult.OK Then SelectedColor = d.Color
            End Using
            MyBase.OnClick()
        End Sub
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem

        Protected Overrides Sub OnClick()
            Checked = Not Checked
            MyBase.OnClick()
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            ' The checked state is shown as a ☑ or ☐ prefix on a plain ToolStripButton's text, not
            ' as the check box DotNetBar draws. In a menu, the ToolStripMenuItem check mark set by
            ' the base Refresh is used instead.
            If TypeOf Item Is ToolStripButton Then Item.Text = If(Checked, "☑ ", "☐ ") & Item.Text
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property ForeColor As Color = Color.Empty

        ''' <summary>
        ''' ForeColor is read only once, when the ToolStripLabel is created, so later changes never
        ''' reach the label. In DotNetBar, setting it recolours the label.
        ''' </summary>
        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            Return New ToolStripLabel() With {.ForeColor = If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor)}
        End Function
    End Class

    ''' <summary>
    ''' Because it inherits CheckBoxItem, it shows as a text check box in this stub rather than
    ''' DotNetBar's sliding on/off switch.
    ''' </summary>
    Public Class SwitchButtonItem
        Inherits CheckBoxItem
        Public Event ValueChanged As EventHandler

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Overrides Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                If value = MyBase.Checked Then Return
                MyBase.Checked = value
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class SliderItem
        Inherits BaseItem
        Private ReadOnly Bar As New TrackBar() With {.AutoSize = False, .Height = 22, .Width = 120, .TickStyle = TickStyle.None}
        Private mValue As Integer
        Public Event ValueChanged As EventHandler
        Public Property ItemAlignment As eItemAlignment
        Public Property LabelWidth As Integer
        ''' <summary>
        ''' Step and LabelWidth are never read in this stub. In DotNetBar, Step sets the increment
        ''' of the slider's step buttons and LabelWidth the width of its text label.
        ''' </summary>
        Public Property [Step] As Integer = 1

        Public Sub New()
            AddHandler Bar.Scroll, Sub() Value = Bar.Value
        End Sub

        Public Property Minimum As Integer
            Get
                Return Bar.Minimum
            End Get
            Set(value As Integer)
                Bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Bar.Maximum
            End Get
            Set(value As Integer)
                Bar.Maximum = value
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(value As Integer)
                If value = mValue Then Return
                mValue = value
                Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, value))
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            Return New ToolStripLabel()
        End Function

        Friend Overrides Sub AddTo(target As ToolStripItemCollection, inMenu As Boolean)
            Dim host As New ToolStripControlHost(Bar)
            If ItemAlignment = eItemAlignment.Far Then host.Alignment = ToolStripItemAlignment.Right
            target.Add(host)
            MyBase.AddTo(target, inMenu)
            Item.Alignment = host.Alignment
        End Sub
    End Class

    Public Class RatingItem
        Inherits BaseItem
        Private ReadOnly Stars As New List(Of ToolStripButton)
        Private mRating As Integer

        Public Property RatingValue As Integer
            Get
                Return mRating
            End Get
            Set(value As Integer)
                mRating = value : Refresh()
            End Set
        End Property

        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            Return New ToolStripLabel()
        End Function

        Friend Overrides Sub AddTo(target As ToolStripItemCollection, inMenu As Boolean)
            MyBase.AddTo(target, inMenu)
            If Stars.Count = 0 Then
                For i = 1 To 5
                    Dim n = i
                    Dim s As New ToolStripButton("☆") With {.ToolTipText = CStr(n)}
                    AddHandler s.Click, Sub()
                                            RatingValue = n
                                            OnClick()
                                        End Sub
                    Stars.Add(s)
                Next
            End If
            For Each s In Stars
                target.Add(s)
            Next
            Refresh()
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            For i = 0 To Stars.Count - 1
                Stars(i).Text = If(i < mRating, "★", "☆")
            Next
        End Sub
    End Class

    ' Containers show their sub-items inline.
    Public Class ItemContainer
        Inherits BaseItem

        Friend Overrides Sub AddTo(target As ToolStripItemCollection, inMenu As Boolean)
            If BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
            For Each b In SubItems
                b.AddTo(target, inMenu)
            Next
        End Sub
    End Class

    Public Class GalleryContainer
        Inherits ItemContainer
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem

        ''' <summary>
        ''' It adds nothing to the strip, so no customize button appears. In DotNetBar this item is
        ''' the Quick Access Toolbar's customize drop-down.
        ''' </summary>
        Friend Overrides Sub AddTo(target As ToolStripItemCollection, inMenu As Boolean)
        End Sub
    End Class

    Public Class RibbonTabItem
        Inherits ButtonItem
        Private mPanel As RibbonPanel
        Friend Ribbon As RibbonControl

        Public Property Panel As RibbonPanel
            Get
                Return mPanel
            End Get
            Set(value As RibbonPanel)
                mPanel = value
                If Ribbon IsNot Nothing AndAlso mPanel IsNot Nothing Then mPanel.Visible = Checked
            End Set
        End Property

        Public Overrides Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                MyBase.Checked = value
                If value AndAlso Ribbon IsNot Nothing Then Ribbon.ShowTab(Me)
            End Set
        End Property

        Public Sub [Select]()
            Checked = True
        End Sub

        Protected Overrides Sub OnClick()
            Checked = True
            MyBase.OnClick()
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Friend Owner As SuperTabControl
        Public Property AttachedControl As Control

        Protected Overrides Sub OnClick()
            If Owner IsNot Nothing Then Owner.SelectedTab = Me
            MyBase.OnClick()
        End Sub
    End Class

    Public Class RibbonTabItemGroup
        Inherits Component
    End Class

    ' Tabs and the application button on a tool strip above the panels; a tab shows its panel.
    Public Class RibbonControl
        Inherits ContainerControl
        Private ReadOnly Strip As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property Items As New SubItemsCollection(AddressOf Build)

        Public Sub New()
            Controls.Add(Strip)
        End Sub

        Private Sub Build()
            For Each t In Items.OfType(Of RibbonTabItem)()
                t.Ribbon = Me
            Next
            If IsHandleCreated Then Fill(Strip.Items, Items, False)
        End Sub

        Friend Sub ShowTab(sel As RibbonTabItem)
            For Each t In Items.OfType(Of RibbonTabItem)()
                If t IsNot sel AndAlso t.Checked Then t.Checked = False
                If t.Panel IsNot Nothing Then t.Panel.Visible = t Is sel
            Next
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Build()
            Dim tabs = Items.OfType(Of RibbonTabItem)()
            Dim sel = If(tabs.FirstOrDefault(Function(t) t.Checked), tabs.FirstOrDefault())
            If sel IsNot Nothing Then sel.Checked = True
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Strip.SendToBack()
        End Sub

        Protected Overrides Sub OnBackgroundImageChanged(e As EventArgs)
            MyBase.OnBackgroundImageChanged(e)
            Strip.BackgroundImage = BackgroundImage
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Sub New()
            BackColor = Color.Transparent
        End Sub
    End Class

    ' Items on a tool strip, the caption below, and an optional dialog launcher button.
    Public Class RibbonBar
        Inherits Control
        Private ReadOnly Strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly Caption As New Label() With {.Dock = DockStyle.Bottom, .Height = 18, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly Launcher As New Label() With {.Dock = DockStyle.Right, .Width = 18, .Text = "↘", .Visible = False, .BorderStyle = BorderStyle.FixedSingle, .Cursor = Cursors.Hand}
        Public ReadOnly Property Items As New SubItemsCollection(AddressOf Build)
        Private mLauncher As Boolean
        Public Event DialogLauncherMouseDown As MouseEventHandler

        Public Sub New()
            Controls.Add(Strip)
            Controls.Add(Caption)
            Caption.Controls.Add(Launcher)
            AddHandler Launcher.MouseDown, Sub(s, e) RaiseEvent DialogLauncherMouseDown(Me, e)
        End Sub

        Public Property DialogLauncherVisible As Boolean
            Get
                Return mLauncher
            End Get
            Set(value As Boolean)
                mLauncher = value : Launcher.Visible = value
            End Set
        End Property

        Private Sub Build()
            If IsHandleCreated Then Fill(Strip.Items, Items, False)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Build()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Caption.Text = PlainText(Text)
        End Sub
    End Class

    ' Hidden at run time; SetContextMenuEx gives a control the item's sub-items as its context menu.
    Public Class ContextMenuBar
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Items As New SubItemsCollection(Sub() Return)
        Public Property AntiAlias As Boolean
        Public Property IsMaximized As Boolean
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Visible = False
        End Sub

        Public Sub SetContextMenuEx(control As Control, item As BaseItem)
            Dim m As New ContextMenuStrip()
            Fill(m.Items, item.SubItems, True)
            control.ContextMenuStrip = m
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Tabs on a tool strip; the selected tab shows its AttachedControl.
    Public Class SuperTabControl
        Inherits Control
        Private ReadOnly Strip As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private mIndex As Integer
        Public ReadOnly Property Tabs As New SubItemsCollection(AddressOf Build)

        Public Sub New()
            Controls.Add(Strip)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return mIndex
            End Get
            Set(value As Integer)
                mIndex = value
                For i = 0 To Tabs.Count - 1
                    Dim t = DirectCast(Tabs(i), SuperTabItem)
                    t.Checked = i = value
                    If t.AttachedControl IsNot Nothing Then t.AttachedControl.Visible = i = value
                Next
            End Set
        End Property

        Public Property SelectedTab As SuperTabItem
            Get
                Return If(mIndex >= 0 AndAlso mIndex < Tabs.Count, DirectCast(Tabs(mIndex), SuperTabItem), Nothing)
            End Get
            Set(value As SuperTabItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property

        Private Sub Build()
            For Each t In Tabs.OfType(Of SuperTabItem)()
                t.Owner = Me
            Next
            If IsHandleCreated Then Fill(Strip.Items, Tabs, False)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Build()
            SelectedTabIndex = mIndex
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Strip.SendToBack()
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroStatusBar
        Inherits Control
        Private ReadOnly Strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property Items As New SubItemsCollection(AddressOf Build)
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        ''' <summary>
        ''' ResizeHandleVisible and LicenseKey are only stored. DotNetBar's MetroStatusBar draws a
        ''' resize grip when ResizeHandleVisible is true, which this stub never does.
        ''' </summary>
        Public Property ResizeHandleVisible As Boolean

        Public Sub New()
            Controls.Add(Strip)
        End Sub

        Private Sub Build()
            If IsHandleCreated Then Fill(Strip.Items, Items, False)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Build()
        End Sub
    End Class
End Namespace
