' Stand-in for DevComponents.DotNetBar.Controls (not served by any registry): called members only.
Namespace DotNetBar.Controls
    Public Class CheckBoxX
        Inherits System.Windows.Forms.CheckBox
    End Class
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox
    End Class
    Public Class GroupPanel
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class ListViewEx
        Inherits System.Windows.Forms.ListView
    End Class
    Public Class ReflectionImage
        Inherits System.Windows.Forms.PictureBox
    End Class
    Public Class ReflectionLabel
        Inherits System.Windows.Forms.Label
    End Class
    Public Class Slider
        Inherits System.Windows.Forms.TrackBar
    End Class
    Public Class TextBoxX
        Inherits System.Windows.Forms.TextBox
        Public Event ButtonCustomClick As EventHandler
    End Class
    Public Class WarningBox
        Inherits System.Windows.Forms.Panel
    End Class
End Namespace
