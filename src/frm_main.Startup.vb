' Sets up the main ribbon window: the constructor applies the saved culture before the controls
' are built, and the Load handler restores window placement, dock layout, help paths, language
' menu state and user folders, then starts the USB layer with the read and write buttons disabled.
' Class-level byte buffers and lookup tables declared here are shared state for the rest of the
' form. QueryContext is called back by the dynamic help component and builds help keywords from
' whichever docked configuration tab and ribbon tab are active.
Imports System.Configuration
Imports System.Net.Sockets
Imports System.Globalization
Imports System.Text
Imports System.Resources
Imports System.Math
Imports System.Threading
Imports DevComponents.DotNetBar
Imports Microsoft.Win32
Imports DevComponents.DotNetBar.Rendering
Imports System.IO
Imports System.IO.Ports
Imports System.IO.StringReader
Imports System.IO.StringWriter
Imports Innovasys.Windows.Forms.DynamicHelp
Imports System.Deployment.Application
Partial Public Class frm_main
  Inherits DevComponents.DotNetBar.Office2007RibbonForm
  Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext

    Dim mResourcePath As String = Application.StartupPath & "\Resources\"
  ''' <summary>
  ''' Launches Install.exe from the "USB driver files" folder under the application folder only if
  ''' that file exists, and returns without waiting for it to finish.
  ''' </summary>
  Public Sub instdriver()
    Dim driverpath As String
    driverpath = Application.StartupPath
    driverpath = driverpath + "\USB driver files\"
    If System.IO.File.Exists(driverpath + "Install.exe") Then
      Process.Start(driverpath + "Install.exe")
    End If

  End Sub
  Public Function OSVersion() As String
    Return Environment.OSVersion.ToString
  End Function
#Region "Class Level Declarations"
  ''' <summary>
  ''' Localized strings are looked up by key through this manager, for example "Z_Disconnectedstr"
  ''' in the Load handler; the culture set in the constructor decides which translation is returned.
  ''' </summary>
  Public MyRS As ResourceManager = New ResourceManager("DALMELIA.WinFormStrings", GetType(frm_main).Assembly)
  ''' <summary>
  ''' VB array bounds are upper indices, so each (128) array holds 129 bytes (0 to 128), LS_faults
  ''' holds 17 and SWS_status holds 24.
  ''' </summary>
  Public RT_routes(128) As Byte
  Public BVR_faults(128) As Byte
  Public BVR_comms(128) As Byte
  Public LS_faults(16) As Byte
  Public SWS_status(23) As Byte
  Public SEND_BUF(256) As Byte
  Public RECEIVE_BUF(256) As Byte
  ''' <summary>
  ''' The header buffer is 5155 bytes, 34 more than the 5121-byte write and temp buffers.
  ''' </summary>
  Public SYSCONFIG_wrt(5120) As Byte
  Public SYSCONFIG_tmp(5120) As Byte
  Public SYSCONFIG_hdr(5154) As Byte
  ''' <summary>
  ''' Display text for the serial settings, picked by position; index 3 gives "9600" and index 7
  ''' gives "115200".
  ''' </summary>
  Public BRtab() As Object = {"1200", "2400", "4800", "9600", _
                              "19200", "38400", "57600", "115200"}

    Public PARtab() As Object = {"None", "Odd", "Even"}
    Public PRtab() As Object = {"1 Secs", "500 mSec", "250 mSecs", "100 mSecs", _
                                "50 mSecs", "< 50 mSecs"}
    ''' <summary>
    ''' 48 display strings, from "2" at index 0 down to "0.041" at index 47; callers pick one by
    ''' position.
    ''' </summary>
    Public POLLtmr() As Object = {"2", "1.95", "1.91", "1.87", _
                                  "1.83", "1.78", "1.74", "1.70", _
                                  "1.66", "1.62", "1.58", "1.53", _
                                  "1.49", "1.45", "1.41", "1.37", _
                                  "1.33", "1.28", "1.24", "1.20", _
                                  "1.16", "1.12", "1.08", "1.04", _
                                  "1", "0.956", "0.915", "0.873", _
                                  "0.832", "0.790", "0.748", "0.707", _
                                  "0.665", "0.624", "0.582", "0.541", _
                                  "0.500", "0.458", "0.416", "0.375", _
                                  "0.333", "0.291", "0.250", "0.208", _
                                   "0.166", "0.125", "0.083", "0.041"}


    Dim SuperInfo As New DevComponents.DotNetBar.SuperTooltipInfo
    Dim Custom_SuperTT As New DevComponents.DotNetBar.SuperTooltip
    Dim BallInfo As New DevComponents.DotNetBar.BalloonTip
    Dim SuperPos As New System.Drawing.Point
    Dim m_ColorSelected As Boolean = False
#End Region

#Region "DynamicHelp Support"
  ' Hold onto a reference to the DynamicHelp Host
  ' We must implement this interface method so that DynamicHelp can supply 
  ' its host reference. We don't actually have to save a reference to it but 
  ' it is often useful to have
  Public Sub Initialize(ByVal Host As Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpHost) Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext.Initialize
    mHost = Host
  End Sub

  ' This method is called by Dynamic Help to find out what keywords and attributes 
  ' are appropriate to the control (and not any of its ancestors) that currently has focus
  Public Sub QueryContext(ByVal Keywords As Innovasys.Windows.Forms.DynamicHelp.KeywordCollection, ByVal Attributes As Innovasys.Windows.Forms.DynamicHelp.AttributeValueCollection) Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext.QueryContext
    ' Any runtime error, such as the docked control not being an mdi_Config, jumps to Bailout, so
    ' the keywords gathered before the error are kept and no exception reaches the help component.
    On Error GoTo Bailout
    ' Firstly, make sure we clear out keywords collection
    Dim Bar As DevComponents.DotNetBar.Bar
    Dim TestForm As mdi_Config
    With Keywords
      .Clear()
      .Add("How Do I")
      For Each Bar In DotNetBarManager1.Bars
        ' Bar1 and Bar2 are skipped; only other bars with a selected dock tab contribute.
        If Bar.Name <> "Bar2" And Bar.Name <> "Bar1" Then
          If Bar.SelectedDockTab > -1 Then
            ' Only dock items tagged 1 are treated as configuration forms; the start page is
            ' tagged 0 in display_start_page, so it adds no tab keywords.
            If Bar.SelectedDockContainerItem.Tag = 1 Then
              TestForm = Bar.SelectedDockContainerItem.Control
              ' Tab indexes 0 to 8 map to fixed topic keywords; any other index falls back to
              ' "Configuration".
              If TestForm.TabControl1.SelectedTabIndex = 0 Then
                .Add("Welcome")
                .Add("Getting started")
                .Add("Navigation")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 1 Then
                .Add("File information")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 2 Then
                .Add("system settings")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 3 Then
                .Add("Names and strings")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 4 Then
                .Add("Auxiliary")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 5 Then
                .Add("ACO line settings")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 6 Then
                .Add("Volume controls")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 7 Then
                .Add("Groups")
              ElseIf TestForm.TabControl1.SelectedTabIndex = 8 Then
                .Add("Function keys")
              Else
                .Add("Configuration")
              End If
            End If
          End If
        End If
      Next
      ' "Home" is always added, followed by at most one keyword for the checked ribbon tab.
      .Add("Home")
      If RibbonTabItem1.Checked Then
        .Add("File")
      ElseIf RibbonTabItem2.Checked Then
        .Add("USB")
      ElseIf RibbonTabItem3.Checked Then
        .Add("Settings")
      ElseIf RibbonTabItem4.Checked Then
        .Add("Help")
      End If
    End With
Bailout:
  End Sub
#End Region

  Public Sub New()
    ' The check on blank required because under WINXP Language property is set to blank for some reason??
    If My.Settings.Language <> "" Then
      ' Both cultures are set before InitializeComponent, so localized resources for the controls
      ' load in the saved language; a blank setting leaves the thread's existing cultures in
      ' place.
      Thread.CurrentThread.CurrentCulture = New CultureInfo(My.Settings.Language)
      Thread.CurrentThread.CurrentUICulture = New CultureInfo(My.Settings.Language)
    End If
    Me.WindowState = My.Settings.WinState
    Me.InitializeComponent()
  End Sub
  Private Sub MakeBarsVisible()
        Dim Bar As DevComponents.DotNetBar.Bar
    Dim iitem As DevComponents.DotNetBar.DockContainerItem
    For Each Bar In DotNetBarManager1.Bars
      ' Only dock-window bars have their container items forced visible; every bar in the manager
      ' is then made visible.
      If Bar.BarType = DevComponents.DotNetBar.eBarType.DockWindow Then
        For Each iitem In Bar.Items
          iitem.Visible = True
        Next
      End If
      If Bar.Visible = False Then
        Bar.Visible = True
      End If
    Next
  End Sub
  Private Sub display_start_page()

    ' The start page form is hosted inside a dock item, so it must be non-top-level before being
    ' assigned as the item's control.
    Dim startpage As New mdi_startpage
    Dim mydockitem As New DevComponents.DotNetBar.DockContainerItem
    startpage.TopLevel = False
    mydockitem.Text = "Start page"
    mydockitem.Tag = 0
    mydockitem.Control = startpage
    ' The item is added hidden, selected in MainBar, and only shown after the bar is visible.
    mydockitem.Visible = False
    MainBar.Items.Add(mydockitem)
    MainBar.SelectedDockContainerItem = mydockitem
    MainBar.Visible = True
    mydockitem.Visible = True
  End Sub

  Private Sub frm_main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim helpxml As String
    Dim mainLMH As String
    Dim mainHMH As String
    Dim chmfile As String
    Dim mainindex As String
    Dim helpbuild As String
    Dim mylocation As Point
    ' With this off, controls can be updated from other threads without the debug-time
    ' cross-thread exception.
    Control.CheckForIllegalCrossThreadCalls = False
    'initialize status from stops fault indications appearing
        Dim i As Byte
    ' Sets SWS_status indexes 0 through 22 to 255; index 23 keeps its default of 0.
    For i = 0 To 22
      SWS_status(i) = 255
    Next
    Readcount = 0
    Newcount = 0
    Wizardcount = 0
    LCDcount = &HFF    'force LCD write on init
    TestMode = False
    tabStrip1.MdiForm = Me
    mainindex = "BVRD8MH.chm"
    helpxml = "DynamicHelp.xml"
    ' A fixed absolute help folder is used when it exists; otherwise help is read from Help\Build
    ' under the application folder.
    If (Directory.Exists("C:\Users\Velvatra\Documents\PROJECT WORK\BVRD\USB software\DALMELIA Help (New)\Build\")) Then
      helpbuild = "C:\Users\Velvatra\Documents\PROJECT WORK\BVRD\USB software\DALMELIA Help (New)\Build\"
      mainHMH = "C:\Users\Velvatra\Documents\PROJECT WORK\BVRD\USB software\DALMELIA Help (New)\"
    Else
      helpbuild = Application.StartupPath & "\Help\Build\"
      mainHMH = Application.StartupPath & "\Help\"
    End If
    ' With the fallback and an application folder of C:\App, this yields
    ' C:\App\Help\Build\Default\, the CHM C:\App\Help\Build\BVRD8MH.chm, the XML
    ' C:\App\Help\DynamicHelp.xml and the link folder C:\App\Help\DynamicHelp\.
    HTMLsource = helpbuild & "Default\"
    mainLMH = mainHMH & "DynamicHelp\"
    chmfile = helpbuild & mainindex
    mainHMH = mainHMH & helpxml
    Me.HelpProvider1.HelpNamespace = chmfile
    Me.DynamicHelpViewer1.Initialize(Me, mainHMH, chmfile, mainLMH)
    DevComponents.DotNetBar.StyleManager.ChangeStyle(My.Settings.NewAppStyle, My.Settings.Theme_color)
    ' Check if the form is off the screen or hidden behind the taskbar and fix if it is
    If My.Settings.my_location.X < 0 Or My.Settings.my_location.Y < 0 Then
      myLocation.X = 0
      myLocation.Y = 0
      Me.Location = myLocation
    Else
      Me.Location = My.Settings.my_location
    End If
    Me.Size = My.Settings.WinSize
    Me.RibbonControl1.SelectedRibbonTabItem = Me.RibbonTabItem1
    ' On first run no layout file exists, so usage data is reset and the default layout is saved
    ' and reloaded; later runs load the saved file.
    Dim layoutFileName As String = Application.StartupPath + "\" + Application.ProductName + "_settings"
    If File.Exists(layoutFileName) Then
      DotNetBarManager1.LoadLayout(layoutFileName)
    Else
      DotNetBarManager1.ResetUsageData()
      DotNetBarManager1.SaveLayout(layoutFileName)
      DotNetBarManager1.LoadLayout(layoutFileName)
    End If

    ' The start page is added after the layout is loaded, so loading the layout cannot replace it.
    display_start_page()
    LoadSettings()
    myculture = Thread.CurrentThread.CurrentCulture.IetfLanguageTag
    ' A recognised culture tag checks its language menu item and is saved back to the settings;
    ' any other tag checks the default item and stores a blank language, which the constructor
    ' then skips on the next start.
    Select Case myculture
      Case "en-GB"
        Lang_en_GB.Checked = True
        My.Settings.Language = myculture
                lbl_language.Text = Lang_en_GB.Text
            Case "fr-FR"
                Lang_fr_FR.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_fr_FR.Text
            Case "de-DE"
                Lang_de_DE.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_de_DE.Text
            Case "sv-SE"
                Lang_sv_SE.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_sv_SE.Text
            Case "nl-NL"
                Lang_nl_NL.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_nl_NL.Text
            Case "it-IT"
                Lang_it_IT.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_it_IT.Text
            Case "de-AT"
                Lang_de_AT.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_de_AT.Text
            Case "cs-CZ"
                Lang_cs_CZ.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_cs_CZ.Text
            Case "pl-PL"
                Lang_pl_PL.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_pl_PL.Text
            Case "sk-SK"
                Lang_sk_SK.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_sk_SK.Text
            Case "es-ES"
                Lang_es_ES.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_es_ES.Text
            Case "de-CH"
                Lang_de_CH.Checked = True
                My.Settings.Language = myculture
                lbl_language.Text = Lang_de_CH.Text
            Case Else
                Lang_dflt.Checked = True
                My.Settings.Language = ""
                lbl_language.Text = Lang_dflt.Text
        End Select
    Dim myfilepath As String
    Dim exists_already As Boolean
    ' Creates a product folder under the user's Documents folder and a Backups folder inside it;
    ' CreateDirectory also builds any missing parent folders.
    myfilepath = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\RenroRa\"
    myfilepath = myfilepath & "\" & Application.ProductName
    exists_already = Directory.Exists(myfilepath)
    If exists_already = False Then
      Directory.CreateDirectory(myfilepath)
    End If
    myfilepath = Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\RenroRa\"
    myfilepath = myfilepath & "\" & Application.ProductName & "\Backups"
    exists_already = Directory.Exists(myfilepath)
    If exists_already = False Then
      Directory.CreateDirectory(myfilepath)
      End If
    ' After USB initialisation the string, AUX, ACO, volume and group selectors start at 1,
    ' firmware version is blank and the system is marked locked.
    USBAPI.Initialize_USB()
    Zonestr = 1
    Inputstr = 1
    DVAstr = 1
    Faultstr = 1
    AUXnum = 1
    ACOnum = 1
    ZACOnum = 1
    VOLnum = 1
    ZVOLnum = 1
    Groupnum = 1
    FWversion = ""
    SYSUNLOCKED = False
    ' The link label starts as disconnected, and read and write stay disabled until a USB
    ' connection is made.
    lbl_USBlink.Text = MyRS.GetString("Z_Disconnectedstr")
    USBprogbar.Value = 0
    QBut_read.Enabled = False     ' This needs doing until a USB connect established
    QBut_write.Enabled = False          ' This needs doing until a USB connect established
    QBut_read.Enabled = False
    QBut_write.Enabled = False
  End Sub

End Class
