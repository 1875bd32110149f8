' Stand-in for DevComponents.Editors (not served by any registry): called members only.
Namespace Editors
    Public Class ComboItem
        Inherits System.ComponentModel.Component
    End Class
    Public Class IntegerInput
        Inherits System.Windows.Forms.NumericUpDown
    End Class
End Namespace
Namespace Editors.DateTimeAdv
    Public Class MonthCalendarItem
        Inherits DotNetBar.BaseItem
    End Class
End Namespace
