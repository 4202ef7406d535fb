' Stand-in for the DevComponents DotNetBar UI library (no registry serves it): ribbon, bars and items.

Namespace DevComponents.DotNetBar
    Public Class BaseItem : Inherits System.ComponentModel.Component : End Class
    Public Class ButtonItem : Inherits BaseItem : End Class
    Public Class ApplicationButton : Inherits ButtonItem : End Class
    Public Class ColorPickerDropDown : Inherits ButtonItem : End Class
    Public Class CheckBoxItem : Inherits BaseItem : End Class
    Public Class LabelItem : Inherits BaseItem : End Class
    Public Class SwitchButtonItem : Inherits BaseItem : End Class
    Public Class SliderItem : Inherits BaseItem : End Class
    Public Class RatingItem : Inherits BaseItem : End Class
    Public Class ItemContainer : Inherits BaseItem : End Class
    Public Class GalleryContainer : Inherits ItemContainer : End Class
    Public Class QatCustomizeItem : Inherits BaseItem : End Class
    Public Class RibbonTabItem : Inherits ButtonItem : End Class
    Public Class SuperTabItem : Inherits BaseItem : End Class
    Public Class RibbonTabItemGroup : Inherits System.ComponentModel.Component : End Class
    Public Class RibbonControl : Inherits ContainerControl : End Class
    Public Class RibbonPanel : Inherits Panel : End Class
    Public Class RibbonBar : Inherits Control : End Class
    Public Class ContextMenuBar : Inherits Control : End Class
    Public Class SuperTabControl : Inherits Control : End Class
    Public Class SuperTabControlPanel : Inherits Panel : End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroStatusBar : Inherits Control : End Class
End Namespace

