' Stand-in for the DevComponents DotNetBar UI library (no registry serves it): forms, controls and services.

Namespace DevComponents.DotNetBar
    Public Class Office2007RibbonForm : Inherits Form : End Class
    Public Class ButtonX : Inherits Button : End Class
    Public Class LabelX : Inherits Label : End Class
    Public Class PanelEx : Inherits Panel : End Class
    Public Class ExpandablePanel : Inherits PanelEx : End Class
    Public Class SuperTooltip : Inherits System.ComponentModel.Component : End Class
    Public Class SuperTooltipInfo : End Class
    Public Class BalloonTip : Inherits System.ComponentModel.Component : End Class
    Public Class StyleManager : Inherits System.ComponentModel.Component : End Class
    Public Class MessageBoxEx : End Class
    Public Class ToastNotification : End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroForm : Inherits Form : End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters : End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX : Inherits TextBox : End Class
    Public Class CheckBoxX : Inherits CheckBox : End Class
    Public Class ComboBoxEx : Inherits ComboBox : End Class
    Public Class SymbolBox : Inherits Control : End Class
    Public Class ReflectionLabel : Inherits Label : End Class
    Public Class ReflectionImage : Inherits PictureBox : End Class
    Public Class GroupPanel : Inherits Panel : End Class
    Public Class Line : Inherits Control : End Class
    Public Class ProgressBarX : Inherits ProgressBar : End Class
    Public Class RichTextBoxEx : Inherits RichTextBox : End Class
    Public Class MaskedTextBoxAdv : Inherits MaskedTextBox : End Class
    Public Class Flyout : Inherits System.ComponentModel.Component : End Class
    Public Class WarningBox : Inherits Control : End Class
    Public Class RatingStar : Inherits Control : End Class
    Public Class ListViewEx : Inherits ListView : End Class
    Public Class DesktopAlert : End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Class Highlighter : Inherits System.ComponentModel.Component : End Class
End Namespace

Namespace DevComponents.Editors
    Public Class ComboItem : End Class
End Namespace

Namespace DevComponents.Schedule.Model

End Namespace

Namespace DevComponents.DotNetBar.Schedule

End Namespace

