' Stand-in for DevComponents DotNetBar, a commercial WinForms library that no registry here serves.
' It holds only the types that PlotBuilder names, each a plain System.Windows.Forms or
' System.ComponentModel type, so that the forms can be created and shown.
Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits System.Windows.Forms.Form
    End Class

    Public Class Office2007RibbonForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class ButtonX
        Inherits System.Windows.Forms.Button
    End Class

    Public Class ColorPickerButton
        Inherits System.Windows.Forms.Button
    End Class

    Public Class LabelX
        Inherits System.Windows.Forms.Label
    End Class

    Public Class PanelEx
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class RibbonPanel
        Inherits System.Windows.Forms.Panel
    End Class

    ''' <summary>
    ''' RibbonControl here is an empty Control that draws nothing and holds no tabs, unlike
    ''' DotNetBar's, which shows a ribbon of tabs with their panels.
    ''' </summary>
    Public Class RibbonControl
        Inherits System.Windows.Forms.Control
    End Class

    Public Class RibbonBar
        Inherits System.Windows.Forms.Control
    End Class

    Public Class ContextMenuBar
        Inherits System.Windows.Forms.Control
    End Class

    Public Class ButtonItem
        Inherits System.ComponentModel.Component
    End Class

    Public Class ComboBoxItem
        Inherits System.ComponentModel.Component
    End Class

    Public Class ItemContainer
        Inherits System.ComponentModel.Component
    End Class

    Public Class RibbonTabItem
        Inherits System.ComponentModel.Component
    End Class

    Public Class Office2007StartButton
        Inherits System.ComponentModel.Component
    End Class

    Public Class ControlContainerItem
        Inherits System.ComponentModel.Component
    End Class

    Public Class SuperTooltip
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits System.Windows.Forms.TextBox
    End Class

    Public Class CheckBoxX
        Inherits System.Windows.Forms.CheckBox
    End Class

    Public Class GroupPanel
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class ProgressBarX
        Inherits System.Windows.Forms.ProgressBar
    End Class

    Public Class Slider
        Inherits System.Windows.Forms.TrackBar
    End Class

End Namespace

Namespace DevComponents.Editors

    Public Class ComboItem
        Inherits System.ComponentModel.Component
    End Class

End Namespace
