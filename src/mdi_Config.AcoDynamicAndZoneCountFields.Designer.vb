Partial Class mdi_Config
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmddec_BVRACO As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_BVRACO As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabItem28 As DevComponents.DotNetBar.TabItem
    Friend WithEvents cmddec_ACOIP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_ACOIP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX95 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmddec_ACOOP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX92 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_ACOOP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX61 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX60 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX96 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX97 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ACOmesstimer As System.Windows.Forms.Timer
    Friend WithEvents LV_Dyn_ACO As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader38 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader39 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelX98 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CBX_zoneCount As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControlPanel30 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem29 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX99 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX101 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX35 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX34 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX33 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX32 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX31 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX30 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX29 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX28 As DevComponents.DotNetBar.Controls.CheckBoxX

End Class
