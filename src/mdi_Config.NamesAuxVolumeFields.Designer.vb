Partial Class mdi_Config
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_FLT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBox4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmdinc_IP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents But_LDDIPbvrd2m As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdinc_ZN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents But_LDDIPnames As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmddec_FLT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdinc_DVA As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmddec_ZN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBox1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmddec_DVA As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmddec_IP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabItem5 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LV_Aux_Off As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LV_Aux As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents cmdinc_VOL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmddec_VOL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LV_vol As DevComponents.DotNetBar.Controls.ListViewEx
End Class
