Partial Class mdi_Config
    Inherits System.Windows.Forms.Form


    Friend WithEvents CheckBoxX16 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX15 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX14 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX13 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX11 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents slr_VoiceLvl1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents slr_SurvAtten As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem23 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel23 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents IntIp_SPKNOW As DevComponents.Editors.IntegerInput
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmdinc_SKN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmddec_SKN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem22 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents cmddec_ACO As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CBX_disaco As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmdinc_ACO As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LV_aco As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LV_aco_Off As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ACO As DevComponents.DotNetBar.TabItem
End Class
