Partial Class mdi_Config
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel9 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem8 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem6 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.ACO = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel8 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem7 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel11 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem10 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel17 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem16 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.BubbleBar2 = New DevComponents.DotNetBar.BubbleBar
        Me.BubbleBarTab2 = New DevComponents.DotNetBar.BubbleBarTab(Me.components)
        Me.BubbleButton6 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton7 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton8 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton9 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton10 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton11 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton12 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton13 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton14 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton1 = New DevComponents.DotNetBar.BubbleButton
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.txt_install = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.txt_otherinfo = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX23 = New DevComponents.DotNetBar.ButtonX
        Me.SideBar2 = New DevComponents.DotNetBar.SideBar
        Me.SideBarPanelItem1 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonX24 = New DevComponents.DotNetBar.ButtonX
        Me.TabControl4 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel22 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem21 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel23 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem22 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel24 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem23 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel18 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem17 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel30 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem29 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX
        Me.LabelX98 = New DevComponents.DotNetBar.LabelX
        Me.LabelX102 = New DevComponents.DotNetBar.LabelX
        Me.IntIp_type = New DevComponents.Editors.IntegerInput
        Me.IntIp_ID = New DevComponents.Editors.IntegerInput
        Me.lblIPnumD2M = New DevComponents.DotNetBar.LabelX
        Me.lblIPnumBVR20 = New DevComponents.DotNetBar.LabelX
        Me.lblIPchannel = New DevComponents.DotNetBar.LabelX
        Me.CBX_zoneCount = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.ComboItem6 = New DevComponents.Editors.ComboItem
        Me.ComboItem7 = New DevComponents.Editors.ComboItem
        Me.ComboItem8 = New DevComponents.Editors.ComboItem
        Me.ComboItem9 = New DevComponents.Editors.ComboItem
        Me.ComboItem10 = New DevComponents.Editors.ComboItem
        Me.ComboItem11 = New DevComponents.Editors.ComboItem
        Me.ComboItem12 = New DevComponents.Editors.ComboItem
        Me.ComboItem13 = New DevComponents.Editors.ComboItem
        Me.ComboItem14 = New DevComponents.Editors.ComboItem
        Me.ComboItem15 = New DevComponents.Editors.ComboItem
        Me.ComboItem16 = New DevComponents.Editors.ComboItem
        Me.CBX_dualChannels = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem29 = New DevComponents.Editors.ComboItem
        Me.ComboItem30 = New DevComponents.Editors.ComboItem
        Me.ComboItem31 = New DevComponents.Editors.ComboItem
        Me.ComboItem32 = New DevComponents.Editors.ComboItem
        Me.ComboItem33 = New DevComponents.Editors.ComboItem
        Me.ComboItem34 = New DevComponents.Editors.ComboItem
        Me.ComboItem35 = New DevComponents.Editors.ComboItem
        Me.ComboItem36 = New DevComponents.Editors.ComboItem
        Me.ComboItem37 = New DevComponents.Editors.ComboItem
        Me.ComboItem38 = New DevComponents.Editors.ComboItem
        Me.ComboItem39 = New DevComponents.Editors.ComboItem
        Me.ComboItem40 = New DevComponents.Editors.ComboItem
        Me.ComboItem41 = New DevComponents.Editors.ComboItem
        Me.ComboItem42 = New DevComponents.Editors.ComboItem
        Me.ComboItem43 = New DevComponents.Editors.ComboItem
        Me.ComboItem44 = New DevComponents.Editors.ComboItem
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.CBX_baudrate = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem17 = New DevComponents.Editors.ComboItem
        Me.ComboItem18 = New DevComponents.Editors.ComboItem
        Me.ComboItem19 = New DevComponents.Editors.ComboItem
        Me.ComboItem20 = New DevComponents.Editors.ComboItem
        Me.ComboItem21 = New DevComponents.Editors.ComboItem
        Me.ComboItem22 = New DevComponents.Editors.ComboItem
        Me.ComboItem23 = New DevComponents.Editors.ComboItem
        Me.ComboItem24 = New DevComponents.Editors.ComboItem
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.CBX_parity = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem25 = New DevComponents.Editors.ComboItem
        Me.ComboItem26 = New DevComponents.Editors.ComboItem
        Me.ComboItem27 = New DevComponents.Editors.ComboItem
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_PR = New DevComponents.DotNetBar.ButtonX
        Me.Label45 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_PR = New DevComponents.DotNetBar.ButtonX
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.IntIp_MAXBVR = New DevComponents.Editors.IntegerInput
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX97 = New DevComponents.DotNetBar.LabelX
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.IntIp_SPKNOW = New DevComponents.Editors.IntegerInput
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_SKN = New DevComponents.DotNetBar.ButtonX
        Me.Label60 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_SKN = New DevComponents.DotNetBar.ButtonX
        Me.LabelX86 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_lbnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX89 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_lbnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX38_LCDContrast = New DevComponents.DotNetBar.LabelX
        Me.IntegerInput1_LCD_Contrast = New DevComponents.Editors.IntegerInput
        Me.DVAHoldTimeLabel = New DevComponents.DotNetBar.LabelX
        Me.DVAHoldTime = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.EnableTimerRestarts = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX17 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX18 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.faultBitsEnable = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.messageScrollDisable = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.allCallEnable = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.vaActiveBuzzer = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.altSurvFault = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.disablePTTLevel1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.slr_SurvAtten = New DevComponents.DotNetBar.Controls.Slider
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.slr_VoiceLvl1 = New DevComponents.DotNetBar.Controls.Slider
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX8 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX9 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX10 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX11 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX12 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX13 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX14 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX15 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX16 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_IPnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_IPnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_PSIP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_PSIP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_DVAnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_DVAnum = New DevComponents.DotNetBar.ButtonX
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_PSDVA = New DevComponents.DotNetBar.ButtonX
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_PSDVA = New DevComponents.DotNetBar.ButtonX
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX
        Me.LabelX99 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX20 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX21 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX22 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX23 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX24 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX25 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX26 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX27 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX28 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX29 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX30 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX31 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX32 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX33 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX34 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX35 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX36 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX37 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX38 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX39 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX40 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX41 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX42 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX43 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX44 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX45 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX46 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX47 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX48 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX49 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX101 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX50 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX51 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX52 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX53 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX54 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX55 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX56 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX57 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX58 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX59 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX60 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX61 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX62 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX63 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX64 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX65 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX66 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX67 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX68 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX69 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX70 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX71 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX72 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX73 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX74 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX75 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX76 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX77 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX78 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX79 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.Label53 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_ZN = New DevComponents.DotNetBar.ButtonX
        Me.TextBox1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdinc_ZN = New DevComponents.DotNetBar.ButtonX
        Me.Label55 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_IP = New DevComponents.DotNetBar.ButtonX
        Me.TextBox2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdinc_IP = New DevComponents.DotNetBar.ButtonX
        Me.Label57 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_DVA = New DevComponents.DotNetBar.ButtonX
        Me.TextBox3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdinc_DVA = New DevComponents.DotNetBar.ButtonX
        Me.Label59 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_FLT = New DevComponents.DotNetBar.ButtonX
        Me.TextBox4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdinc_FLT = New DevComponents.DotNetBar.ButtonX
        Me.But_LDDIPnames = New DevComponents.DotNetBar.ButtonX
        Me.But_LDDIPbvrd2m = New DevComponents.DotNetBar.ButtonX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX25 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.LV_Aux = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.LV_Aux_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ButtonX26 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX96 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX60 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX61 = New DevComponents.DotNetBar.ButtonX
        Me.CBX_disaco = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ButtonX27 = New DevComponents.DotNetBar.ButtonX
        Me.TabControl7 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel28 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem27 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel29 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem28 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_ACO = New DevComponents.DotNetBar.ButtonX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_ACO = New DevComponents.DotNetBar.ButtonX
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.LV_aco = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.LV_aco_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.LabelX91 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_BVRACO = New DevComponents.DotNetBar.ButtonX
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_BVRACO = New DevComponents.DotNetBar.ButtonX
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_ACOIP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX95 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_ACOIP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX92 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_ACOOP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_ACOOP = New DevComponents.DotNetBar.ButtonX
        Me.LV_Dyn_ACO = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_VOL = New DevComponents.DotNetBar.ButtonX
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_VOL = New DevComponents.DotNetBar.ButtonX
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.LV_vol = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.LV_vol_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ButtonX28 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_GRP = New DevComponents.DotNetBar.ButtonX
        Me.lbl_grpnum = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_GRP = New DevComponents.DotNetBar.ButtonX
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_SRC = New DevComponents.DotNetBar.ButtonX
        Me.lbl_SRC = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_SRC = New DevComponents.DotNetBar.ButtonX
        Me.lbl_SRCname = New DevComponents.DotNetBar.LabelX
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.LV_Grp = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.LV_Grp_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ButtonX29 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.SideBar1 = New DevComponents.DotNetBar.SideBar
        Me.FKey1 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.F1_OFF = New DevComponents.DotNetBar.ButtonItem
        Me.F1_SALL = New DevComponents.DotNetBar.ButtonItem
        Me.F1_DSALL = New DevComponents.DotNetBar.ButtonItem
        Me.F1_CHLMODE = New DevComponents.DotNetBar.ButtonItem
        Me.F1_GRPMODE = New DevComponents.DotNetBar.ButtonItem
        Me.FKey2 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.F2_OFF = New DevComponents.DotNetBar.ButtonItem
        Me.F2_SALL = New DevComponents.DotNetBar.ButtonItem
        Me.F2_DSALL = New DevComponents.DotNetBar.ButtonItem
        Me.F2_CHLMODE = New DevComponents.DotNetBar.ButtonItem
        Me.F2_GRPMODE = New DevComponents.DotNetBar.ButtonItem
        Me.FKey3 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.F3_OFF = New DevComponents.DotNetBar.ButtonItem
        Me.F3_SALL = New DevComponents.DotNetBar.ButtonItem
        Me.F3_DSALL = New DevComponents.DotNetBar.ButtonItem
        Me.F3_CHLMODE = New DevComponents.DotNetBar.ButtonItem
        Me.F3_GRPMODE = New DevComponents.DotNetBar.ButtonItem
        Me.FKey4 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.F4_OFF = New DevComponents.DotNetBar.ButtonItem
        Me.F4_SALL = New DevComponents.DotNetBar.ButtonItem
        Me.F4_DSALL = New DevComponents.DotNetBar.ButtonItem
        Me.F4_CHLMODE = New DevComponents.DotNetBar.ButtonItem
        Me.F4_GRPMODE = New DevComponents.DotNetBar.ButtonItem
        Me.FKey5 = New DevComponents.DotNetBar.SideBarPanelItem
        Me.F5_OFF = New DevComponents.DotNetBar.ButtonItem
        Me.F5_SALL = New DevComponents.DotNetBar.ButtonItem
        Me.F5_DSALL = New DevComponents.DotNetBar.ButtonItem
        Me.F5_CHLMODE = New DevComponents.DotNetBar.ButtonItem
        Me.F5_GRPMODE = New DevComponents.DotNetBar.ButtonItem
        Me.cmdPrintFuncKeys = New DevComponents.DotNetBar.ButtonX
        Me.LabelX85 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX30 = New DevComponents.DotNetBar.ButtonX
        Me.TabControl2 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel10 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem9 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel12 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem11 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel13 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem12 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel26 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem25 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel27 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem26 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_CHL = New DevComponents.DotNetBar.ButtonX
        Me.LabelX87 = New DevComponents.DotNetBar.LabelX
        Me.cmdinc_CHL = New DevComponents.DotNetBar.ButtonX
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX
        Me.LabelX88 = New DevComponents.DotNetBar.LabelX
        Me.LabelX81 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX19 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX
        Me.LV_Chl_On = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader
        Me.LV_Chl_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader
        Me.LV_fgrp_On = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader
        Me.LV_fgrp_Off = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX31 = New DevComponents.DotNetBar.ButtonX
        Me.TabControl3 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel14 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem13 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel15 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem14 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel16 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem15 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.AdvTree2 = New DevComponents.AdvTree.AdvTree
        Me.ColumnHeader21 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader22 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader27 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader28 = New DevComponents.AdvTree.ColumnHeader
        Me.AdvTree1 = New DevComponents.AdvTree.AdvTree
        Me.ColumnHeader1 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader26 = New DevComponents.AdvTree.ColumnHeader
        Me.AdvTree3 = New DevComponents.AdvTree.AdvTree
        Me.ColumnHeader7 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader10 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader16 = New DevComponents.AdvTree.ColumnHeader
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX
        Me.TabControl5 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel20 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem19 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel19 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem18 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel21 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem20 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX40 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX41 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX42 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX20 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX43 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX35 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX44 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX37 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX45 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX38 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX46 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX39 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX47 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX48 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX49 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX50 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX51 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX52 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX53 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX54 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX36 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX55 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX56 = New DevComponents.DotNetBar.ButtonX
        Me.Dis_Surv_OP = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CB_poll = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX
        Me.But_SWS_Hold = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX
        Me.AdvTree4 = New DevComponents.AdvTree.AdvTree
        Me.ColumnHeader17 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader23 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader24 = New DevComponents.AdvTree.ColumnHeader
        Me.ColumnHeader25 = New DevComponents.AdvTree.ColumnHeader
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX
        Me.cmb_port = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX
        Me.RS485result = New DevComponents.DotNetBar.LabelX
        Me.RS485_CFLT = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.transmissionFaultLED = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.systemFaultLED = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.transmissionFaultLEDLabel = New DevComponents.DotNetBar.LabelX
        Me.systemFaultLEDLabel = New DevComponents.DotNetBar.LabelX
        Me.rxPacketsOKLabel = New DevComponents.DotNetBar.LabelX
        Me.rxPacketsOK = New DevComponents.DotNetBar.LabelX
        Me.rxPacketErrorsLabel = New DevComponents.DotNetBar.LabelX
        Me.rxPacketErrors = New DevComponents.DotNetBar.LabelX
        Me.rxPacketTimeoutsLabel = New DevComponents.DotNetBar.LabelX
        Me.rxPacketTimeouts = New DevComponents.DotNetBar.LabelX
        Me.RS485_TB = New System.Windows.Forms.TextBox
        Me.tmr_cmdincdec = New System.Windows.Forms.Timer(Me.components)
        Me.RS485_comms = New System.IO.Ports.SerialPort(Me.components)
        Me.RS485timeout = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRS485 = New System.Windows.Forms.Timer(Me.components)
        Me.Testpoll = New System.Windows.Forms.Timer(Me.components)
        Me.ACOmesstimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Controls.Add(Me.TabControlPanel9)
        Me.TabControl1.Controls.Add(Me.TabControlPanel7)
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel5)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel6)
        Me.TabControl1.Controls.Add(Me.TabControlPanel8)
        Me.TabControl1.Controls.Add(Me.TabControlPanel11)
        Me.TabControl1.Controls.Add(Me.TabControlPanel17)
        Me.TabControl1.Tabs.Add(Me.TabItem8)
        Me.TabControl1.Tabs.Add(Me.TabItem6)
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem5)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.ACO)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem7)
        Me.TabControl1.Tabs.Add(Me.TabItem10)
        Me.TabControl1.Tabs.Add(Me.TabItem16)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        'TabControlPanel9
        Me.TabControlPanel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX32, Me.LabelX41, Me.ButtonX1, Me.ButtonX2, Me.ButtonX3, Me.ButtonX4, Me.ButtonX5, Me.ButtonX6, Me.ButtonX7, Me.ButtonX8, Me.ButtonX10, Me.LabelX33, Me.LabelX21})
        Me.TabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel9.Name = "TabControlPanel9"
        Me.TabControlPanel9.TabItem = Me.TabItem8
        Me.TabControlPanel9.AutoScroll = True
        'LabelX32
        Me.LabelX32.Location = New System.Drawing.Point(20, 20)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(480, 23)
        Me.LabelX32.Text = "Configuration"
        'LabelX41
        Me.LabelX41.Location = New System.Drawing.Point(20, 50)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(480, 23)
        Me.LabelX41.Text = "Choose a page here, on the tabs above or on the bar below."
        'ButtonX1
        Me.ButtonX1.Location = New System.Drawing.Point(20, 85)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX1.Text = "System information"
        'ButtonX2
        Me.ButtonX2.Location = New System.Drawing.Point(20, 120)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX2.Text = "Hardware settings"
        'ButtonX3
        Me.ButtonX3.Location = New System.Drawing.Point(20, 155)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX3.Text = "Names"
        'ButtonX4
        Me.ButtonX4.Location = New System.Drawing.Point(20, 190)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX4.Text = "Auxiliary"
        'ButtonX5
        Me.ButtonX5.Location = New System.Drawing.Point(20, 225)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX5.Text = "ACO outputs"
        'ButtonX6
        Me.ButtonX6.Location = New System.Drawing.Point(20, 260)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX6.Text = "Volume controls"
        'ButtonX7
        Me.ButtonX7.Location = New System.Drawing.Point(20, 295)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX7.Text = "Groups"
        'ButtonX8
        Me.ButtonX8.Location = New System.Drawing.Point(20, 330)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX8.Text = "Function keys"
        'ButtonX10
        Me.ButtonX10.Location = New System.Drawing.Point(20, 365)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX10.Text = "Live view"
        'LabelX33
        Me.LabelX33.Location = New System.Drawing.Point(240, 85)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(460, 40)
        Me.LabelX33.Text = "Changes stay in this tab until you save the file or write it to the device."
        'LabelX21
        Me.LabelX21.Location = New System.Drawing.Point(240, 130)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(460, 40)
        Me.LabelX21.Text = "Each page has a Start page button that brings you back here."
        'TabItem8
        Me.TabItem8.AttachedControl = Me.TabControlPanel9
        Me.TabItem8.Name = "TabItem8"
        Me.TabItem8.Text = "Start"
        'TabControlPanel7
        Me.TabControlPanel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX20, Me.txt_install, Me.LabelX39, Me.LabelX6, Me.txt_otherinfo, Me.LabelX52, Me.ButtonX23})
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.TabItem = Me.TabItem6
        Me.TabControlPanel7.AutoScroll = True
        'LabelX20
        Me.LabelX20.Location = New System.Drawing.Point(20, 20)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(200, 23)
        Me.LabelX20.Text = "Installation name:"
        'txt_install
        Me.txt_install.Location = New System.Drawing.Point(230, 20)
        Me.txt_install.Name = "txt_install"
        Me.txt_install.Size = New System.Drawing.Size(200, 20)
        Me.txt_install.MaxLength = 16
        'LabelX39
        Me.LabelX39.Location = New System.Drawing.Point(230, 45)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(380, 23)
        Me.LabelX39.Text = "16 characters; Enter or leaving the box stores it."
        'LabelX6
        Me.LabelX6.Location = New System.Drawing.Point(20, 80)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(200, 23)
        Me.LabelX6.Text = "Other information:"
        'txt_otherinfo
        Me.txt_otherinfo.Location = New System.Drawing.Point(230, 80)
        Me.txt_otherinfo.Name = "txt_otherinfo"
        Me.txt_otherinfo.Size = New System.Drawing.Size(380, 20)
        Me.txt_otherinfo.MaxLength = 48
        'LabelX52
        Me.LabelX52.Location = New System.Drawing.Point(230, 105)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(380, 23)
        Me.LabelX52.Text = "48 characters; Enter or leaving the box stores it."
        'ButtonX23
        Me.ButtonX23.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX23.Text = "Start page"
        'TabItem6
        Me.TabItem6.AttachedControl = Me.TabControlPanel7
        Me.TabItem6.Name = "TabItem6"
        Me.TabItem6.Text = "Information"
        'TabControlPanel1
        Me.TabControlPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.SideBar2, Me.ButtonX24, Me.TabControl4})
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.TabItem = Me.TabItem1
        Me.TabControlPanel1.AutoScroll = True
        'SideBar2
        Me.SideBar2.Location = New System.Drawing.Point(0, 0)
        Me.SideBar2.Name = "SideBar2"
        Me.SideBar2.Size = New System.Drawing.Size(150, 380)
        Me.SideBar2.Panels.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SideBarPanelItem1})
        'SideBarPanelItem1
        Me.SideBarPanelItem1.Expanded = True
        Me.SideBarPanelItem1.Name = "SideBarPanelItem1"
        Me.SideBarPanelItem1.Text = "Settings"
        Me.SideBarPanelItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem16, Me.ButtonItem1, Me.ButtonItem2})
        'ButtonItem12
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "User"
        Me.ButtonItem12.Checked = True
        'ButtonItem13
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "Configuration"
        'ButtonItem16
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "Advanced"
        'ButtonItem1
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Pseudo inputs"
        'ButtonItem2
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "VA indications"
        'ButtonX24
        Me.ButtonX24.Location = New System.Drawing.Point(10, 390)
        Me.ButtonX24.Name = "ButtonX24"
        Me.ButtonX24.Size = New System.Drawing.Size(130, 26)
        Me.ButtonX24.Text = "Start page"
        'TabControl4
        Me.TabControl4.Location = New System.Drawing.Point(155, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Size = New System.Drawing.Size(575, 450)
        Me.TabControl4.Controls.Add(Me.TabControlPanel22)
        Me.TabControl4.Controls.Add(Me.TabControlPanel23)
        Me.TabControl4.Controls.Add(Me.TabControlPanel24)
        Me.TabControl4.Controls.Add(Me.TabControlPanel18)
        Me.TabControl4.Controls.Add(Me.TabControlPanel30)
        Me.TabControl4.Tabs.Add(Me.TabItem21)
        Me.TabControl4.Tabs.Add(Me.TabItem22)
        Me.TabControl4.Tabs.Add(Me.TabItem23)
        Me.TabControl4.Tabs.Add(Me.TabItem17)
        Me.TabControl4.Tabs.Add(Me.TabItem29)
        Me.TabControl4.TabsVisible = False
        'TabControlPanel22
        Me.TabControlPanel22.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX10, Me.LabelX7, Me.LabelX36, Me.LabelX38, Me.LabelX40, Me.LabelX98, Me.LabelX102, Me.IntIp_type, Me.IntIp_ID, Me.lblIPnumD2M, Me.lblIPnumBVR20, Me.lblIPchannel, Me.CBX_zoneCount, Me.CBX_dualChannels, Me.LabelX15, Me.CBX_baudrate, Me.LabelX8, Me.CBX_parity, Me.LabelX9, Me.cmddec_PR, Me.Label45, Me.cmdinc_PR, Me.LabelX14, Me.IntIp_MAXBVR, Me.CheckBoxX6, Me.CheckBoxX7, Me.LabelX97})
        Me.TabControlPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel22.Name = "TabControlPanel22"
        Me.TabControlPanel22.TabItem = Me.TabItem21
        'LabelX10
        Me.LabelX10.Location = New System.Drawing.Point(10, 10)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(145, 23)
        Me.LabelX10.Text = "Hardware type:"
        'LabelX7
        Me.LabelX7.Location = New System.Drawing.Point(10, 38)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(145, 23)
        Me.LabelX7.Text = "Unit address:"
        'LabelX36
        Me.LabelX36.Location = New System.Drawing.Point(10, 66)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(145, 23)
        Me.LabelX36.Text = "Input (BVRD2M):"
        'LabelX38
        Me.LabelX38.Location = New System.Drawing.Point(10, 94)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(145, 23)
        Me.LabelX38.Text = "Input (BVR20):"
        'LabelX40
        Me.LabelX40.Location = New System.Drawing.Point(10, 122)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(145, 23)
        Me.LabelX40.Text = "Channel:"
        'LabelX98
        Me.LabelX98.Location = New System.Drawing.Point(10, 150)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(145, 23)
        Me.LabelX98.Text = "Zone count:"
        'LabelX102
        Me.LabelX102.Location = New System.Drawing.Point(10, 178)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(145, 23)
        Me.LabelX102.Text = "Dual channels:"
        'IntIp_type
        Me.IntIp_type.Location = New System.Drawing.Point(160, 10)
        Me.IntIp_type.Name = "IntIp_type"
        Me.IntIp_type.Size = New System.Drawing.Size(80, 20)
        Me.IntIp_type.MaxValue = 3
        Me.IntIp_type.MinValue = 0
        Me.IntIp_type.ShowUpDown = True
        'IntIp_ID
        Me.IntIp_ID.Location = New System.Drawing.Point(160, 38)
        Me.IntIp_ID.Name = "IntIp_ID"
        Me.IntIp_ID.Size = New System.Drawing.Size(80, 20)
        Me.IntIp_ID.MaxValue = 76
        Me.IntIp_ID.MinValue = 1
        Me.IntIp_ID.ShowUpDown = True
        'lblIPnumD2M
        Me.lblIPnumD2M.Location = New System.Drawing.Point(160, 66)
        Me.lblIPnumD2M.Name = "lblIPnumD2M"
        Me.lblIPnumD2M.Size = New System.Drawing.Size(120, 23)
        'lblIPnumBVR20
        Me.lblIPnumBVR20.Location = New System.Drawing.Point(160, 94)
        Me.lblIPnumBVR20.Name = "lblIPnumBVR20"
        Me.lblIPnumBVR20.Size = New System.Drawing.Size(120, 23)
        'lblIPchannel
        Me.lblIPchannel.Location = New System.Drawing.Point(160, 122)
        Me.lblIPchannel.Name = "lblIPchannel"
        Me.lblIPchannel.Size = New System.Drawing.Size(120, 23)
        'CBX_zoneCount
        Me.CBX_zoneCount.Location = New System.Drawing.Point(160, 150)
        Me.CBX_zoneCount.Name = "CBX_zoneCount"
        Me.CBX_zoneCount.Size = New System.Drawing.Size(100, 21)
        Me.CBX_zoneCount.DisplayMember = "Text"
        Me.CBX_zoneCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBX_zoneCount.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16})
        'ComboItem1
        Me.ComboItem1.Text = "8"
        'ComboItem2
        Me.ComboItem2.Text = "16"
        'ComboItem3
        Me.ComboItem3.Text = "24"
        'ComboItem4
        Me.ComboItem4.Text = "32"
        'ComboItem5
        Me.ComboItem5.Text = "40"
        'ComboItem6
        Me.ComboItem6.Text = "48"
        'ComboItem7
        Me.ComboItem7.Text = "56"
        'ComboItem8
        Me.ComboItem8.Text = "64"
        'ComboItem9
        Me.ComboItem9.Text = "72"
        'ComboItem10
        Me.ComboItem10.Text = "80"
        'ComboItem11
        Me.ComboItem11.Text = "88"
        'ComboItem12
        Me.ComboItem12.Text = "96"
        'ComboItem13
        Me.ComboItem13.Text = "104"
        'ComboItem14
        Me.ComboItem14.Text = "112"
        'ComboItem15
        Me.ComboItem15.Text = "120"
        'ComboItem16
        Me.ComboItem16.Text = "128"
        'CBX_dualChannels
        Me.CBX_dualChannels.Location = New System.Drawing.Point(160, 178)
        Me.CBX_dualChannels.Name = "CBX_dualChannels"
        Me.CBX_dualChannels.Size = New System.Drawing.Size(100, 21)
        Me.CBX_dualChannels.DisplayMember = "Text"
        Me.CBX_dualChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBX_dualChannels.Items.AddRange(New Object() {Me.ComboItem29, Me.ComboItem30, Me.ComboItem31, Me.ComboItem32, Me.ComboItem33, Me.ComboItem34, Me.ComboItem35, Me.ComboItem36, Me.ComboItem37, Me.ComboItem38, Me.ComboItem39, Me.ComboItem40, Me.ComboItem41, Me.ComboItem42, Me.ComboItem43, Me.ComboItem44})
        'ComboItem29
        Me.ComboItem29.Text = "8"
        'ComboItem30
        Me.ComboItem30.Text = "16"
        'ComboItem31
        Me.ComboItem31.Text = "24"
        'ComboItem32
        Me.ComboItem32.Text = "32"
        'ComboItem33
        Me.ComboItem33.Text = "40"
        'ComboItem34
        Me.ComboItem34.Text = "48"
        'ComboItem35
        Me.ComboItem35.Text = "56"
        'ComboItem36
        Me.ComboItem36.Text = "64"
        'ComboItem37
        Me.ComboItem37.Text = "72"
        'ComboItem38
        Me.ComboItem38.Text = "80"
        'ComboItem39
        Me.ComboItem39.Text = "88"
        'ComboItem40
        Me.ComboItem40.Text = "96"
        'ComboItem41
        Me.ComboItem41.Text = "104"
        'ComboItem42
        Me.ComboItem42.Text = "112"
        'ComboItem43
        Me.ComboItem43.Text = "120"
        'ComboItem44
        Me.ComboItem44.Text = "128"
        'LabelX15
        Me.LabelX15.Location = New System.Drawing.Point(295, 10)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(135, 23)
        Me.LabelX15.Text = "Baud rate:"
        'CBX_baudrate
        Me.CBX_baudrate.Location = New System.Drawing.Point(435, 10)
        Me.CBX_baudrate.Name = "CBX_baudrate"
        Me.CBX_baudrate.Size = New System.Drawing.Size(100, 21)
        Me.CBX_baudrate.DisplayMember = "Text"
        Me.CBX_baudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBX_baudrate.Items.AddRange(New Object() {Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24})
        'ComboItem17
        Me.ComboItem17.Text = "1200"
        'ComboItem18
        Me.ComboItem18.Text = "2400"
        'ComboItem19
        Me.ComboItem19.Text = "4800"
        'ComboItem20
        Me.ComboItem20.Text = "9600"
        'ComboItem21
        Me.ComboItem21.Text = "19200"
        'ComboItem22
        Me.ComboItem22.Text = "38400"
        'ComboItem23
        Me.ComboItem23.Text = "57600"
        'ComboItem24
        Me.ComboItem24.Text = "115200"
        'LabelX8
        Me.LabelX8.Location = New System.Drawing.Point(295, 38)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(135, 23)
        Me.LabelX8.Text = "Parity:"
        'CBX_parity
        Me.CBX_parity.Location = New System.Drawing.Point(435, 38)
        Me.CBX_parity.Name = "CBX_parity"
        Me.CBX_parity.Size = New System.Drawing.Size(100, 21)
        Me.CBX_parity.DisplayMember = "Text"
        Me.CBX_parity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBX_parity.Items.AddRange(New Object() {Me.ComboItem25, Me.ComboItem26, Me.ComboItem27})
        'ComboItem25
        Me.ComboItem25.Text = "None"
        'ComboItem26
        Me.ComboItem26.Text = "Odd"
        'ComboItem27
        Me.ComboItem27.Text = "Even"
        'LabelX9
        Me.LabelX9.Location = New System.Drawing.Point(295, 66)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(135, 23)
        Me.LabelX9.Text = "Poll time:"
        'cmddec_PR
        Me.cmddec_PR.Location = New System.Drawing.Point(435, 66)
        Me.cmddec_PR.Name = "cmddec_PR"
        Me.cmddec_PR.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_PR.Text = "-"
        'Label45
        Me.Label45.Location = New System.Drawing.Point(470, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 23)
        'cmdinc_PR
        Me.cmdinc_PR.Location = New System.Drawing.Point(535, 66)
        Me.cmdinc_PR.Name = "cmdinc_PR"
        Me.cmdinc_PR.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_PR.Text = "+"
        'LabelX14
        Me.LabelX14.Location = New System.Drawing.Point(295, 94)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(135, 23)
        Me.LabelX14.Text = "Highest unit number:"
        'IntIp_MAXBVR
        Me.IntIp_MAXBVR.Location = New System.Drawing.Point(435, 94)
        Me.IntIp_MAXBVR.Name = "IntIp_MAXBVR"
        Me.IntIp_MAXBVR.Size = New System.Drawing.Size(80, 20)
        Me.IntIp_MAXBVR.MaxValue = 127
        Me.IntIp_MAXBVR.MinValue = 0
        Me.IntIp_MAXBVR.ShowUpDown = True
        'CheckBoxX6
        Me.CheckBoxX6.Location = New System.Drawing.Point(295, 122)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX6.Text = "Option (byte 67, bit 2)"
        'CheckBoxX7
        Me.CheckBoxX7.Location = New System.Drawing.Point(295, 150)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX7.Text = "Option (byte 67, bit 3)"
        'LabelX97
        Me.LabelX97.Location = New System.Drawing.Point(10, 215)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(540, 23)
        Me.LabelX97.Text = "The ACO table was rearranged for the new unit count."
        Me.LabelX97.Visible = False
        'TabItem21
        Me.TabItem21.AttachedControl = Me.TabControlPanel22
        Me.TabItem21.Name = "TabItem21"
        Me.TabItem21.Text = "User"
        'TabControlPanel23
        Me.TabControlPanel23.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX17, Me.IntIp_SPKNOW, Me.LabelX18, Me.cmddec_SKN, Me.Label60, Me.cmdinc_SKN, Me.LabelX86, Me.cmddec_lbnum, Me.LabelX89, Me.cmdinc_lbnum, Me.LabelX38_LCDContrast, Me.IntegerInput1_LCD_Contrast, Me.DVAHoldTimeLabel, Me.DVAHoldTime, Me.EnableTimerRestarts, Me.CheckBoxX1, Me.CheckBoxX2, Me.CheckBoxX17, Me.CheckBoxX18, Me.faultBitsEnable, Me.messageScrollDisable, Me.allCallEnable, Me.vaActiveBuzzer, Me.altSurvFault, Me.disablePTTLevel1})
        Me.TabControlPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel23.Name = "TabControlPanel23"
        Me.TabControlPanel23.TabItem = Me.TabItem22
        'LabelX17
        Me.LabelX17.Location = New System.Drawing.Point(10, 10)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(150, 23)
        Me.LabelX17.Text = "Disabled FM zones:"
        'IntIp_SPKNOW
        Me.IntIp_SPKNOW.Location = New System.Drawing.Point(165, 10)
        Me.IntIp_SPKNOW.Name = "IntIp_SPKNOW"
        Me.IntIp_SPKNOW.Size = New System.Drawing.Size(80, 20)
        Me.IntIp_SPKNOW.MaxValue = 255
        Me.IntIp_SPKNOW.MinValue = 0
        Me.IntIp_SPKNOW.ShowUpDown = True
        'LabelX18
        Me.LabelX18.Location = New System.Drawing.Point(10, 40)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(150, 23)
        Me.LabelX18.Text = "Hold time:"
        'cmddec_SKN
        Me.cmddec_SKN.Location = New System.Drawing.Point(165, 40)
        Me.cmddec_SKN.Name = "cmddec_SKN"
        Me.cmddec_SKN.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_SKN.Text = "-"
        'Label60
        Me.Label60.Location = New System.Drawing.Point(200, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 23)
        'cmdinc_SKN
        Me.cmdinc_SKN.Location = New System.Drawing.Point(255, 40)
        Me.cmdinc_SKN.Name = "cmdinc_SKN"
        Me.cmdinc_SKN.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_SKN.Text = "+"
        'LabelX86
        Me.LabelX86.Location = New System.Drawing.Point(10, 70)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(150, 23)
        Me.LabelX86.Text = "First button (steps of 8):"
        'cmddec_lbnum
        Me.cmddec_lbnum.Location = New System.Drawing.Point(165, 70)
        Me.cmddec_lbnum.Name = "cmddec_lbnum"
        Me.cmddec_lbnum.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_lbnum.Text = "-"
        'LabelX89
        Me.LabelX89.Location = New System.Drawing.Point(200, 70)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(50, 23)
        'cmdinc_lbnum
        Me.cmdinc_lbnum.Location = New System.Drawing.Point(255, 70)
        Me.cmdinc_lbnum.Name = "cmdinc_lbnum"
        Me.cmdinc_lbnum.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_lbnum.Text = "+"
        'LabelX38_LCDContrast
        Me.LabelX38_LCDContrast.Location = New System.Drawing.Point(10, 100)
        Me.LabelX38_LCDContrast.Name = "LabelX38_LCDContrast"
        Me.LabelX38_LCDContrast.Size = New System.Drawing.Size(150, 23)
        Me.LabelX38_LCDContrast.Text = "LCD contrast:"
        'IntegerInput1_LCD_Contrast
        Me.IntegerInput1_LCD_Contrast.Location = New System.Drawing.Point(165, 100)
        Me.IntegerInput1_LCD_Contrast.Name = "IntegerInput1_LCD_Contrast"
        Me.IntegerInput1_LCD_Contrast.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInput1_LCD_Contrast.MaxValue = 255
        Me.IntegerInput1_LCD_Contrast.MinValue = 0
        Me.IntegerInput1_LCD_Contrast.ShowUpDown = True
        'DVAHoldTimeLabel
        Me.DVAHoldTimeLabel.Location = New System.Drawing.Point(10, 130)
        Me.DVAHoldTimeLabel.Name = "DVAHoldTimeLabel"
        Me.DVAHoldTimeLabel.Size = New System.Drawing.Size(150, 23)
        Me.DVAHoldTimeLabel.Text = "DVA hold time:"
        'DVAHoldTime
        Me.DVAHoldTime.Location = New System.Drawing.Point(165, 130)
        Me.DVAHoldTime.Name = "DVAHoldTime"
        Me.DVAHoldTime.Size = New System.Drawing.Size(100, 21)
        'EnableTimerRestarts
        Me.EnableTimerRestarts.Location = New System.Drawing.Point(10, 160)
        Me.EnableTimerRestarts.Name = "EnableTimerRestarts"
        Me.EnableTimerRestarts.Size = New System.Drawing.Size(270, 24)
        Me.EnableTimerRestarts.Text = "Enable timer restarts"
        'CheckBoxX1
        Me.CheckBoxX1.Location = New System.Drawing.Point(300, 10)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX1.Text = "Option (byte 67, bit 4)"
        'CheckBoxX2
        Me.CheckBoxX2.Location = New System.Drawing.Point(300, 36)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX2.Text = "Option (byte 67, bit 7)"
        'CheckBoxX17
        Me.CheckBoxX17.Location = New System.Drawing.Point(300, 62)
        Me.CheckBoxX17.Name = "CheckBoxX17"
        Me.CheckBoxX17.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX17.Text = "PA / voice alarm"
        'CheckBoxX18
        Me.CheckBoxX18.Location = New System.Drawing.Point(300, 88)
        Me.CheckBoxX18.Name = "CheckBoxX18"
        Me.CheckBoxX18.Size = New System.Drawing.Size(270, 24)
        Me.CheckBoxX18.Text = "Option (byte 85, bit 2)"
        'faultBitsEnable
        Me.faultBitsEnable.Location = New System.Drawing.Point(300, 114)
        Me.faultBitsEnable.Name = "faultBitsEnable"
        Me.faultBitsEnable.Size = New System.Drawing.Size(270, 24)
        Me.faultBitsEnable.Text = "Enable fault bits"
        'messageScrollDisable
        Me.messageScrollDisable.Location = New System.Drawing.Point(300, 140)
        Me.messageScrollDisable.Name = "messageScrollDisable"
        Me.messageScrollDisable.Size = New System.Drawing.Size(270, 24)
        Me.messageScrollDisable.Text = "Disable message scrolling"
        'allCallEnable
        Me.allCallEnable.Location = New System.Drawing.Point(300, 166)
        Me.allCallEnable.Name = "allCallEnable"
        Me.allCallEnable.Size = New System.Drawing.Size(270, 24)
        Me.allCallEnable.Text = "Enable all call"
        'vaActiveBuzzer
        Me.vaActiveBuzzer.Location = New System.Drawing.Point(300, 192)
        Me.vaActiveBuzzer.Name = "vaActiveBuzzer"
        Me.vaActiveBuzzer.Size = New System.Drawing.Size(270, 24)
        Me.vaActiveBuzzer.Text = "Buzzer while VA is active"
        'altSurvFault
        Me.altSurvFault.Location = New System.Drawing.Point(300, 218)
        Me.altSurvFault.Name = "altSurvFault"
        Me.altSurvFault.Size = New System.Drawing.Size(270, 24)
        Me.altSurvFault.Text = "Alternative surveillance fault"
        'disablePTTLevel1
        Me.disablePTTLevel1.Location = New System.Drawing.Point(300, 244)
        Me.disablePTTLevel1.Name = "disablePTTLevel1"
        Me.disablePTTLevel1.Size = New System.Drawing.Size(270, 24)
        Me.disablePTTLevel1.Text = "Disable PTT level 1"
        'TabItem22
        Me.TabItem22.AttachedControl = Me.TabControlPanel23
        Me.TabItem22.Name = "TabItem22"
        Me.TabItem22.Text = "Configuration"
        'TabControlPanel24
        Me.TabControlPanel24.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX3, Me.slr_SurvAtten, Me.LabelX35, Me.LabelX1, Me.slr_VoiceLvl1, Me.LabelX37, Me.LabelX5, Me.CheckBoxX3, Me.CheckBoxX4, Me.CheckBoxX5, Me.CheckBoxX8, Me.LabelX42, Me.CheckBoxX9, Me.CheckBoxX10, Me.CheckBoxX11, Me.CheckBoxX12, Me.CheckBoxX13, Me.CheckBoxX14, Me.CheckBoxX15, Me.CheckBoxX16})
        Me.TabControlPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel24.Name = "TabControlPanel24"
        Me.TabControlPanel24.TabItem = Me.TabItem23
        'LabelX3
        Me.LabelX3.Location = New System.Drawing.Point(10, 15)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(150, 23)
        Me.LabelX3.Text = "Surveillance attenuation:"
        'slr_SurvAtten
        Me.slr_SurvAtten.Location = New System.Drawing.Point(165, 10)
        Me.slr_SurvAtten.Name = "slr_SurvAtten"
        Me.slr_SurvAtten.Size = New System.Drawing.Size(200, 45)
        Me.slr_SurvAtten.Maximum = 10
        'LabelX35
        Me.LabelX35.Location = New System.Drawing.Point(375, 15)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(80, 23)
        'LabelX1
        Me.LabelX1.Location = New System.Drawing.Point(10, 65)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(150, 23)
        Me.LabelX1.Text = "Voice level 1:"
        'slr_VoiceLvl1
        Me.slr_VoiceLvl1.Location = New System.Drawing.Point(165, 60)
        Me.slr_VoiceLvl1.Name = "slr_VoiceLvl1"
        Me.slr_VoiceLvl1.Size = New System.Drawing.Size(200, 45)
        Me.slr_VoiceLvl1.Maximum = 10
        'LabelX37
        Me.LabelX37.Location = New System.Drawing.Point(375, 65)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(80, 23)
        'LabelX5
        Me.LabelX5.Location = New System.Drawing.Point(10, 115)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(150, 23)
        Me.LabelX5.Text = "Mode (byte 67, bit 5):"
        'CheckBoxX3
        Me.CheckBoxX3.Location = New System.Drawing.Point(165, 115)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(120, 24)
        Me.CheckBoxX3.Text = "Off"
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        'CheckBoxX4
        Me.CheckBoxX4.Location = New System.Drawing.Point(290, 115)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(120, 24)
        Me.CheckBoxX4.Text = "On"
        Me.CheckBoxX4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        'CheckBoxX5
        Me.CheckBoxX5.Location = New System.Drawing.Point(10, 150)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(400, 24)
        Me.CheckBoxX5.Text = "Option (byte 67, bit 6 clear)"
        'CheckBoxX8
        Me.CheckBoxX8.Location = New System.Drawing.Point(10, 180)
        Me.CheckBoxX8.Name = "CheckBoxX8"
        Me.CheckBoxX8.Size = New System.Drawing.Size(400, 24)
        Me.CheckBoxX8.Text = "Low cut filter"
        'LabelX42
        Me.LabelX42.Location = New System.Drawing.Point(10, 215)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(400, 23)
        Me.LabelX42.Text = "Options (byte 86):"
        'CheckBoxX9
        Me.CheckBoxX9.Location = New System.Drawing.Point(10, 240)
        Me.CheckBoxX9.Name = "CheckBoxX9"
        Me.CheckBoxX9.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX9.Text = "Bit 0"
        'CheckBoxX10
        Me.CheckBoxX10.Location = New System.Drawing.Point(145, 240)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX10.Text = "Bit 1"
        'CheckBoxX11
        Me.CheckBoxX11.Location = New System.Drawing.Point(280, 240)
        Me.CheckBoxX11.Name = "CheckBoxX11"
        Me.CheckBoxX11.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX11.Text = "Bit 2"
        'CheckBoxX12
        Me.CheckBoxX12.Location = New System.Drawing.Point(415, 240)
        Me.CheckBoxX12.Name = "CheckBoxX12"
        Me.CheckBoxX12.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX12.Text = "Bit 3"
        'CheckBoxX13
        Me.CheckBoxX13.Location = New System.Drawing.Point(10, 268)
        Me.CheckBoxX13.Name = "CheckBoxX13"
        Me.CheckBoxX13.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX13.Text = "Bit 4"
        'CheckBoxX14
        Me.CheckBoxX14.Location = New System.Drawing.Point(145, 268)
        Me.CheckBoxX14.Name = "CheckBoxX14"
        Me.CheckBoxX14.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX14.Text = "Bit 5"
        'CheckBoxX15
        Me.CheckBoxX15.Location = New System.Drawing.Point(280, 268)
        Me.CheckBoxX15.Name = "CheckBoxX15"
        Me.CheckBoxX15.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX15.Text = "Bit 6"
        'CheckBoxX16
        Me.CheckBoxX16.Location = New System.Drawing.Point(415, 268)
        Me.CheckBoxX16.Name = "CheckBoxX16"
        Me.CheckBoxX16.Size = New System.Drawing.Size(130, 24)
        Me.CheckBoxX16.Text = "Bit 7"
        'TabItem23
        Me.TabItem23.AttachedControl = Me.TabControlPanel24
        Me.TabItem23.Name = "TabItem23"
        Me.TabItem23.Text = "Advanced"
        'TabControlPanel18
        Me.TabControlPanel18.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX45, Me.LabelX43, Me.cmddec_IPnum, Me.LabelX44, Me.cmdinc_IPnum, Me.LabelX60, Me.LabelX49, Me.cmddec_PSIP, Me.LabelX46, Me.cmdinc_PSIP, Me.LabelX51, Me.LabelX50, Me.LabelX57, Me.cmddec_DVAnum, Me.LabelX58, Me.cmdinc_DVAnum, Me.LabelX59, Me.LabelX55, Me.cmddec_PSDVA, Me.LabelX56, Me.cmdinc_PSDVA, Me.LabelX53})
        Me.TabControlPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel18.Name = "TabControlPanel18"
        Me.TabControlPanel18.TabItem = Me.TabItem17
        'LabelX45
        Me.LabelX45.Location = New System.Drawing.Point(10, 10)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(540, 23)
        Me.LabelX45.Text = "Pseudo inputs: an input can follow another input."
        'LabelX43
        Me.LabelX43.Location = New System.Drawing.Point(10, 40)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(150, 23)
        Me.LabelX43.Text = "Input:"
        'cmddec_IPnum
        Me.cmddec_IPnum.Location = New System.Drawing.Point(165, 40)
        Me.cmddec_IPnum.Name = "cmddec_IPnum"
        Me.cmddec_IPnum.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_IPnum.Text = "-"
        'LabelX44
        Me.LabelX44.Location = New System.Drawing.Point(200, 40)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(50, 23)
        'cmdinc_IPnum
        Me.cmdinc_IPnum.Location = New System.Drawing.Point(255, 40)
        Me.cmdinc_IPnum.Name = "cmdinc_IPnum"
        Me.cmdinc_IPnum.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_IPnum.Text = "+"
        'LabelX60
        Me.LabelX60.Location = New System.Drawing.Point(295, 40)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(250, 23)
        'LabelX49
        Me.LabelX49.Location = New System.Drawing.Point(10, 70)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(150, 23)
        Me.LabelX49.Text = "Follows input:"
        'cmddec_PSIP
        Me.cmddec_PSIP.Location = New System.Drawing.Point(165, 70)
        Me.cmddec_PSIP.Name = "cmddec_PSIP"
        Me.cmddec_PSIP.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_PSIP.Text = "-"
        'LabelX46
        Me.LabelX46.Location = New System.Drawing.Point(200, 70)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(50, 23)
        'cmdinc_PSIP
        Me.cmdinc_PSIP.Location = New System.Drawing.Point(255, 70)
        Me.cmdinc_PSIP.Name = "cmdinc_PSIP"
        Me.cmdinc_PSIP.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_PSIP.Text = "+"
        'LabelX51
        Me.LabelX51.Location = New System.Drawing.Point(295, 70)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(250, 23)
        'LabelX50
        Me.LabelX50.Location = New System.Drawing.Point(10, 120)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(540, 23)
        Me.LabelX50.Text = "Pseudo DVA: a DVA can follow another DVA."
        'LabelX57
        Me.LabelX57.Location = New System.Drawing.Point(10, 150)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(150, 23)
        Me.LabelX57.Text = "DVA:"
        'cmddec_DVAnum
        Me.cmddec_DVAnum.Location = New System.Drawing.Point(165, 150)
        Me.cmddec_DVAnum.Name = "cmddec_DVAnum"
        Me.cmddec_DVAnum.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_DVAnum.Text = "-"
        'LabelX58
        Me.LabelX58.Location = New System.Drawing.Point(200, 150)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(50, 23)
        'cmdinc_DVAnum
        Me.cmdinc_DVAnum.Location = New System.Drawing.Point(255, 150)
        Me.cmdinc_DVAnum.Name = "cmdinc_DVAnum"
        Me.cmdinc_DVAnum.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_DVAnum.Text = "+"
        'LabelX59
        Me.LabelX59.Location = New System.Drawing.Point(295, 150)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(250, 23)
        'LabelX55
        Me.LabelX55.Location = New System.Drawing.Point(10, 180)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(150, 23)
        Me.LabelX55.Text = "Follows DVA:"
        'cmddec_PSDVA
        Me.cmddec_PSDVA.Location = New System.Drawing.Point(165, 180)
        Me.cmddec_PSDVA.Name = "cmddec_PSDVA"
        Me.cmddec_PSDVA.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_PSDVA.Text = "-"
        'LabelX56
        Me.LabelX56.Location = New System.Drawing.Point(200, 180)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(50, 23)
        'cmdinc_PSDVA
        Me.cmdinc_PSDVA.Location = New System.Drawing.Point(255, 180)
        Me.cmdinc_PSDVA.Name = "cmdinc_PSDVA"
        Me.cmdinc_PSDVA.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_PSDVA.Text = "+"
        'LabelX53
        Me.LabelX53.Location = New System.Drawing.Point(295, 180)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(250, 23)
        'TabItem17
        Me.TabItem17.AttachedControl = Me.TabControlPanel18
        Me.TabItem17.Name = "TabItem17"
        Me.TabItem17.Text = "Pseudo inputs"
        'TabControlPanel30
        Me.TabControlPanel30.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX99, Me.CheckBoxX20, Me.CheckBoxX21, Me.CheckBoxX22, Me.CheckBoxX23, Me.CheckBoxX24, Me.CheckBoxX25, Me.CheckBoxX26, Me.CheckBoxX27, Me.CheckBoxX28, Me.CheckBoxX29, Me.CheckBoxX30, Me.CheckBoxX31, Me.CheckBoxX32, Me.CheckBoxX33, Me.CheckBoxX34, Me.CheckBoxX35, Me.CheckBoxX36, Me.CheckBoxX37, Me.CheckBoxX38, Me.CheckBoxX39, Me.CheckBoxX40, Me.CheckBoxX41, Me.CheckBoxX42, Me.CheckBoxX43, Me.CheckBoxX44, Me.CheckBoxX45, Me.CheckBoxX46, Me.CheckBoxX47, Me.CheckBoxX48, Me.CheckBoxX49, Me.LabelX101, Me.CheckBoxX50, Me.CheckBoxX51, Me.CheckBoxX52, Me.CheckBoxX53, Me.CheckBoxX54, Me.CheckBoxX55, Me.CheckBoxX56, Me.CheckBoxX57, Me.CheckBoxX58, Me.CheckBoxX59, Me.CheckBoxX60, Me.CheckBoxX61, Me.CheckBoxX62, Me.CheckBoxX63, Me.CheckBoxX64, Me.CheckBoxX65, Me.CheckBoxX66, Me.CheckBoxX67, Me.CheckBoxX68, Me.CheckBoxX69, Me.CheckBoxX70, Me.CheckBoxX71, Me.CheckBoxX72, Me.CheckBoxX73, Me.CheckBoxX74, Me.CheckBoxX75, Me.CheckBoxX76, Me.CheckBoxX77, Me.CheckBoxX78, Me.CheckBoxX79})
        Me.TabControlPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel30.Name = "TabControlPanel30"
        Me.TabControlPanel30.TabItem = Me.TabItem29
        'LabelX99
        Me.LabelX99.Location = New System.Drawing.Point(10, 5)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(540, 23)
        Me.LabelX99.Text = "VA indications for inputs:"
        'CheckBoxX20
        Me.CheckBoxX20.Location = New System.Drawing.Point(10, 28)
        Me.CheckBoxX20.Name = "CheckBoxX20"
        Me.CheckBoxX20.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX21
        Me.CheckBoxX21.Location = New System.Drawing.Point(150, 28)
        Me.CheckBoxX21.Name = "CheckBoxX21"
        Me.CheckBoxX21.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX22
        Me.CheckBoxX22.Location = New System.Drawing.Point(290, 28)
        Me.CheckBoxX22.Name = "CheckBoxX22"
        Me.CheckBoxX22.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX23
        Me.CheckBoxX23.Location = New System.Drawing.Point(430, 28)
        Me.CheckBoxX23.Name = "CheckBoxX23"
        Me.CheckBoxX23.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX24
        Me.CheckBoxX24.Location = New System.Drawing.Point(10, 50)
        Me.CheckBoxX24.Name = "CheckBoxX24"
        Me.CheckBoxX24.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX25
        Me.CheckBoxX25.Location = New System.Drawing.Point(150, 50)
        Me.CheckBoxX25.Name = "CheckBoxX25"
        Me.CheckBoxX25.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX26
        Me.CheckBoxX26.Location = New System.Drawing.Point(290, 50)
        Me.CheckBoxX26.Name = "CheckBoxX26"
        Me.CheckBoxX26.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX27
        Me.CheckBoxX27.Location = New System.Drawing.Point(430, 50)
        Me.CheckBoxX27.Name = "CheckBoxX27"
        Me.CheckBoxX27.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX28
        Me.CheckBoxX28.Location = New System.Drawing.Point(10, 72)
        Me.CheckBoxX28.Name = "CheckBoxX28"
        Me.CheckBoxX28.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX29
        Me.CheckBoxX29.Location = New System.Drawing.Point(150, 72)
        Me.CheckBoxX29.Name = "CheckBoxX29"
        Me.CheckBoxX29.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX30
        Me.CheckBoxX30.Location = New System.Drawing.Point(290, 72)
        Me.CheckBoxX30.Name = "CheckBoxX30"
        Me.CheckBoxX30.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX31
        Me.CheckBoxX31.Location = New System.Drawing.Point(430, 72)
        Me.CheckBoxX31.Name = "CheckBoxX31"
        Me.CheckBoxX31.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX32
        Me.CheckBoxX32.Location = New System.Drawing.Point(10, 94)
        Me.CheckBoxX32.Name = "CheckBoxX32"
        Me.CheckBoxX32.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX33
        Me.CheckBoxX33.Location = New System.Drawing.Point(150, 94)
        Me.CheckBoxX33.Name = "CheckBoxX33"
        Me.CheckBoxX33.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX34
        Me.CheckBoxX34.Location = New System.Drawing.Point(290, 94)
        Me.CheckBoxX34.Name = "CheckBoxX34"
        Me.CheckBoxX34.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX35
        Me.CheckBoxX35.Location = New System.Drawing.Point(430, 94)
        Me.CheckBoxX35.Name = "CheckBoxX35"
        Me.CheckBoxX35.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX36
        Me.CheckBoxX36.Location = New System.Drawing.Point(10, 116)
        Me.CheckBoxX36.Name = "CheckBoxX36"
        Me.CheckBoxX36.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX37
        Me.CheckBoxX37.Location = New System.Drawing.Point(150, 116)
        Me.CheckBoxX37.Name = "CheckBoxX37"
        Me.CheckBoxX37.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX38
        Me.CheckBoxX38.Location = New System.Drawing.Point(290, 116)
        Me.CheckBoxX38.Name = "CheckBoxX38"
        Me.CheckBoxX38.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX39
        Me.CheckBoxX39.Location = New System.Drawing.Point(430, 116)
        Me.CheckBoxX39.Name = "CheckBoxX39"
        Me.CheckBoxX39.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX40
        Me.CheckBoxX40.Location = New System.Drawing.Point(10, 138)
        Me.CheckBoxX40.Name = "CheckBoxX40"
        Me.CheckBoxX40.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX41
        Me.CheckBoxX41.Location = New System.Drawing.Point(150, 138)
        Me.CheckBoxX41.Name = "CheckBoxX41"
        Me.CheckBoxX41.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX42
        Me.CheckBoxX42.Location = New System.Drawing.Point(290, 138)
        Me.CheckBoxX42.Name = "CheckBoxX42"
        Me.CheckBoxX42.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX43
        Me.CheckBoxX43.Location = New System.Drawing.Point(430, 138)
        Me.CheckBoxX43.Name = "CheckBoxX43"
        Me.CheckBoxX43.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX44
        Me.CheckBoxX44.Location = New System.Drawing.Point(10, 160)
        Me.CheckBoxX44.Name = "CheckBoxX44"
        Me.CheckBoxX44.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX45
        Me.CheckBoxX45.Location = New System.Drawing.Point(150, 160)
        Me.CheckBoxX45.Name = "CheckBoxX45"
        Me.CheckBoxX45.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX46
        Me.CheckBoxX46.Location = New System.Drawing.Point(290, 160)
        Me.CheckBoxX46.Name = "CheckBoxX46"
        Me.CheckBoxX46.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX47
        Me.CheckBoxX47.Location = New System.Drawing.Point(430, 160)
        Me.CheckBoxX47.Name = "CheckBoxX47"
        Me.CheckBoxX47.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX48
        Me.CheckBoxX48.Location = New System.Drawing.Point(10, 182)
        Me.CheckBoxX48.Name = "CheckBoxX48"
        Me.CheckBoxX48.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX49
        Me.CheckBoxX49.Location = New System.Drawing.Point(150, 182)
        Me.CheckBoxX49.Name = "CheckBoxX49"
        Me.CheckBoxX49.Size = New System.Drawing.Size(135, 24)
        'LabelX101
        Me.LabelX101.Location = New System.Drawing.Point(10, 210)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(540, 23)
        Me.LabelX101.Text = "VA indications for DVAs:"
        'CheckBoxX50
        Me.CheckBoxX50.Location = New System.Drawing.Point(10, 233)
        Me.CheckBoxX50.Name = "CheckBoxX50"
        Me.CheckBoxX50.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX51
        Me.CheckBoxX51.Location = New System.Drawing.Point(150, 233)
        Me.CheckBoxX51.Name = "CheckBoxX51"
        Me.CheckBoxX51.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX52
        Me.CheckBoxX52.Location = New System.Drawing.Point(290, 233)
        Me.CheckBoxX52.Name = "CheckBoxX52"
        Me.CheckBoxX52.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX53
        Me.CheckBoxX53.Location = New System.Drawing.Point(430, 233)
        Me.CheckBoxX53.Name = "CheckBoxX53"
        Me.CheckBoxX53.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX54
        Me.CheckBoxX54.Location = New System.Drawing.Point(10, 255)
        Me.CheckBoxX54.Name = "CheckBoxX54"
        Me.CheckBoxX54.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX55
        Me.CheckBoxX55.Location = New System.Drawing.Point(150, 255)
        Me.CheckBoxX55.Name = "CheckBoxX55"
        Me.CheckBoxX55.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX56
        Me.CheckBoxX56.Location = New System.Drawing.Point(290, 255)
        Me.CheckBoxX56.Name = "CheckBoxX56"
        Me.CheckBoxX56.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX57
        Me.CheckBoxX57.Location = New System.Drawing.Point(430, 255)
        Me.CheckBoxX57.Name = "CheckBoxX57"
        Me.CheckBoxX57.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX58
        Me.CheckBoxX58.Location = New System.Drawing.Point(10, 277)
        Me.CheckBoxX58.Name = "CheckBoxX58"
        Me.CheckBoxX58.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX59
        Me.CheckBoxX59.Location = New System.Drawing.Point(150, 277)
        Me.CheckBoxX59.Name = "CheckBoxX59"
        Me.CheckBoxX59.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX60
        Me.CheckBoxX60.Location = New System.Drawing.Point(290, 277)
        Me.CheckBoxX60.Name = "CheckBoxX60"
        Me.CheckBoxX60.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX61
        Me.CheckBoxX61.Location = New System.Drawing.Point(430, 277)
        Me.CheckBoxX61.Name = "CheckBoxX61"
        Me.CheckBoxX61.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX62
        Me.CheckBoxX62.Location = New System.Drawing.Point(10, 299)
        Me.CheckBoxX62.Name = "CheckBoxX62"
        Me.CheckBoxX62.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX63
        Me.CheckBoxX63.Location = New System.Drawing.Point(150, 299)
        Me.CheckBoxX63.Name = "CheckBoxX63"
        Me.CheckBoxX63.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX64
        Me.CheckBoxX64.Location = New System.Drawing.Point(290, 299)
        Me.CheckBoxX64.Name = "CheckBoxX64"
        Me.CheckBoxX64.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX65
        Me.CheckBoxX65.Location = New System.Drawing.Point(430, 299)
        Me.CheckBoxX65.Name = "CheckBoxX65"
        Me.CheckBoxX65.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX66
        Me.CheckBoxX66.Location = New System.Drawing.Point(10, 321)
        Me.CheckBoxX66.Name = "CheckBoxX66"
        Me.CheckBoxX66.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX67
        Me.CheckBoxX67.Location = New System.Drawing.Point(150, 321)
        Me.CheckBoxX67.Name = "CheckBoxX67"
        Me.CheckBoxX67.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX68
        Me.CheckBoxX68.Location = New System.Drawing.Point(290, 321)
        Me.CheckBoxX68.Name = "CheckBoxX68"
        Me.CheckBoxX68.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX69
        Me.CheckBoxX69.Location = New System.Drawing.Point(430, 321)
        Me.CheckBoxX69.Name = "CheckBoxX69"
        Me.CheckBoxX69.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX70
        Me.CheckBoxX70.Location = New System.Drawing.Point(10, 343)
        Me.CheckBoxX70.Name = "CheckBoxX70"
        Me.CheckBoxX70.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX71
        Me.CheckBoxX71.Location = New System.Drawing.Point(150, 343)
        Me.CheckBoxX71.Name = "CheckBoxX71"
        Me.CheckBoxX71.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX72
        Me.CheckBoxX72.Location = New System.Drawing.Point(290, 343)
        Me.CheckBoxX72.Name = "CheckBoxX72"
        Me.CheckBoxX72.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX73
        Me.CheckBoxX73.Location = New System.Drawing.Point(430, 343)
        Me.CheckBoxX73.Name = "CheckBoxX73"
        Me.CheckBoxX73.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX74
        Me.CheckBoxX74.Location = New System.Drawing.Point(10, 365)
        Me.CheckBoxX74.Name = "CheckBoxX74"
        Me.CheckBoxX74.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX75
        Me.CheckBoxX75.Location = New System.Drawing.Point(150, 365)
        Me.CheckBoxX75.Name = "CheckBoxX75"
        Me.CheckBoxX75.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX76
        Me.CheckBoxX76.Location = New System.Drawing.Point(290, 365)
        Me.CheckBoxX76.Name = "CheckBoxX76"
        Me.CheckBoxX76.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX77
        Me.CheckBoxX77.Location = New System.Drawing.Point(430, 365)
        Me.CheckBoxX77.Name = "CheckBoxX77"
        Me.CheckBoxX77.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX78
        Me.CheckBoxX78.Location = New System.Drawing.Point(10, 387)
        Me.CheckBoxX78.Name = "CheckBoxX78"
        Me.CheckBoxX78.Size = New System.Drawing.Size(135, 24)
        'CheckBoxX79
        Me.CheckBoxX79.Location = New System.Drawing.Point(150, 387)
        Me.CheckBoxX79.Name = "CheckBoxX79"
        Me.CheckBoxX79.Size = New System.Drawing.Size(135, 24)
        'TabItem29
        Me.TabItem29.AttachedControl = Me.TabControlPanel30
        Me.TabItem29.Name = "TabItem29"
        Me.TabItem29.Text = "VA indications"
        'TabItem1
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Hardware"
        'TabControlPanel5
        Me.TabControlPanel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label53, Me.cmddec_ZN, Me.TextBox1, Me.cmdinc_ZN, Me.Label55, Me.cmddec_IP, Me.TextBox2, Me.cmdinc_IP, Me.Label57, Me.cmddec_DVA, Me.TextBox3, Me.cmdinc_DVA, Me.Label59, Me.cmddec_FLT, Me.TextBox4, Me.cmdinc_FLT, Me.But_LDDIPnames, Me.But_LDDIPbvrd2m, Me.LabelX11, Me.ButtonX25})
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.TabItem = Me.TabItem5
        Me.TabControlPanel5.AutoScroll = True
        'Label53
        Me.Label53.Location = New System.Drawing.Point(20, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 23)
        Me.Label53.Text = "Button 1"
        'cmddec_ZN
        Me.cmddec_ZN.Location = New System.Drawing.Point(230, 20)
        Me.cmddec_ZN.Name = "cmddec_ZN"
        Me.cmddec_ZN.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_ZN.Text = "-"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(265, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.MaxLength = 10
        Me.TextBox1.ButtonCustom.Visible = True
        'cmdinc_ZN
        Me.cmdinc_ZN.Location = New System.Drawing.Point(390, 20)
        Me.cmdinc_ZN.Name = "cmdinc_ZN"
        Me.cmdinc_ZN.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_ZN.Text = "+"
        'Label55
        Me.Label55.Location = New System.Drawing.Point(20, 55)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(200, 23)
        Me.Label55.Text = "Channel 1"
        'cmddec_IP
        Me.cmddec_IP.Location = New System.Drawing.Point(230, 55)
        Me.cmddec_IP.Name = "cmddec_IP"
        Me.cmddec_IP.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_IP.Text = "-"
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(265, 56)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.ButtonCustom.Visible = True
        'cmdinc_IP
        Me.cmdinc_IP.Location = New System.Drawing.Point(390, 55)
        Me.cmdinc_IP.Name = "cmdinc_IP"
        Me.cmdinc_IP.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_IP.Text = "+"
        'Label57
        Me.Label57.Location = New System.Drawing.Point(20, 90)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 23)
        Me.Label57.Text = "DVA 1"
        'cmddec_DVA
        Me.cmddec_DVA.Location = New System.Drawing.Point(230, 90)
        Me.cmddec_DVA.Name = "cmddec_DVA"
        Me.cmddec_DVA.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_DVA.Text = "-"
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(265, 91)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        Me.TextBox3.MaxLength = 10
        Me.TextBox3.ButtonCustom.Visible = True
        'cmdinc_DVA
        Me.cmdinc_DVA.Location = New System.Drawing.Point(390, 90)
        Me.cmdinc_DVA.Name = "cmdinc_DVA"
        Me.cmdinc_DVA.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_DVA.Text = "+"
        'Label59
        Me.Label59.Location = New System.Drawing.Point(20, 125)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 23)
        Me.Label59.Text = "Fault 1"
        'cmddec_FLT
        Me.cmddec_FLT.Location = New System.Drawing.Point(230, 125)
        Me.cmddec_FLT.Name = "cmddec_FLT"
        Me.cmddec_FLT.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_FLT.Text = "-"
        'TextBox4
        Me.TextBox4.Location = New System.Drawing.Point(265, 126)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        Me.TextBox4.MaxLength = 10
        Me.TextBox4.ButtonCustom.Visible = True
        'cmdinc_FLT
        Me.cmdinc_FLT.Location = New System.Drawing.Point(390, 125)
        Me.cmdinc_FLT.Name = "cmdinc_FLT"
        Me.cmdinc_FLT.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_FLT.Text = "+"
        'But_LDDIPnames
        Me.But_LDDIPnames.Location = New System.Drawing.Point(20, 165)
        Me.But_LDDIPnames.Name = "But_LDDIPnames"
        Me.But_LDDIPnames.Size = New System.Drawing.Size(220, 26)
        Me.But_LDDIPnames.Text = "Load BVR20 input names"
        'But_LDDIPbvrd2m
        Me.But_LDDIPbvrd2m.Location = New System.Drawing.Point(250, 165)
        Me.But_LDDIPbvrd2m.Name = "But_LDDIPbvrd2m"
        Me.But_LDDIPbvrd2m.Size = New System.Drawing.Size(220, 26)
        Me.But_LDDIPbvrd2m.Text = "Load default input names"
        'LabelX11
        Me.LabelX11.Location = New System.Drawing.Point(20, 205)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(600, 23)
        Me.LabelX11.Text = "Names are 10 characters long. Use - and + to choose the name to edit."
        'ButtonX25
        Me.ButtonX25.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX25.Name = "ButtonX25"
        Me.ButtonX25.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX25.Text = "Start page"
        'TabItem5
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "Names"
        'TabControlPanel2
        Me.TabControlPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX12, Me.LV_Aux, Me.LV_Aux_Off, Me.ButtonX26})
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.TabItem = Me.TabItem2
        Me.TabControlPanel2.AutoScroll = True
        'LabelX12
        Me.LabelX12.Location = New System.Drawing.Point(10, 10)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(600, 23)
        Me.LabelX12.Text = "Drag channels between the lists: channels on the left are on, on the right off."
        'LV_Aux
        Me.LV_Aux.Location = New System.Drawing.Point(10, 40)
        Me.LV_Aux.Name = "LV_Aux"
        Me.LV_Aux.Size = New System.Drawing.Size(350, 400)
        Me.LV_Aux.AllowDrop = True
        Me.LV_Aux.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader19})
        Me.LV_Aux.FullRowSelect = True
        Me.LV_Aux.HideSelection = False
        Me.LV_Aux.View = System.Windows.Forms.View.Details
        'ColumnHeader2
        Me.ColumnHeader2.Text = "Channel"
        Me.ColumnHeader2.Width = 60
        'ColumnHeader14
        Me.ColumnHeader14.Text = "No."
        Me.ColumnHeader14.Width = 40
        'ColumnHeader15
        Me.ColumnHeader15.Text = "Name"
        Me.ColumnHeader15.Width = 90
        'ColumnHeader19
        Me.ColumnHeader19.Text = "Inputs"
        Me.ColumnHeader19.Width = 220
        'LV_Aux_Off
        Me.LV_Aux_Off.Location = New System.Drawing.Point(370, 40)
        Me.LV_Aux_Off.Name = "LV_Aux_Off"
        Me.LV_Aux_Off.Size = New System.Drawing.Size(350, 400)
        Me.LV_Aux_Off.AllowDrop = True
        Me.LV_Aux_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.LV_Aux_Off.FullRowSelect = True
        Me.LV_Aux_Off.HideSelection = False
        Me.LV_Aux_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader11
        Me.ColumnHeader11.Text = "Channel"
        Me.ColumnHeader11.Width = 60
        'ColumnHeader12
        Me.ColumnHeader12.Text = "No."
        Me.ColumnHeader12.Width = 40
        'ColumnHeader13
        Me.ColumnHeader13.Text = "Name"
        Me.ColumnHeader13.Width = 90
        'ButtonX26
        Me.ButtonX26.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX26.Name = "ButtonX26"
        Me.ButtonX26.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX26.Text = "Start page"
        'TabItem2
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Auxiliary"
        'TabControlPanel3
        Me.TabControlPanel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX96, Me.ButtonX60, Me.ButtonX61, Me.CBX_disaco, Me.ButtonX27, Me.TabControl7})
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.TabItem = Me.ACO
        Me.TabControlPanel3.AutoScroll = True
        'LabelX96
        Me.LabelX96.Location = New System.Drawing.Point(10, 10)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.Size = New System.Drawing.Size(90, 23)
        Me.LabelX96.Text = "Assignment:"
        'ButtonX60
        Me.ButtonX60.Location = New System.Drawing.Point(100, 8)
        Me.ButtonX60.Name = "ButtonX60"
        Me.ButtonX60.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX60.Text = "Static"
        'ButtonX61
        Me.ButtonX61.Location = New System.Drawing.Point(205, 8)
        Me.ButtonX61.Name = "ButtonX61"
        Me.ButtonX61.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX61.Text = "Dynamic"
        'CBX_disaco
        Me.CBX_disaco.Location = New System.Drawing.Point(315, 9)
        Me.CBX_disaco.Name = "CBX_disaco"
        Me.CBX_disaco.Size = New System.Drawing.Size(250, 24)
        Me.CBX_disaco.Text = "Disable static assignments"
        'ButtonX27
        Me.ButtonX27.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX27.Name = "ButtonX27"
        Me.ButtonX27.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX27.Text = "Start page"
        'TabControl7
        Me.TabControl7.Location = New System.Drawing.Point(0, 40)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.Size = New System.Drawing.Size(730, 410)
        Me.TabControl7.Controls.Add(Me.TabControlPanel28)
        Me.TabControl7.Controls.Add(Me.TabControlPanel29)
        Me.TabControl7.Tabs.Add(Me.TabItem27)
        Me.TabControl7.Tabs.Add(Me.TabItem28)
        Me.TabControl7.TabsVisible = False
        'TabControlPanel28
        Me.TabControlPanel28.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX13, Me.cmddec_ACO, Me.LabelX4, Me.cmdinc_ACO, Me.LabelX22, Me.LV_aco, Me.LV_aco_Off})
        Me.TabControlPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel28.Name = "TabControlPanel28"
        Me.TabControlPanel28.TabItem = Me.TabItem27
        'LabelX13
        Me.LabelX13.Location = New System.Drawing.Point(10, 10)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(100, 23)
        Me.LabelX13.Text = "ACO number:"
        'cmddec_ACO
        Me.cmddec_ACO.Location = New System.Drawing.Point(110, 10)
        Me.cmddec_ACO.Name = "cmddec_ACO"
        Me.cmddec_ACO.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_ACO.Text = "-"
        'LabelX4
        Me.LabelX4.Location = New System.Drawing.Point(145, 10)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(50, 23)
        'cmdinc_ACO
        Me.cmdinc_ACO.Location = New System.Drawing.Point(200, 10)
        Me.cmdinc_ACO.Name = "cmdinc_ACO"
        Me.cmdinc_ACO.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_ACO.Text = "+"
        'LabelX22
        Me.LabelX22.Location = New System.Drawing.Point(260, 10)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(460, 23)
        Me.LabelX22.Text = "Drag outputs between the lists: left on, right off."
        'LV_aco
        Me.LV_aco.Location = New System.Drawing.Point(10, 40)
        Me.LV_aco.Name = "LV_aco"
        Me.LV_aco.Size = New System.Drawing.Size(350, 360)
        Me.LV_aco.AllowDrop = True
        Me.LV_aco.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.LV_aco.FullRowSelect = True
        Me.LV_aco.HideSelection = False
        Me.LV_aco.View = System.Windows.Forms.View.Details
        'ColumnHeader3
        Me.ColumnHeader3.Text = "Outputs on"
        Me.ColumnHeader3.Width = 200
        'LV_aco_Off
        Me.LV_aco_Off.Location = New System.Drawing.Point(370, 40)
        Me.LV_aco_Off.Name = "LV_aco_Off"
        Me.LV_aco_Off.Size = New System.Drawing.Size(350, 360)
        Me.LV_aco_Off.AllowDrop = True
        Me.LV_aco_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18})
        Me.LV_aco_Off.FullRowSelect = True
        Me.LV_aco_Off.HideSelection = False
        Me.LV_aco_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader18
        Me.ColumnHeader18.Text = "Outputs off"
        Me.ColumnHeader18.Width = 200
        'TabItem27
        Me.TabItem27.AttachedControl = Me.TabControlPanel28
        Me.TabItem27.Name = "TabItem27"
        Me.TabItem27.Text = "Static"
        'TabControlPanel29
        Me.TabControlPanel29.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX91, Me.cmddec_BVRACO, Me.LabelX90, Me.cmdinc_BVRACO, Me.LabelX94, Me.cmddec_ACOIP, Me.LabelX95, Me.cmdinc_ACOIP, Me.LabelX92, Me.cmddec_ACOOP, Me.LabelX93, Me.cmdinc_ACOOP, Me.LV_Dyn_ACO})
        Me.TabControlPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel29.Name = "TabControlPanel29"
        Me.TabControlPanel29.TabItem = Me.TabItem28
        'LabelX91
        Me.LabelX91.Location = New System.Drawing.Point(10, 10)
        Me.LabelX91.Name = "LabelX91"
        Me.LabelX91.Size = New System.Drawing.Size(100, 23)
        Me.LabelX91.Text = "Unit:"
        'cmddec_BVRACO
        Me.cmddec_BVRACO.Location = New System.Drawing.Point(110, 10)
        Me.cmddec_BVRACO.Name = "cmddec_BVRACO"
        Me.cmddec_BVRACO.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_BVRACO.Text = "-"
        'LabelX90
        Me.LabelX90.Location = New System.Drawing.Point(145, 10)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(50, 23)
        'cmdinc_BVRACO
        Me.cmdinc_BVRACO.Location = New System.Drawing.Point(200, 10)
        Me.cmdinc_BVRACO.Name = "cmdinc_BVRACO"
        Me.cmdinc_BVRACO.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_BVRACO.Text = "+"
        'LabelX94
        Me.LabelX94.Location = New System.Drawing.Point(10, 40)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(100, 23)
        Me.LabelX94.Text = "Input:"
        'cmddec_ACOIP
        Me.cmddec_ACOIP.Location = New System.Drawing.Point(110, 40)
        Me.cmddec_ACOIP.Name = "cmddec_ACOIP"
        Me.cmddec_ACOIP.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_ACOIP.Text = "-"
        'LabelX95
        Me.LabelX95.Location = New System.Drawing.Point(145, 40)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(50, 23)
        'cmdinc_ACOIP
        Me.cmdinc_ACOIP.Location = New System.Drawing.Point(200, 40)
        Me.cmdinc_ACOIP.Name = "cmdinc_ACOIP"
        Me.cmdinc_ACOIP.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_ACOIP.Text = "+"
        'LabelX92
        Me.LabelX92.Location = New System.Drawing.Point(10, 70)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(100, 23)
        Me.LabelX92.Text = "Output:"
        'cmddec_ACOOP
        Me.cmddec_ACOOP.Location = New System.Drawing.Point(110, 70)
        Me.cmddec_ACOOP.Name = "cmddec_ACOOP"
        Me.cmddec_ACOOP.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_ACOOP.Text = "-"
        'LabelX93
        Me.LabelX93.Location = New System.Drawing.Point(145, 70)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(50, 23)
        'cmdinc_ACOOP
        Me.cmdinc_ACOOP.Location = New System.Drawing.Point(200, 70)
        Me.cmdinc_ACOOP.Name = "cmdinc_ACOOP"
        Me.cmdinc_ACOOP.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_ACOOP.Text = "+"
        'LV_Dyn_ACO
        Me.LV_Dyn_ACO.Location = New System.Drawing.Point(280, 10)
        Me.LV_Dyn_ACO.Name = "LV_Dyn_ACO"
        Me.LV_Dyn_ACO.Size = New System.Drawing.Size(300, 390)
        Me.LV_Dyn_ACO.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39})
        Me.LV_Dyn_ACO.FullRowSelect = True
        Me.LV_Dyn_ACO.View = System.Windows.Forms.View.Details
        'ColumnHeader37
        Me.ColumnHeader37.Text = ""
        Me.ColumnHeader37.Width = 30
        'ColumnHeader38
        Me.ColumnHeader38.Text = "Input"
        Me.ColumnHeader38.Width = 80
        'ColumnHeader39
        Me.ColumnHeader39.Text = "Output"
        Me.ColumnHeader39.Width = 80
        'TabItem28
        Me.TabItem28.AttachedControl = Me.TabControlPanel29
        Me.TabItem28.Name = "TabItem28"
        Me.TabItem28.Text = "Dynamic"
        'ACO
        Me.ACO.AttachedControl = Me.TabControlPanel3
        Me.ACO.Name = "ACO"
        Me.ACO.Text = "ACO"
        'TabControlPanel4
        Me.TabControlPanel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX19, Me.cmddec_VOL, Me.LabelX16, Me.cmdinc_VOL, Me.LabelX25, Me.LV_vol, Me.LV_vol_Off, Me.ButtonX28})
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.TabItem = Me.TabItem4
        Me.TabControlPanel4.AutoScroll = True
        'LabelX19
        Me.LabelX19.Location = New System.Drawing.Point(10, 10)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(120, 23)
        Me.LabelX19.Text = "Volume control:"
        'cmddec_VOL
        Me.cmddec_VOL.Location = New System.Drawing.Point(130, 10)
        Me.cmddec_VOL.Name = "cmddec_VOL"
        Me.cmddec_VOL.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_VOL.Text = "-"
        'LabelX16
        Me.LabelX16.Location = New System.Drawing.Point(165, 10)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(50, 23)
        'cmdinc_VOL
        Me.cmdinc_VOL.Location = New System.Drawing.Point(220, 10)
        Me.cmdinc_VOL.Name = "cmdinc_VOL"
        Me.cmdinc_VOL.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_VOL.Text = "+"
        'LabelX25
        Me.LabelX25.Location = New System.Drawing.Point(10, 40)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(600, 23)
        Me.LabelX25.Text = "Drag outputs between the lists: outputs on the left are on, on the right off."
        'LV_vol
        Me.LV_vol.Location = New System.Drawing.Point(10, 65)
        Me.LV_vol.Name = "LV_vol"
        Me.LV_vol.Size = New System.Drawing.Size(350, 380)
        Me.LV_vol.AllowDrop = True
        Me.LV_vol.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20})
        Me.LV_vol.FullRowSelect = True
        Me.LV_vol.HideSelection = False
        Me.LV_vol.View = System.Windows.Forms.View.Details
        'ColumnHeader20
        Me.ColumnHeader20.Text = "Outputs on"
        Me.ColumnHeader20.Width = 200
        'LV_vol_Off
        Me.LV_vol_Off.Location = New System.Drawing.Point(370, 65)
        Me.LV_vol_Off.Name = "LV_vol_Off"
        Me.LV_vol_Off.Size = New System.Drawing.Size(350, 380)
        Me.LV_vol_Off.AllowDrop = True
        Me.LV_vol_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.LV_vol_Off.FullRowSelect = True
        Me.LV_vol_Off.HideSelection = False
        Me.LV_vol_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader4
        Me.ColumnHeader4.Text = "Outputs off"
        Me.ColumnHeader4.Width = 200
        'ButtonX28
        Me.ButtonX28.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX28.Name = "ButtonX28"
        Me.ButtonX28.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX28.Text = "Start page"
        'TabItem4
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.Text = "Volume"
        'TabControlPanel6
        Me.TabControlPanel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX28, Me.cmddec_GRP, Me.lbl_grpnum, Me.cmdinc_GRP, Me.LabelX26, Me.cmddec_SRC, Me.lbl_SRC, Me.cmdinc_SRC, Me.lbl_SRCname, Me.LabelX30, Me.LV_Grp, Me.LV_Grp_Off, Me.ButtonX29})
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.Name = "TabControlPanel6"
        Me.TabControlPanel6.TabItem = Me.TabItem3
        Me.TabControlPanel6.AutoScroll = True
        'LabelX28
        Me.LabelX28.Location = New System.Drawing.Point(10, 10)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(120, 23)
        Me.LabelX28.Text = "Group:"
        'cmddec_GRP
        Me.cmddec_GRP.Location = New System.Drawing.Point(130, 10)
        Me.cmddec_GRP.Name = "cmddec_GRP"
        Me.cmddec_GRP.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_GRP.Text = "-"
        'lbl_grpnum
        Me.lbl_grpnum.Location = New System.Drawing.Point(165, 10)
        Me.lbl_grpnum.Name = "lbl_grpnum"
        Me.lbl_grpnum.Size = New System.Drawing.Size(50, 23)
        'cmdinc_GRP
        Me.cmdinc_GRP.Location = New System.Drawing.Point(220, 10)
        Me.cmdinc_GRP.Name = "cmdinc_GRP"
        Me.cmdinc_GRP.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_GRP.Text = "+"
        'LabelX26
        Me.LabelX26.Location = New System.Drawing.Point(10, 40)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(120, 23)
        Me.LabelX26.Text = "Source button:"
        'cmddec_SRC
        Me.cmddec_SRC.Location = New System.Drawing.Point(130, 40)
        Me.cmddec_SRC.Name = "cmddec_SRC"
        Me.cmddec_SRC.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_SRC.Text = "-"
        'lbl_SRC
        Me.lbl_SRC.Location = New System.Drawing.Point(165, 40)
        Me.lbl_SRC.Name = "lbl_SRC"
        Me.lbl_SRC.Size = New System.Drawing.Size(50, 23)
        'cmdinc_SRC
        Me.cmdinc_SRC.Location = New System.Drawing.Point(220, 40)
        Me.cmdinc_SRC.Name = "cmdinc_SRC"
        Me.cmdinc_SRC.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_SRC.Text = "+"
        'lbl_SRCname
        Me.lbl_SRCname.Location = New System.Drawing.Point(280, 40)
        Me.lbl_SRCname.Name = "lbl_SRCname"
        Me.lbl_SRCname.Size = New System.Drawing.Size(200, 23)
        'LabelX30
        Me.LabelX30.Location = New System.Drawing.Point(10, 70)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(600, 23)
        Me.LabelX30.Text = "Drag buttons between the lists: buttons on the left are in the group."
        'LV_Grp
        Me.LV_Grp.Location = New System.Drawing.Point(10, 95)
        Me.LV_Grp.Name = "LV_Grp"
        Me.LV_Grp.Size = New System.Drawing.Size(350, 350)
        Me.LV_Grp.AllowDrop = True
        Me.LV_Grp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LV_Grp.FullRowSelect = True
        Me.LV_Grp.HideSelection = False
        Me.LV_Grp.View = System.Windows.Forms.View.Details
        'ColumnHeader5
        Me.ColumnHeader5.Text = "Button"
        Me.ColumnHeader5.Width = 60
        'ColumnHeader6
        Me.ColumnHeader6.Text = "Name"
        Me.ColumnHeader6.Width = 150
        'LV_Grp_Off
        Me.LV_Grp_Off.Location = New System.Drawing.Point(370, 95)
        Me.LV_Grp_Off.Name = "LV_Grp_Off"
        Me.LV_Grp_Off.Size = New System.Drawing.Size(350, 350)
        Me.LV_Grp_Off.AllowDrop = True
        Me.LV_Grp_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9})
        Me.LV_Grp_Off.FullRowSelect = True
        Me.LV_Grp_Off.HideSelection = False
        Me.LV_Grp_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader8
        Me.ColumnHeader8.Text = "Button"
        Me.ColumnHeader8.Width = 60
        'ColumnHeader9
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 150
        'ButtonX29
        Me.ButtonX29.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX29.Name = "ButtonX29"
        Me.ButtonX29.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX29.Text = "Start page"
        'TabItem3
        Me.TabItem3.AttachedControl = Me.TabControlPanel6
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "Groups"
        'TabControlPanel8
        Me.TabControlPanel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX29, Me.SideBar1, Me.cmdPrintFuncKeys, Me.LabelX85, Me.ButtonX30, Me.TabControl2})
        Me.TabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel8.Name = "TabControlPanel8"
        Me.TabControlPanel8.TabItem = Me.TabItem7
        Me.TabControlPanel8.AutoScroll = True
        'LabelX29
        Me.LabelX29.Location = New System.Drawing.Point(10, 5)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(560, 23)
        Me.LabelX29.Text = "Open a function key on the left and choose what it does."
        'SideBar1
        Me.SideBar1.Location = New System.Drawing.Point(10, 35)
        Me.SideBar1.Name = "SideBar1"
        Me.SideBar1.Size = New System.Drawing.Size(170, 330)
        Me.SideBar1.Panels.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.FKey1, Me.FKey2, Me.FKey3, Me.FKey4, Me.FKey5})
        'FKey1
        Me.FKey1.Expanded = True
        Me.FKey1.Name = "FKey1"
        Me.FKey1.Text = "Function key 1"
        Me.FKey1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.F1_OFF, Me.F1_SALL, Me.F1_DSALL, Me.F1_CHLMODE, Me.F1_GRPMODE})
        'F1_OFF
        Me.F1_OFF.Name = "F1_OFF"
        Me.F1_OFF.Text = "Off"
        'F1_SALL
        Me.F1_SALL.Name = "F1_SALL"
        Me.F1_SALL.Text = "Select all zones"
        'F1_DSALL
        Me.F1_DSALL.Name = "F1_DSALL"
        Me.F1_DSALL.Text = "Deselect all zones"
        'F1_CHLMODE
        Me.F1_CHLMODE.Name = "F1_CHLMODE"
        Me.F1_CHLMODE.Text = "Channel mode"
        'F1_GRPMODE
        Me.F1_GRPMODE.Name = "F1_GRPMODE"
        Me.F1_GRPMODE.Text = "Zone group mode"
        'FKey2
        Me.FKey2.Name = "FKey2"
        Me.FKey2.Text = "Function key 2"
        Me.FKey2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.F2_OFF, Me.F2_SALL, Me.F2_DSALL, Me.F2_CHLMODE, Me.F2_GRPMODE})
        'F2_OFF
        Me.F2_OFF.Name = "F2_OFF"
        Me.F2_OFF.Text = "Off"
        'F2_SALL
        Me.F2_SALL.Name = "F2_SALL"
        Me.F2_SALL.Text = "Select all zones"
        'F2_DSALL
        Me.F2_DSALL.Name = "F2_DSALL"
        Me.F2_DSALL.Text = "Deselect all zones"
        'F2_CHLMODE
        Me.F2_CHLMODE.Name = "F2_CHLMODE"
        Me.F2_CHLMODE.Text = "Channel mode"
        'F2_GRPMODE
        Me.F2_GRPMODE.Name = "F2_GRPMODE"
        Me.F2_GRPMODE.Text = "Zone group mode"
        'FKey3
        Me.FKey3.Name = "FKey3"
        Me.FKey3.Text = "Function key 3"
        Me.FKey3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.F3_OFF, Me.F3_SALL, Me.F3_DSALL, Me.F3_CHLMODE, Me.F3_GRPMODE})
        'F3_OFF
        Me.F3_OFF.Name = "F3_OFF"
        Me.F3_OFF.Text = "Off"
        'F3_SALL
        Me.F3_SALL.Name = "F3_SALL"
        Me.F3_SALL.Text = "Select all zones"
        'F3_DSALL
        Me.F3_DSALL.Name = "F3_DSALL"
        Me.F3_DSALL.Text = "Deselect all zones"
        'F3_CHLMODE
        Me.F3_CHLMODE.Name = "F3_CHLMODE"
        Me.F3_CHLMODE.Text = "Channel mode"
        'F3_GRPMODE
        Me.F3_GRPMODE.Name = "F3_GRPMODE"
        Me.F3_GRPMODE.Text = "Zone group mode"
        'FKey4
        Me.FKey4.Name = "FKey4"
        Me.FKey4.Text = "Function key 4"
        Me.FKey4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.F4_OFF, Me.F4_SALL, Me.F4_DSALL, Me.F4_CHLMODE, Me.F4_GRPMODE})
        'F4_OFF
        Me.F4_OFF.Name = "F4_OFF"
        Me.F4_OFF.Text = "Off"
        'F4_SALL
        Me.F4_SALL.Name = "F4_SALL"
        Me.F4_SALL.Text = "Select all zones"
        'F4_DSALL
        Me.F4_DSALL.Name = "F4_DSALL"
        Me.F4_DSALL.Text = "Deselect all zones"
        'F4_CHLMODE
        Me.F4_CHLMODE.Name = "F4_CHLMODE"
        Me.F4_CHLMODE.Text = "Channel mode"
        'F4_GRPMODE
        Me.F4_GRPMODE.Name = "F4_GRPMODE"
        Me.F4_GRPMODE.Text = "Zone group mode"
        'FKey5
        Me.FKey5.Name = "FKey5"
        Me.FKey5.Text = "Function key 5"
        Me.FKey5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.F5_OFF, Me.F5_SALL, Me.F5_DSALL, Me.F5_CHLMODE, Me.F5_GRPMODE})
        'F5_OFF
        Me.F5_OFF.Name = "F5_OFF"
        Me.F5_OFF.Text = "Off"
        'F5_SALL
        Me.F5_SALL.Name = "F5_SALL"
        Me.F5_SALL.Text = "Select all zones"
        'F5_DSALL
        Me.F5_DSALL.Name = "F5_DSALL"
        Me.F5_DSALL.Text = "Deselect all zones"
        'F5_CHLMODE
        Me.F5_CHLMODE.Name = "F5_CHLMODE"
        Me.F5_CHLMODE.Text = "Channel mode"
        'F5_GRPMODE
        Me.F5_GRPMODE.Name = "F5_GRPMODE"
        Me.F5_GRPMODE.Text = "Zone group mode"
        'cmdPrintFuncKeys
        Me.cmdPrintFuncKeys.Location = New System.Drawing.Point(10, 370)
        Me.cmdPrintFuncKeys.Name = "cmdPrintFuncKeys"
        Me.cmdPrintFuncKeys.Size = New System.Drawing.Size(170, 28)
        Me.cmdPrintFuncKeys.Text = "Print function keys"
        'LabelX85
        Me.LabelX85.Location = New System.Drawing.Point(10, 402)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(170, 23)
        Me.LabelX85.Text = "Prints all five keys."
        'ButtonX30
        Me.ButtonX30.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX30.Name = "ButtonX30"
        Me.ButtonX30.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX30.Text = "Start page"
        'TabControl2
        Me.TabControl2.Location = New System.Drawing.Point(185, 35)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(545, 415)
        Me.TabControl2.Controls.Add(Me.TabControlPanel10)
        Me.TabControl2.Controls.Add(Me.TabControlPanel12)
        Me.TabControl2.Controls.Add(Me.TabControlPanel13)
        Me.TabControl2.Controls.Add(Me.TabControlPanel26)
        Me.TabControl2.Controls.Add(Me.TabControlPanel27)
        Me.TabControl2.Tabs.Add(Me.TabItem9)
        Me.TabControl2.Tabs.Add(Me.TabItem11)
        Me.TabControl2.Tabs.Add(Me.TabItem12)
        Me.TabControl2.Tabs.Add(Me.TabItem25)
        Me.TabControl2.Tabs.Add(Me.TabItem26)
        Me.TabControl2.TabsVisible = False
        'TabControlPanel10
        Me.TabControlPanel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX23})
        Me.TabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel10.Name = "TabControlPanel10"
        Me.TabControlPanel10.TabItem = Me.TabItem9
        'LabelX23
        Me.LabelX23.Location = New System.Drawing.Point(10, 10)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(500, 23)
        Me.LabelX23.Text = "This key does nothing."
        'TabItem9
        Me.TabItem9.AttachedControl = Me.TabControlPanel10
        Me.TabItem9.Name = "TabItem9"
        Me.TabItem9.Text = "Off"
        'TabControlPanel12
        Me.TabControlPanel12.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX24})
        Me.TabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel12.Name = "TabControlPanel12"
        Me.TabControlPanel12.TabItem = Me.TabItem11
        'LabelX24
        Me.LabelX24.Location = New System.Drawing.Point(10, 10)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(500, 23)
        Me.LabelX24.Text = "This key selects all zones."
        'TabItem11
        Me.TabItem11.AttachedControl = Me.TabControlPanel12
        Me.TabItem11.Name = "TabItem11"
        Me.TabItem11.Text = "Select all"
        'TabControlPanel13
        Me.TabControlPanel13.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX27})
        Me.TabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel13.Name = "TabControlPanel13"
        Me.TabControlPanel13.TabItem = Me.TabItem12
        'LabelX27
        Me.LabelX27.Location = New System.Drawing.Point(10, 10)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(500, 23)
        Me.LabelX27.Text = "This key deselects all zones."
        'TabItem12
        Me.TabItem12.AttachedControl = Me.TabControlPanel13
        Me.TabItem12.Name = "TabItem12"
        Me.TabItem12.Text = "Deselect all"
        'TabControlPanel26
        Me.TabControlPanel26.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX82, Me.cmddec_CHL, Me.LabelX87, Me.cmdinc_CHL, Me.LabelX84, Me.LabelX83, Me.LabelX88, Me.LabelX81, Me.CheckBoxX19, Me.LabelX80, Me.LV_Chl_On, Me.LV_Chl_Off})
        Me.TabControlPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel26.Name = "TabControlPanel26"
        Me.TabControlPanel26.TabItem = Me.TabItem25
        'LabelX82
        Me.LabelX82.Location = New System.Drawing.Point(10, 10)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(70, 23)
        Me.LabelX82.Text = "Channel:"
        'cmddec_CHL
        Me.cmddec_CHL.Location = New System.Drawing.Point(80, 10)
        Me.cmddec_CHL.Name = "cmddec_CHL"
        Me.cmddec_CHL.Size = New System.Drawing.Size(30, 23)
        Me.cmddec_CHL.Text = "-"
        'LabelX87
        Me.LabelX87.Location = New System.Drawing.Point(115, 10)
        Me.LabelX87.Name = "LabelX87"
        Me.LabelX87.Size = New System.Drawing.Size(50, 23)
        'cmdinc_CHL
        Me.cmdinc_CHL.Location = New System.Drawing.Point(170, 10)
        Me.cmdinc_CHL.Name = "cmdinc_CHL"
        Me.cmdinc_CHL.Size = New System.Drawing.Size(30, 23)
        Me.cmdinc_CHL.Text = "+"
        'LabelX84
        Me.LabelX84.Location = New System.Drawing.Point(210, 10)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(50, 23)
        Me.LabelX84.Text = "Name:"
        'LabelX83
        Me.LabelX83.Location = New System.Drawing.Point(260, 10)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(150, 23)
        'LabelX88
        Me.LabelX88.Location = New System.Drawing.Point(10, 40)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(110, 23)
        Me.LabelX88.Text = "Hardware type:"
        'LabelX81
        Me.LabelX81.Location = New System.Drawing.Point(120, 40)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(40, 23)
        'CheckBoxX19
        Me.CheckBoxX19.Location = New System.Drawing.Point(170, 40)
        Me.CheckBoxX19.Name = "CheckBoxX19"
        Me.CheckBoxX19.Size = New System.Drawing.Size(300, 24)
        Me.CheckBoxX19.Text = "Option (channel byte, bit 7)"
        'LabelX80
        Me.LabelX80.Location = New System.Drawing.Point(10, 68)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(520, 23)
        Me.LabelX80.Text = "Drag zones between the lists: zones on the left are on, on the right off."
        'LV_Chl_On
        Me.LV_Chl_On.Location = New System.Drawing.Point(10, 92)
        Me.LV_Chl_On.Name = "LV_Chl_On"
        Me.LV_Chl_On.Size = New System.Drawing.Size(260, 320)
        Me.LV_Chl_On.AllowDrop = True
        Me.LV_Chl_On.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader29, Me.ColumnHeader30})
        Me.LV_Chl_On.FullRowSelect = True
        Me.LV_Chl_On.HideSelection = False
        Me.LV_Chl_On.View = System.Windows.Forms.View.Details
        'ColumnHeader29
        Me.ColumnHeader29.Text = "Zone"
        Me.ColumnHeader29.Width = 50
        'ColumnHeader30
        Me.ColumnHeader30.Text = "Name"
        Me.ColumnHeader30.Width = 150
        'LV_Chl_Off
        Me.LV_Chl_Off.Location = New System.Drawing.Point(275, 92)
        Me.LV_Chl_Off.Name = "LV_Chl_Off"
        Me.LV_Chl_Off.Size = New System.Drawing.Size(260, 320)
        Me.LV_Chl_Off.AllowDrop = True
        Me.LV_Chl_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader31, Me.ColumnHeader32})
        Me.LV_Chl_Off.FullRowSelect = True
        Me.LV_Chl_Off.HideSelection = False
        Me.LV_Chl_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader31
        Me.ColumnHeader31.Text = "Zone"
        Me.ColumnHeader31.Width = 50
        'ColumnHeader32
        Me.ColumnHeader32.Text = "Name"
        Me.ColumnHeader32.Width = 150
        'TabItem25
        Me.TabItem25.AttachedControl = Me.TabControlPanel26
        Me.TabItem25.Name = "TabItem25"
        Me.TabItem25.Text = "Channel mode"
        'TabControlPanel27
        Me.TabControlPanel27.Controls.AddRange(New System.Windows.Forms.Control() {Me.LV_fgrp_On, Me.LV_fgrp_Off})
        Me.TabControlPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel27.Name = "TabControlPanel27"
        Me.TabControlPanel27.TabItem = Me.TabItem26
        'LV_fgrp_On
        Me.LV_fgrp_On.Location = New System.Drawing.Point(10, 10)
        Me.LV_fgrp_On.Name = "LV_fgrp_On"
        Me.LV_fgrp_On.Size = New System.Drawing.Size(260, 400)
        Me.LV_fgrp_On.AllowDrop = True
        Me.LV_fgrp_On.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader33, Me.ColumnHeader34})
        Me.LV_fgrp_On.FullRowSelect = True
        Me.LV_fgrp_On.HideSelection = False
        Me.LV_fgrp_On.View = System.Windows.Forms.View.Details
        'ColumnHeader33
        Me.ColumnHeader33.Text = "Zone"
        Me.ColumnHeader33.Width = 50
        'ColumnHeader34
        Me.ColumnHeader34.Text = "Name"
        Me.ColumnHeader34.Width = 150
        'LV_fgrp_Off
        Me.LV_fgrp_Off.Location = New System.Drawing.Point(275, 10)
        Me.LV_fgrp_Off.Name = "LV_fgrp_Off"
        Me.LV_fgrp_Off.Size = New System.Drawing.Size(260, 400)
        Me.LV_fgrp_Off.AllowDrop = True
        Me.LV_fgrp_Off.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader35, Me.ColumnHeader36})
        Me.LV_fgrp_Off.FullRowSelect = True
        Me.LV_fgrp_Off.HideSelection = False
        Me.LV_fgrp_Off.View = System.Windows.Forms.View.Details
        'ColumnHeader35
        Me.ColumnHeader35.Text = "Zone"
        Me.ColumnHeader35.Width = 50
        'ColumnHeader36
        Me.ColumnHeader36.Text = "Name"
        Me.ColumnHeader36.Width = 150
        'TabItem26
        Me.TabItem26.AttachedControl = Me.TabControlPanel27
        Me.TabItem26.Name = "TabItem26"
        Me.TabItem26.Text = "Zone group mode"
        'TabItem7
        Me.TabItem7.AttachedControl = Me.TabControlPanel8
        Me.TabItem7.Name = "TabItem7"
        Me.TabItem7.Text = "Function keys"
        'TabControlPanel11
        Me.TabControlPanel11.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX31, Me.ButtonX31, Me.TabControl3})
        Me.TabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel11.Name = "TabControlPanel11"
        Me.TabControlPanel11.TabItem = Me.TabItem10
        Me.TabControlPanel11.AutoScroll = True
        'LabelX31
        Me.LabelX31.Location = New System.Drawing.Point(10, 5)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(560, 23)
        Me.LabelX31.Text = "Live values from the connected device."
        'ButtonX31
        Me.ButtonX31.Location = New System.Drawing.Point(620, 5)
        Me.ButtonX31.Name = "ButtonX31"
        Me.ButtonX31.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX31.Text = "Start page"
        'TabControl3
        Me.TabControl3.Location = New System.Drawing.Point(0, 35)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Size = New System.Drawing.Size(730, 415)
        Me.TabControl3.Controls.Add(Me.TabControlPanel14)
        Me.TabControl3.Controls.Add(Me.TabControlPanel15)
        Me.TabControl3.Controls.Add(Me.TabControlPanel16)
        Me.TabControl3.Tabs.Add(Me.TabItem13)
        Me.TabControl3.Tabs.Add(Me.TabItem14)
        Me.TabControl3.Tabs.Add(Me.TabItem15)
        'TabControlPanel14
        Me.TabControlPanel14.Controls.AddRange(New System.Windows.Forms.Control() {Me.AdvTree2})
        Me.TabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel14.Name = "TabControlPanel14"
        Me.TabControlPanel14.TabItem = Me.TabItem13
        'AdvTree2
        Me.AdvTree2.Name = "AdvTree2"
        Me.AdvTree2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvTree2.Columns.Add(Me.ColumnHeader21)
        Me.AdvTree2.Columns.Add(Me.ColumnHeader22)
        Me.AdvTree2.Columns.Add(Me.ColumnHeader27)
        Me.AdvTree2.Columns.Add(Me.ColumnHeader28)
        'ColumnHeader21
        Me.ColumnHeader21.Name = "ColumnHeader21"
        Me.ColumnHeader21.Text = "Zone"
        Me.ColumnHeader21.Width.Absolute = 80
        'ColumnHeader22
        Me.ColumnHeader22.Name = "ColumnHeader22"
        Me.ColumnHeader22.Text = "Name"
        Me.ColumnHeader22.Width.Absolute = 150
        'ColumnHeader27
        Me.ColumnHeader27.Name = "ColumnHeader27"
        Me.ColumnHeader27.Text = "Source"
        Me.ColumnHeader27.Width.Absolute = 150
        'ColumnHeader28
        Me.ColumnHeader28.Name = "ColumnHeader28"
        Me.ColumnHeader28.Text = "Status"
        Me.ColumnHeader28.Width.Absolute = 150
        'TabItem13
        Me.TabItem13.AttachedControl = Me.TabControlPanel14
        Me.TabItem13.Name = "TabItem13"
        Me.TabItem13.Text = "Routes"
        'TabControlPanel15
        Me.TabControlPanel15.Controls.AddRange(New System.Windows.Forms.Control() {Me.AdvTree1})
        Me.TabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel15.Name = "TabControlPanel15"
        Me.TabControlPanel15.TabItem = Me.TabItem14
        'AdvTree1
        Me.AdvTree1.Name = "AdvTree1"
        Me.AdvTree1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvTree1.Columns.Add(Me.ColumnHeader1)
        Me.AdvTree1.Columns.Add(Me.ColumnHeader26)
        'ColumnHeader1
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.Text = "Zone"
        Me.ColumnHeader1.Width.Absolute = 150
        'ColumnHeader26
        Me.ColumnHeader26.Name = "ColumnHeader26"
        Me.ColumnHeader26.Text = "Status"
        Me.ColumnHeader26.Width.Absolute = 150
        'TabItem14
        Me.TabItem14.AttachedControl = Me.TabControlPanel15
        Me.TabItem14.Name = "TabItem14"
        Me.TabItem14.Text = "Faults"
        'TabControlPanel16
        Me.TabControlPanel16.Controls.AddRange(New System.Windows.Forms.Control() {Me.AdvTree3})
        Me.TabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel16.Name = "TabControlPanel16"
        Me.TabControlPanel16.TabItem = Me.TabItem15
        'AdvTree3
        Me.AdvTree3.Name = "AdvTree3"
        Me.AdvTree3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvTree3.Columns.Add(Me.ColumnHeader7)
        Me.AdvTree3.Columns.Add(Me.ColumnHeader10)
        Me.AdvTree3.Columns.Add(Me.ColumnHeader16)
        'ColumnHeader7
        Me.ColumnHeader7.Name = "ColumnHeader7"
        Me.ColumnHeader7.Text = "Line"
        Me.ColumnHeader7.Width.Absolute = 80
        'ColumnHeader10
        Me.ColumnHeader10.Name = "ColumnHeader10"
        Me.ColumnHeader10.Text = "Name"
        Me.ColumnHeader10.Width.Absolute = 150
        'ColumnHeader16
        Me.ColumnHeader16.Name = "ColumnHeader16"
        Me.ColumnHeader16.Text = "Status"
        Me.ColumnHeader16.Width.Absolute = 150
        'TabItem15
        Me.TabItem15.AttachedControl = Me.TabControlPanel16
        Me.TabItem15.Name = "TabItem15"
        Me.TabItem15.Text = "Loudspeaker faults"
        'TabItem10
        Me.TabItem10.AttachedControl = Me.TabControlPanel11
        Me.TabItem10.Name = "TabItem10"
        Me.TabItem10.Text = "Live view"
        'TabControlPanel17
        Me.TabControlPanel17.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX34, Me.TabControl5})
        Me.TabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel17.Name = "TabControlPanel17"
        Me.TabControlPanel17.TabItem = Me.TabItem16
        Me.TabControlPanel17.AutoScroll = True
        'LabelX34
        Me.LabelX34.Location = New System.Drawing.Point(10, 5)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(700, 23)
        Me.LabelX34.Text = "Test page: the device stays in test mode while this page shows."
        'TabControl5
        Me.TabControl5.Location = New System.Drawing.Point(0, 30)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.Size = New System.Drawing.Size(730, 420)
        Me.TabControl5.Controls.Add(Me.TabControlPanel20)
        Me.TabControl5.Controls.Add(Me.TabControlPanel19)
        Me.TabControl5.Controls.Add(Me.TabControlPanel21)
        Me.TabControl5.Tabs.Add(Me.TabItem19)
        Me.TabControl5.Tabs.Add(Me.TabItem18)
        Me.TabControl5.Tabs.Add(Me.TabItem20)
        'TabControlPanel20
        Me.TabControlPanel20.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX62, Me.ButtonX17, Me.ButtonX40, Me.ButtonX18, Me.ButtonX41, Me.ButtonX19, Me.ButtonX42, Me.ButtonX20, Me.ButtonX43, Me.ButtonX35, Me.ButtonX44, Me.ButtonX37, Me.ButtonX45, Me.ButtonX38, Me.ButtonX46, Me.ButtonX39, Me.ButtonX47, Me.ButtonX15, Me.ButtonX48, Me.ButtonX16, Me.ButtonX49, Me.ButtonX13, Me.ButtonX50, Me.ButtonX14, Me.ButtonX51, Me.ButtonX11, Me.ButtonX52, Me.ButtonX12, Me.ButtonX53, Me.ButtonX9, Me.ButtonX54, Me.ButtonX36, Me.ButtonX55, Me.ButtonX56, Me.Dis_Surv_OP, Me.CB_poll})
        Me.TabControlPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel20.Name = "TabControlPanel20"
        Me.TabControlPanel20.TabItem = Me.TabItem19
        'LabelX62
        Me.LabelX62.Location = New System.Drawing.Point(10, 10)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(700, 23)
        Me.LabelX62.Text = "Choose the LCD to test."
        'ButtonX17
        Me.ButtonX17.Location = New System.Drawing.Point(10, 35)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX17.Text = "LCD 1"
        'ButtonX40
        Me.ButtonX40.Location = New System.Drawing.Point(98, 35)
        Me.ButtonX40.Name = "ButtonX40"
        Me.ButtonX40.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX40.Text = "LCD 2"
        'ButtonX18
        Me.ButtonX18.Location = New System.Drawing.Point(186, 35)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX18.Text = "LCD 3"
        'ButtonX41
        Me.ButtonX41.Location = New System.Drawing.Point(274, 35)
        Me.ButtonX41.Name = "ButtonX41"
        Me.ButtonX41.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX41.Text = "LCD 4"
        'ButtonX19
        Me.ButtonX19.Location = New System.Drawing.Point(362, 35)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX19.Text = "LCD 5"
        'ButtonX42
        Me.ButtonX42.Location = New System.Drawing.Point(450, 35)
        Me.ButtonX42.Name = "ButtonX42"
        Me.ButtonX42.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX42.Text = "LCD 6"
        'ButtonX20
        Me.ButtonX20.Location = New System.Drawing.Point(538, 35)
        Me.ButtonX20.Name = "ButtonX20"
        Me.ButtonX20.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX20.Text = "LCD 7"
        'ButtonX43
        Me.ButtonX43.Location = New System.Drawing.Point(626, 35)
        Me.ButtonX43.Name = "ButtonX43"
        Me.ButtonX43.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX43.Text = "LCD 8"
        'ButtonX35
        Me.ButtonX35.Location = New System.Drawing.Point(10, 71)
        Me.ButtonX35.Name = "ButtonX35"
        Me.ButtonX35.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX35.Text = "LCD 9"
        'ButtonX44
        Me.ButtonX44.Location = New System.Drawing.Point(98, 71)
        Me.ButtonX44.Name = "ButtonX44"
        Me.ButtonX44.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX44.Text = "LCD 10"
        'ButtonX37
        Me.ButtonX37.Location = New System.Drawing.Point(186, 71)
        Me.ButtonX37.Name = "ButtonX37"
        Me.ButtonX37.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX37.Text = "LCD 11"
        'ButtonX45
        Me.ButtonX45.Location = New System.Drawing.Point(274, 71)
        Me.ButtonX45.Name = "ButtonX45"
        Me.ButtonX45.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX45.Text = "LCD 12"
        'ButtonX38
        Me.ButtonX38.Location = New System.Drawing.Point(362, 71)
        Me.ButtonX38.Name = "ButtonX38"
        Me.ButtonX38.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX38.Text = "LCD 13"
        'ButtonX46
        Me.ButtonX46.Location = New System.Drawing.Point(450, 71)
        Me.ButtonX46.Name = "ButtonX46"
        Me.ButtonX46.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX46.Text = "LCD 14"
        'ButtonX39
        Me.ButtonX39.Location = New System.Drawing.Point(538, 71)
        Me.ButtonX39.Name = "ButtonX39"
        Me.ButtonX39.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX39.Text = "LCD 15"
        'ButtonX47
        Me.ButtonX47.Location = New System.Drawing.Point(626, 71)
        Me.ButtonX47.Name = "ButtonX47"
        Me.ButtonX47.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX47.Text = "LCD 16"
        'ButtonX15
        Me.ButtonX15.Location = New System.Drawing.Point(10, 107)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX15.Text = "LCD 17"
        'ButtonX48
        Me.ButtonX48.Location = New System.Drawing.Point(98, 107)
        Me.ButtonX48.Name = "ButtonX48"
        Me.ButtonX48.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX48.Text = "LCD 18"
        'ButtonX16
        Me.ButtonX16.Location = New System.Drawing.Point(186, 107)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX16.Text = "LCD 19"
        'ButtonX49
        Me.ButtonX49.Location = New System.Drawing.Point(274, 107)
        Me.ButtonX49.Name = "ButtonX49"
        Me.ButtonX49.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX49.Text = "LCD 20"
        'ButtonX13
        Me.ButtonX13.Location = New System.Drawing.Point(362, 107)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX13.Text = "LCD 21"
        'ButtonX50
        Me.ButtonX50.Location = New System.Drawing.Point(450, 107)
        Me.ButtonX50.Name = "ButtonX50"
        Me.ButtonX50.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX50.Text = "LCD 22"
        'ButtonX14
        Me.ButtonX14.Location = New System.Drawing.Point(538, 107)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX14.Text = "LCD 23"
        'ButtonX51
        Me.ButtonX51.Location = New System.Drawing.Point(626, 107)
        Me.ButtonX51.Name = "ButtonX51"
        Me.ButtonX51.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX51.Text = "LCD 24"
        'ButtonX11
        Me.ButtonX11.Location = New System.Drawing.Point(10, 143)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX11.Text = "LCD 25"
        'ButtonX52
        Me.ButtonX52.Location = New System.Drawing.Point(98, 143)
        Me.ButtonX52.Name = "ButtonX52"
        Me.ButtonX52.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX52.Text = "LCD 26"
        'ButtonX12
        Me.ButtonX12.Location = New System.Drawing.Point(186, 143)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX12.Text = "LCD 27"
        'ButtonX53
        Me.ButtonX53.Location = New System.Drawing.Point(274, 143)
        Me.ButtonX53.Name = "ButtonX53"
        Me.ButtonX53.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX53.Text = "LCD 28"
        'ButtonX9
        Me.ButtonX9.Location = New System.Drawing.Point(362, 143)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX9.Text = "LCD 29"
        'ButtonX54
        Me.ButtonX54.Location = New System.Drawing.Point(450, 143)
        Me.ButtonX54.Name = "ButtonX54"
        Me.ButtonX54.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX54.Text = "LCD 30"
        'ButtonX36
        Me.ButtonX36.Location = New System.Drawing.Point(538, 143)
        Me.ButtonX36.Name = "ButtonX36"
        Me.ButtonX36.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX36.Text = "LCD 31"
        'ButtonX55
        Me.ButtonX55.Location = New System.Drawing.Point(626, 143)
        Me.ButtonX55.Name = "ButtonX55"
        Me.ButtonX55.Size = New System.Drawing.Size(82, 30)
        Me.ButtonX55.Text = "LCD 32"
        'ButtonX56
        Me.ButtonX56.Location = New System.Drawing.Point(10, 185)
        Me.ButtonX56.Name = "ButtonX56"
        Me.ButtonX56.Size = New System.Drawing.Size(200, 30)
        Me.ButtonX56.Text = "All LCDs"
        'Dis_Surv_OP
        Me.Dis_Surv_OP.Location = New System.Drawing.Point(10, 225)
        Me.Dis_Surv_OP.Name = "Dis_Surv_OP"
        Me.Dis_Surv_OP.Size = New System.Drawing.Size(300, 24)
        Me.Dis_Surv_OP.Text = "Disable surveillance output"
        'CB_poll
        Me.CB_poll.Location = New System.Drawing.Point(10, 255)
        Me.CB_poll.Name = "CB_poll"
        Me.CB_poll.Size = New System.Drawing.Size(300, 24)
        Me.CB_poll.Text = "Poll the LCDs in turn"
        'TabItem19
        Me.TabItem19.AttachedControl = Me.TabControlPanel20
        Me.TabItem19.Name = "TabItem19"
        Me.TabItem19.Text = "LCD test"
        'TabControlPanel19
        Me.TabControlPanel19.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX63, Me.But_SWS_Hold, Me.ButtonX22, Me.AdvTree4})
        Me.TabControlPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel19.Name = "TabControlPanel19"
        Me.TabControlPanel19.TabItem = Me.TabItem18
        'LabelX63
        Me.LabelX63.Location = New System.Drawing.Point(10, 10)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(400, 23)
        Me.LabelX63.Text = "Press each switch on the unit; its row shows the result."
        'But_SWS_Hold
        Me.But_SWS_Hold.Location = New System.Drawing.Point(420, 8)
        Me.But_SWS_Hold.Name = "But_SWS_Hold"
        Me.But_SWS_Hold.Size = New System.Drawing.Size(140, 26)
        Me.But_SWS_Hold.Text = "Hold results"
        Me.But_SWS_Hold.AutoCheckOnClick = True
        'ButtonX22
        Me.ButtonX22.Location = New System.Drawing.Point(570, 8)
        Me.ButtonX22.Name = "ButtonX22"
        Me.ButtonX22.Size = New System.Drawing.Size(140, 26)
        Me.ButtonX22.Text = "LCD test off"
        'AdvTree4
        Me.AdvTree4.Location = New System.Drawing.Point(10, 40)
        Me.AdvTree4.Name = "AdvTree4"
        Me.AdvTree4.Size = New System.Drawing.Size(700, 350)
        Me.AdvTree4.Columns.Add(Me.ColumnHeader17)
        Me.AdvTree4.Columns.Add(Me.ColumnHeader23)
        Me.AdvTree4.Columns.Add(Me.ColumnHeader24)
        Me.AdvTree4.Columns.Add(Me.ColumnHeader25)
        'ColumnHeader17
        Me.ColumnHeader17.Name = "ColumnHeader17"
        Me.ColumnHeader17.Text = "Switch"
        Me.ColumnHeader17.Width.Absolute = 200
        'ColumnHeader23
        Me.ColumnHeader23.Name = "ColumnHeader23"
        Me.ColumnHeader23.Text = "State"
        Me.ColumnHeader23.Width.Absolute = 160
        'ColumnHeader24
        Me.ColumnHeader24.Name = "ColumnHeader24"
        Me.ColumnHeader24.Text = "Action"
        Me.ColumnHeader24.Width.Absolute = 160
        'ColumnHeader25
        Me.ColumnHeader25.Name = "ColumnHeader25"
        Me.ColumnHeader25.Text = "Result"
        Me.ColumnHeader25.Width.Absolute = 120
        'TabItem18
        Me.TabItem18.AttachedControl = Me.TabControlPanel19
        Me.TabItem18.Name = "TabItem18"
        Me.TabItem18.Text = "Switch test"
        'TabControlPanel21
        Me.TabControlPanel21.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelX66, Me.cmb_port, Me.ButtonX21, Me.LabelX67, Me.RS485result, Me.RS485_CFLT, Me.ShapeContainer1, Me.transmissionFaultLEDLabel, Me.systemFaultLEDLabel, Me.rxPacketsOKLabel, Me.rxPacketsOK, Me.rxPacketErrorsLabel, Me.rxPacketErrors, Me.rxPacketTimeoutsLabel, Me.rxPacketTimeouts, Me.RS485_TB})
        Me.TabControlPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel21.Name = "TabControlPanel21"
        Me.TabControlPanel21.TabItem = Me.TabItem20
        'LabelX66
        Me.LabelX66.Location = New System.Drawing.Point(10, 10)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(110, 23)
        Me.LabelX66.Text = "Port:"
        'cmb_port
        Me.cmb_port.Location = New System.Drawing.Point(120, 10)
        Me.cmb_port.Name = "cmb_port"
        Me.cmb_port.Size = New System.Drawing.Size(200, 21)
        Me.cmb_port.Text = "SELECT COMMS PORT"
        'ButtonX21
        Me.ButtonX21.Location = New System.Drawing.Point(330, 8)
        Me.ButtonX21.Name = "ButtonX21"
        Me.ButtonX21.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX21.Text = "Scan ports"
        'LabelX67
        Me.LabelX67.Location = New System.Drawing.Point(10, 45)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(110, 23)
        Me.LabelX67.Text = "Result:"
        'RS485result
        Me.RS485result.Location = New System.Drawing.Point(120, 45)
        Me.RS485result.Name = "RS485result"
        Me.RS485result.Size = New System.Drawing.Size(200, 23)
        Me.RS485result.Text = "---"
        'RS485_CFLT
        Me.RS485_CFLT.Location = New System.Drawing.Point(10, 75)
        Me.RS485_CFLT.Name = "RS485_CFLT"
        Me.RS485_CFLT.Size = New System.Drawing.Size(300, 24)
        Me.RS485_CFLT.Text = "Report a fault in the replies"
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(480, 40)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(30, 60)
        'transmissionFaultLED
        Me.transmissionFaultLED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.transmissionFaultLED.Location = New System.Drawing.Point(5, 5)
        Me.transmissionFaultLED.Name = "transmissionFaultLED"
        Me.transmissionFaultLED.Parent = Me.ShapeContainer1
        Me.transmissionFaultLED.Size = New System.Drawing.Size(20, 20)
        'systemFaultLED
        Me.systemFaultLED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.systemFaultLED.Location = New System.Drawing.Point(5, 35)
        Me.systemFaultLED.Name = "systemFaultLED"
        Me.systemFaultLED.Parent = Me.ShapeContainer1
        Me.systemFaultLED.Size = New System.Drawing.Size(20, 20)
        'transmissionFaultLEDLabel
        Me.transmissionFaultLEDLabel.Location = New System.Drawing.Point(515, 42)
        Me.transmissionFaultLEDLabel.Name = "transmissionFaultLEDLabel"
        Me.transmissionFaultLEDLabel.Size = New System.Drawing.Size(200, 23)
        Me.transmissionFaultLEDLabel.Text = "Transmission fault"
        'systemFaultLEDLabel
        Me.systemFaultLEDLabel.Location = New System.Drawing.Point(515, 72)
        Me.systemFaultLEDLabel.Name = "systemFaultLEDLabel"
        Me.systemFaultLEDLabel.Size = New System.Drawing.Size(200, 23)
        Me.systemFaultLEDLabel.Text = "System fault"
        'rxPacketsOKLabel
        Me.rxPacketsOKLabel.Location = New System.Drawing.Point(10, 110)
        Me.rxPacketsOKLabel.Name = "rxPacketsOKLabel"
        Me.rxPacketsOKLabel.Size = New System.Drawing.Size(110, 23)
        Me.rxPacketsOKLabel.Text = "Packets OK:"
        'rxPacketsOK
        Me.rxPacketsOK.Location = New System.Drawing.Point(120, 110)
        Me.rxPacketsOK.Name = "rxPacketsOK"
        Me.rxPacketsOK.Size = New System.Drawing.Size(80, 23)
        Me.rxPacketsOK.Text = "0"
        'rxPacketErrorsLabel
        Me.rxPacketErrorsLabel.Location = New System.Drawing.Point(10, 135)
        Me.rxPacketErrorsLabel.Name = "rxPacketErrorsLabel"
        Me.rxPacketErrorsLabel.Size = New System.Drawing.Size(110, 23)
        Me.rxPacketErrorsLabel.Text = "Packet errors:"
        'rxPacketErrors
        Me.rxPacketErrors.Location = New System.Drawing.Point(120, 135)
        Me.rxPacketErrors.Name = "rxPacketErrors"
        Me.rxPacketErrors.Size = New System.Drawing.Size(80, 23)
        Me.rxPacketErrors.Text = "0"
        'rxPacketTimeoutsLabel
        Me.rxPacketTimeoutsLabel.Location = New System.Drawing.Point(10, 160)
        Me.rxPacketTimeoutsLabel.Name = "rxPacketTimeoutsLabel"
        Me.rxPacketTimeoutsLabel.Size = New System.Drawing.Size(110, 23)
        Me.rxPacketTimeoutsLabel.Text = "Timeouts:"
        'rxPacketTimeouts
        Me.rxPacketTimeouts.Location = New System.Drawing.Point(120, 160)
        Me.rxPacketTimeouts.Name = "rxPacketTimeouts"
        Me.rxPacketTimeouts.Size = New System.Drawing.Size(80, 23)
        Me.rxPacketTimeouts.Text = "0"
        'RS485_TB
        Me.RS485_TB.Location = New System.Drawing.Point(10, 190)
        Me.RS485_TB.Name = "RS485_TB"
        Me.RS485_TB.Size = New System.Drawing.Size(700, 200)
        Me.RS485_TB.Multiline = True
        Me.RS485_TB.ReadOnly = True
        Me.RS485_TB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        'TabItem20
        Me.TabItem20.AttachedControl = Me.TabControlPanel21
        Me.TabItem20.Name = "TabItem20"
        Me.TabItem20.Text = "RS485 test"
        'TabItem16
        Me.TabItem16.AttachedControl = Me.TabControlPanel17
        Me.TabItem16.Name = "TabItem16"
        Me.TabItem16.Text = "Test page"
        Me.TabItem16.Visible = False
        'PanelEx2
        Me.PanelEx2.Controls.AddRange(New System.Windows.Forms.Control() {Me.BubbleBar2})
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx2.Size = New System.Drawing.Size(730, 40)
        'BubbleBar2
        Me.BubbleBar2.Name = "BubbleBar2"
        Me.BubbleBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BubbleBar2.SelectedTab = Me.BubbleBarTab2
        Me.BubbleBar2.Tabs.Add(Me.BubbleBarTab2)
        Me.BubbleBar2.TabsVisible = False
        'BubbleBarTab2
        Me.BubbleBarTab2.Buttons.AddRange(New DevComponents.DotNetBar.BubbleButton() {Me.BubbleButton6, Me.BubbleButton7, Me.BubbleButton8, Me.BubbleButton9, Me.BubbleButton10, Me.BubbleButton11, Me.BubbleButton12, Me.BubbleButton13, Me.BubbleButton14, Me.BubbleButton1})
        Me.BubbleBarTab2.Name = "BubbleBarTab2"
        Me.BubbleBarTab2.Text = "Pages"
        'BubbleButton6
        Me.BubbleButton6.Name = "BubbleButton6"
        Me.BubbleButton6.Text = "Information"
        'BubbleButton7
        Me.BubbleButton7.Name = "BubbleButton7"
        Me.BubbleButton7.Text = "Hardware"
        'BubbleButton8
        Me.BubbleButton8.Name = "BubbleButton8"
        Me.BubbleButton8.Text = "Names"
        'BubbleButton9
        Me.BubbleButton9.Name = "BubbleButton9"
        Me.BubbleButton9.Text = "Auxiliary"
        'BubbleButton10
        Me.BubbleButton10.Name = "BubbleButton10"
        Me.BubbleButton10.Text = "ACO"
        'BubbleButton11
        Me.BubbleButton11.Name = "BubbleButton11"
        Me.BubbleButton11.Text = "Volume"
        'BubbleButton12
        Me.BubbleButton12.Name = "BubbleButton12"
        Me.BubbleButton12.Text = "Groups"
        'BubbleButton13
        Me.BubbleButton13.Name = "BubbleButton13"
        Me.BubbleButton13.Text = "Function keys"
        'BubbleButton14
        Me.BubbleButton14.Name = "BubbleButton14"
        Me.BubbleButton14.Text = "Live view"
        'BubbleButton1
        Me.BubbleButton1.Name = "BubbleButton1"
        Me.BubbleButton1.Text = "Test page"
        'tmr_cmdincdec
        Me.tmr_cmdincdec.Interval = 500
        'RS485_comms
        Me.RS485_comms.BaudRate = 9600
        Me.RS485_comms.DataBits = 8
        Me.RS485_comms.Parity = System.IO.Ports.Parity.None
        Me.RS485_comms.ReadTimeout = 500
        Me.RS485_comms.StopBits = System.IO.Ports.StopBits.One
        Me.RS485_comms.WriteTimeout = 500
        'RS485timeout
        Me.RS485timeout.Interval = 5000
        'tmrRS485
        Me.tmrRS485.Enabled = True
        Me.tmrRS485.Interval = 10
        'Testpoll
        Me.Testpoll.Interval = 1000
        'ACOmesstimer
        Me.ACOmesstimer.Interval = 5000
        'mdi_Config
        Me.ClientSize = New System.Drawing.Size(730, 515)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.PanelEx2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "mdi_Config"
        Me.Text = "Configuration"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ColorPickerDropDown1 As DevComponents.DotNetBar.ColorPickerDropDown
    Friend WithEvents MonthCalendarItem1 As DevComponents.Editors.DateTimeAdv.MonthCalendarItem
    Friend WithEvents MonthCalendarItem3 As DevComponents.Editors.DateTimeAdv.MonthCalendarItem
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem8 As DevComponents.DotNetBar.TabItem
    Private WithEvents bBack As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bForward As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bStop As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bRefresh As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bSearch As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bHome As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bAddress As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents SideBar2 As DevComponents.DotNetBar.SideBar
    Friend WithEvents SideBarPanelItem1 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControl4 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel22 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CBX_parity As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Friend WithEvents CheckBoxX7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents IntIp_type As DevComponents.Editors.IntegerInput
    Friend WithEvents Label45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents IntIp_MAXBVR As DevComponents.Editors.IntegerInput
    Friend WithEvents cmdinc_PR As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIPnumD2M As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIPnumBVR20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIPchannel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents IntIp_ID As DevComponents.Editors.IntegerInput
    Friend WithEvents cmddec_PR As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CBX_baudrate As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents TabItem21 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel24 As DevComponents.DotNetBar.TabControlPanel
End Class
