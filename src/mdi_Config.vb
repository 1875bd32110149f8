Imports System.Math
Imports System.IO
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.Threading
Imports System
Imports System.IO.Ports
Imports DevComponents.DotNetBar.Controls
Imports System.Deployment.Application
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the non-visual components the designer creates. The standard designer Dispose
    ''' disposes whatever is held here along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Interface reference that stays Nothing until code assigns a help host. Any member call
    ''' through it before then throws NullReferenceException.
    ''' </summary>
    Private mHost As Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpHost
    ''' <summary>
    ''' Public fields on a form belong to one form instance. VB's default instance
    ''' (mdi_Config.SYSPASSWORD) and a form made with New each hold their own copy, so every reader
    ''' and writer must use the same instance. Starts as Nothing.
    ''' </summary>
    Public SYSPASSWORD As String
    ''' <summary>
    ''' Defaults to False until code sets it. It follows the same per-instance rule described for
    ''' SYSPASSWORD.
    ''' </summary>
    Public SYSUNLOCKED As Boolean
    ''' <summary>
    ''' Starts as Nothing. In VB, Nothing = "" is True with the = operator, but calling a String
    ''' member such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Public SYSADMIN As String
    ''' <summary>
    ''' Holds 0 to 255 and starts at 0. Storing a value outside that range, such as SYSLVL + 1 when
    ''' it is 255, throws OverflowException while integer overflow checking is on, which is the VB
    ''' project default.
    ''' </summary>
    Public SYSLVL As Byte

    ''' <summary>
    ''' A Private Const is a literal fixed at compile time. It does not follow the assembly's
    ''' version attributes or ApplicationDeployment.CurrentVersion, so its text changes only when
    ''' this line is edited.
    ''' </summary>
    Private Const AppVers As String = "1.0.0.0"



    ''' <summary>
    ''' Despite the "str" suffix, these four are Byte fields that hold whole numbers 0 to 255, not
    ''' text.
    ''' </summary>
    Dim Zonestr As Byte
    Dim Inputstr As Byte
    Dim DVAstr As Byte
    Dim Faultstr As Byte

    ''' <summary>
    ''' A class-level Dim is Private. Each of these Byte fields starts at 0 and is limited to 0 to
    ''' 255. Stepping past 255 or below 0 and storing the result back throws OverflowException under
    ''' default checking instead of wrapping, so any up/down stepping has to clamp before the store.
    ''' </summary>
    Dim AUXnum As Byte
    Dim ACOnum As Byte
    Dim ZACOnum As Byte
    Dim VOLnum As Byte
    Dim ZVOLnum As Byte
    Dim Groupnum As Byte
    Dim Inputnum As Byte
    Dim DVAnum As Byte
    ''' <summary>
    ''' These are two independent Bytes. Code that joins them as high and low halves must widen
    ''' first, as CInt(ADC_RA3_H) &lt;&lt; 8 Or ADC_RA3_L: values 3 and 232 give 768 + 232 = 1000.
    ''' Shifting the Byte itself by 8 leaves it unchanged, because VB masks a Byte shift count to
    ''' its low three bits.
    ''' </summary>
    Dim ADC_RA3_H As Byte
    Dim ADC_RA3_L As Byte
    ''' <summary>
    ''' Same 0 to 255 limit as the fields above: a count that reaches 255 and is incremented again
    ''' throws rather than returning to 0.
    ''' </summary>
    Dim PWMcnt As Byte
    Dim BVRADR_ACO As Byte

    ''' <summary>
    ''' Starts as Nothing, with the same Nothing-versus-"" behaviour noted for SYSADMIN.
    ''' </summary>
    Dim FWversion As String

    ''' <summary>
    ''' Nothing until a name is stored. System.IO.Path methods such as GetFileName and GetExtension
    ''' return Nothing for a Nothing argument rather than throwing.
    ''' </summary>
    Dim CurrentFilename As String

    Dim Theme As String
    ''' <summary>
    ''' Color is a structure, so this starts as Color.Empty. Its IsEmpty is True, and it is not
    ''' equal to any named color, Black and Transparent included, so IsEmpty is the test for "not
    ''' yet set".
    ''' </summary>
    Dim Theme_color As Color

    ''' <summary>
    ''' Both Integers start at 0, so an equality test between them is True on a fresh form before
    ''' either is assigned.
    ''' </summary>
    Dim SYSCHECKSUM As Integer
    Dim SYSCHECKSUM_SAVE As Integer


    ''' <summary>
    ''' Holds a reference, not a copy. Property changes made through it appear on the button itself,
    ''' and it keeps pointing at that button until it is reassigned.
    ''' </summary>
    Dim clickedBtn As ButtonX
    Dim butname As String

    ''' <summary>
    ''' Strings are immutable, so each append with &amp; builds a new string and copies the existing
    ''' text. Repeated appends over a long exchange grow in cost with the length already held.
    ''' </summary>
    Dim string485 As String
    ''' <summary>
    ''' SerialPort decodes received text with its Encoding, which is ASCII by default. Any received
    ''' byte above 127 therefore arrives in a string as "?" (63). Byte-exact frames need the
    ''' byte-array Read rather than string reads.
    ''' </summary>
    Dim rxbuf As String
    ''' <summary>
    ''' False on a fresh form. As a field rather than a local, it keeps whatever value was last set
    ''' across events until code resets it.
    ''' </summary>
    Dim hdrfnd As Boolean
    ''' <summary>
    ''' Under default checking, stepping past 255 throws OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim RS485counter As Byte


    ''' <summary>
    ''' Nothing until a balloon is assigned. Calling Show or Close through it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim m_AlertOnLoad As Balloon

    Dim MicSystem As String
    ''' <summary>
    ''' Starts as Nothing. Passing Nothing to New CultureInfo(String) throws ArgumentNullException.
    ''' </summary>
    Dim myculture As String


    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until ReDim or assignment, and For Each or
    ''' UBound on it then throws. ReDim without Preserve discards existing elements. ReDim
    ''' cmdbuttons(9) gives 10 slots, indexes 0 to 9.
    ''' </summary>
    Dim cmdbuttons() As ButtonX

    ''' <summary>
    ''' Point is a structure held directly in the field, so SuperPos.X = 10 changes the field in
    ''' place. The same assignment through a property that returns a Point changes only a copy.
    ''' Starts at (0, 0).
    ''' </summary>
    Dim SuperPos As Point

    ''' <summary>
    ''' WithEvents fields are wrapped in properties, and Handles clauses attach to whatever object
    ''' is assigned. Replacing one of these controls in code moves its handlers to the new object
    ''' and detaches them from the old one.
    ''' </summary>
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_SRC As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_SRCname As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_SRC As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Paired with LV_Grp_Off. A ListViewItem that already belongs to one list throws
    ''' ArgumentException when added to another, so moving an item between the two means removing it
    ''' from its current list first.
    ''' </summary>
    Friend WithEvents LV_Grp As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmddec_GRP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LV_Grp_Off As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdinc_GRP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lbl_grpnum As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly. Tick is not raised while the UI thread is busy, and a long-running handler freezes
    ''' the form until it returns.
    ''' </summary>
    Friend WithEvents tmr_cmdincdec As System.Windows.Forms.Timer
    Friend WithEvents BubbleBar2 As DevComponents.DotNetBar.BubbleBar
    Friend WithEvents BubbleBarTab2 As DevComponents.DotNetBar.BubbleBarTab
    Friend WithEvents BubbleButton6 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton7 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton8 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton9 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton10 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton11 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton12 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton13 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BubbleButton14 As DevComponents.DotNetBar.BubbleButton
    ''' <summary>
    ''' Declared in the order 1, 3, 2. An ImageIndex is a position in the Images collection, so
    ''' inserting or removing an image shifts the index of every image after it for each control
    ''' that uses that list.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel17 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem16 As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' SuperTooltip is an extender component: tooltip content is attached per control through this
    ''' component rather than set on each control.
    ''' </summary>
    Friend WithEvents BVR_flt_Super As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents TabControlPanel19 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem18 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents But_SWS_Hold As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' The AdvTree columns use DevComponents.AdvTree.ColumnHeader, a different type from the
    ''' System.Windows.Forms.ColumnHeader used by the list views. For that reason, both are written
    ''' fully qualified.
    ''' </summary>
    Friend WithEvents AdvTree4 As DevComponents.AdvTree.AdvTree
    Friend WithEvents ColumnHeader17 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader23 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader24 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader25 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector4 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle4 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents TabControlPanel21 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem20 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX74 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX76 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' If this supplies SerialPort.PortName, that property can change only while the port is
    ''' closed. Setting it on an open port throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents cmb_port As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RS485result As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, not the UI thread. A handler must go
    ''' through Invoke or BeginInvoke to touch controls. ReadTimeout defaults to infinite, so a
    ''' blocking Read with no incoming data waits forever unless a timeout is set. Open throws
    ''' UnauthorizedAccessException if the port is already in use. Write on a closed port throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents RS485_comms As System.IO.Ports.SerialPort
    ''' <summary>
    ''' Same threading rules as tmr_cmdincdec: Tick runs on the UI thread and is held back while
    ''' that thread is blocked, for example in a serial Read.
    ''' </summary>
    Friend WithEvents RS485timeout As System.Windows.Forms.Timer
    ''' <summary>
    ''' MaxLength limits only typed input. Text set or appended in code keeps growing until it is
    ''' cleared.
    ''' </summary>
    Friend WithEvents RS485_TB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Interval is in milliseconds and must be at least 1; assigning 0 or less throws
    ''' ArgumentOutOfRangeException. Stop prevents further Ticks, but a handler already running
    ''' finishes.
    ''' </summary>
    Friend WithEvents tmrRS485 As System.Windows.Forms.Timer
    Friend WithEvents CB_poll As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' This is a separate timer from tmrRS485. When both run, their Tick handlers never overlap,
    ''' because both are queued on the one UI thread.
    ''' </summary>
    Friend WithEvents Testpoll As System.Windows.Forms.Timer
    Friend WithEvents RS485_CFLT As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Dis_Surv_OP As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX18 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TabControl6 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel25 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem24 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX23 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX30 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX29 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX28 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX27 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX26 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX25 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX24 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX31 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ElementStyle5 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle7 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle6 As DevComponents.DotNetBar.ElementStyle
    ''' <summary>
    ''' ButtonItem is a DotNetBar item, not a Control. It does not appear in any Controls collection
    ''' and is reached through its container's Items or through this field. These five are declared
    ''' F5 first.
    ''' </summary>
    Friend WithEvents F5_CHLMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F1_CHLMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F2_CHLMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F3_CHLMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F4_CHLMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControlPanel26 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem25 As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' The item-ownership rule from LV_Grp applies here too: an item leaves LV_Chl_On before it can
    ''' join LV_Chl_Off, and likewise for LV_fgrp_On and LV_fgrp_Off.
    ''' </summary>
    Friend WithEvents LV_Chl_On As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LV_Chl_Off As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckBoxX19 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmddec_CHL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX82 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdinc_CHL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX87 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX81 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX88 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel27 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem26 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LV_fgrp_On As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LV_fgrp_Off As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents F1_GRPMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F2_GRPMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F3_GRPMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F4_GRPMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents F5_GRPMODE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdPrintFuncKeys As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdinc_lbnum As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX86 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmddec_lbnum As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControl7 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel28 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem27 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel29 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX91 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The numeric suffixes run 27 down to 20, then 52 to 65, then 36 to 51. Code that finds these
    ''' check boxes by building names from a counter has to follow the suffixes actually used,
    ''' because Controls.Find returns an empty array for a name it does not find.
    ''' </summary>
    Friend WithEvents CheckBoxX27 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX26 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX25 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX24 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX23 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX22 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX21 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX20 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX52 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX53 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX54 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX55 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX56 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX57 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX58 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX59 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX60 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX61 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX62 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX63 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX64 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX65 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX36 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX37 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX38 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX39 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX40 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX41 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX42 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX43 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX44 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX45 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX46 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX47 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX48 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX49 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX50 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX51 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX100 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Declared 79 before 78. Field declaration order has no effect on tab order or layout, which
    ''' come from each control's properties.
    ''' </summary>
    Friend WithEvents CheckBoxX79 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX78 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
