Imports Innovasys.Windows.Forms.DynamicHelp
Imports System.Xml.Serialization
Imports System.Threading
Imports System.Resources
Imports System.Math
Imports System.Deployment
Imports System.ComponentModel
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements IDynamicHelpContext

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields belong to the Windows Forms designer. Renaming or deleting one by hand breaks
    ''' every Handles clause that names it, so rename through the designer or change the handlers at
    ''' the same time. Each field is WithEvents, so assigning a new control to it moves the
    ''' Handles-bound handlers from the old object to the new one, and the old control stops raising
    ''' events into this form.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadWriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadAllDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteAllDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenHelpFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Setting ToolStripProgressBar.Value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException, so clamp computed progress first. For example, with Maximum
    ''' 100, 37 of 40 steps done gives 37 * 100 \ 40 = 92.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' Buttons and labels here mostly come in sets of two Buttons then two Labels sharing the same
    ''' numbers, such as Button17, Button18, Label17, Label18. The sets are not declared in numeric
    ''' order, so declaration order says nothing about numbering.
    ''' </summary>
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' In this block the numbers do not line up: Button1 and Button6 sit beside Label5 and Label6,
    ''' and Button5 and Button4 beside Label2. A label's name can therefore not be built from the
    ''' number of the button next to it.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring these DotNetBar items WithEvents only lets Handles clauses bind to them; it
    ''' creates no item. Each field stays Nothing until an object is assigned, and only from then on
    ''' do its events reach this form.
    ''' </summary>
    Friend WithEvents ButtonItem101 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem103 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem109 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer12 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem102 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer13 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem

#Region "Dynamic Help Implementation"
    ''' <summary>
    ''' Public interface-typed field that starts as Nothing and can be replaced by any caller, so
    ''' every use needs a Nothing check first.
    ''' </summary>
    Public mHost As IDynamicHelpHost

#End Region

#Region "Global Parameters"

    ' password protection values
    Public SYSPASSWORD As String
    ''' <summary>
    ''' SYSUNLOCKED and TESTUNLOCKED start False on each new instance of the form, so it begins
    ''' locked until code sets them.
    ''' </summary>
    Public SYSUNLOCKED As Boolean
    Public TESTUNLOCKED As Boolean
    ''' <summary>
    ''' A String field starts as Nothing rather than an empty string, so String.IsNullOrEmpty is the
    ''' test that covers both unset and blank.
    ''' </summary>
    Public SYSADMIN As String
    ''' <summary>
    ''' Byte holds 0 to 255 and starts at 0; with Visual Basic's default overflow checking, storing
    ''' 256 or -1 here throws OverflowException.
    ''' </summary>
    Public SYSLVL As Byte
    ''Variables below should be included in project settings file...
    Const AppVers As String = "1.0.0.0"  ' for testing
    ''' <summary>
    ''' Dim at class level declares a Private field. A FormWindowState field defaults to its zero
    ''' member, Normal, until assigned.
    ''' </summary>
    Dim bootwindowsize As FormWindowState
    ''' <summary>
    ''' Each Byte counter from here down is limited to 0 to 255. For example, adding 1 to a value of
    ''' 255 and storing the result back throws OverflowException instead of wrapping to 0, so any
    ''' count that could pass 255 needs a wider type.
    ''' </summary>
    Dim Zonestr As Byte
    Dim Inputstr As Byte
    Dim DVAstr As Byte
    Dim Faultstr As Byte
    Dim AUXnum As Byte
    Dim ACOnum As Byte
    Dim ZACOnum As Byte
    Dim VOLnum As Byte
    Dim ZVOLnum As Byte
    Dim Groupnum As Byte
    Dim ADC_RA3_H As Byte
    Dim ADC_RA3_L As Byte
    Dim PWMcnt As Byte
    ''' <summary>
    ''' Unlike the Dim fields around it, this Byte is Public, so code outside the form can read and
    ''' change it directly.
    ''' </summary>
    Public LCDcount As Byte
    ''' <summary>
    ''' A Boolean field starts False on each new form instance until code sets it.
    ''' </summary>
    Dim TestMode As Boolean
    ''' <summary>
    ''' Both strings are Nothing until assigned, so concatenating them gives an empty piece but
    ''' calling a method on them throws NullReferenceException.
    ''' </summary>
    Dim FWversion As String
    Dim CurrentFilename As String

    Dim Theme As String
    ''' <summary>
    ''' Color is a structure, so this field defaults to Color.Empty, whose IsEmpty is True. That is
    ''' not the same as black, so a check for "unset" must use IsEmpty.
    ''' </summary>
    Dim Theme_color As Color
    ''' <summary>
    ''' Both checksum fields start at 0, so on a fresh instance they compare equal until one of them
    ''' is assigned.
    ''' </summary>
    Dim SYSCHECKSUM As Integer
    Dim SYSCHECKSUM_SAVE As Integer
    ''' <summary>
    ''' Holds a reference to one ButtonX and stays Nothing until set, so reading its properties
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private clickedBtn As DevComponents.DotNetBar.ButtonX
    Private butname As String
    ''' <summary>
    ''' As a Public Byte this limit can be set by other code but never above 255, which caps any
    ''' count checked against it.
    ''' </summary>
    Public MaxZoneNum As Byte


    ' arrays for communicating

    ' array for alert balloon
    Dim m_AlertOnLoad As DevComponents.DotNetBar.Balloon
    Dim MicSystem As String
    Dim myculture As String
    ''' <summary>
    ''' An array declared without a size is Nothing, not empty. Reading Length or an index before
    ''' New or ReDim throws NullReferenceException, and a ReDim without Preserve drops the ButtonX
    ''' references already stored.
    ''' </summary>
    Dim cmdbuttons() As DevComponents.DotNetBar.ButtonX

    ' array for tooltip balloon
#End Region

#Region "Backcolors"
    ''' <summary>
    ''' Defaults to Color.Empty like Theme_color, so it carries no colour until assigned, and
    ''' IsEmpty tells whether it has been set.
    ''' </summary>
    Private Current_color As Color
#End Region
End Class
