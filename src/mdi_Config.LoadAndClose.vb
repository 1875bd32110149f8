' Holds the state and startup/shutdown handlers for the configuration form. The fields cover the
' byte buffers for the system configuration and for serial traffic, plus fixed text tables for the
' form's choices. The constructor applies the saved language and window state before the designer
' builds the controls. Load resets shared selection counters, calls createNewFile(False), hides
' packet statistics and fills the DVA hold-time list. build_rt_tab rebuilds the four real-time
' trees and then asks the main form to refresh their values. FormClosing closes RS485_comms and
' offers to save through frm_main.savefile.
Imports DevComponents.DotNetBar.Bar
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar
Imports DALMELIA.Utilities
Imports DevComponents.AdvTree
Imports DevComponents.Editors
Imports System.IO.Ports
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel
Imports System.Threading
Imports System.Globalization

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends in a backslash so a file name can be appended directly.
    ''' </summary>
    Private mResourcePath As String = Application.StartupPath & "\Resources\"

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 5121 bytes, indices 0 to 5120.
    ''' </summary>
    Public SYSCONFIG(5120) As Byte
    ''' <summary>
    ''' GetString looks up keys in DALMELIA.WinFormStrings using the current UI culture and returns
    ''' Nothing for a missing key.
    ''' </summary>
    Private MyRS As System.Resources.ResourceManager = New System.Resources.ResourceManager("DALMELIA.WinFormStrings", GetType(frm_main).Assembly)

    ''' <summary>
    ''' Byte arrays of 26, 67, 127, 257 and 257 bytes.
    ''' </summary>
    Dim RXDATA(25) As Byte
    Dim TXDATA(66) As Byte
    Dim Routes(126) As Byte
    Dim SEND_BUF(256) As Byte
    Dim RECEIVE_BUF(256) As Byte

    ''' <summary>
    ''' Same 5121-byte size as SYSCONFIG.
    ''' </summary>
    Private SYSCONFIG_wrt(5120) As Byte
    Private SYSCONFIG_tmp(5120) As Byte
    ''' <summary>
    ''' 5155 bytes, which is 34 more than SYSCONFIG.
    ''' </summary>
    Private SYSCONFIG_hdr(5154) As Byte

    ''' <summary>
    ''' Sixteen entries in steps of 8, so index i reads as 8*(i+1); index 3 gives "32" and index 15
    ''' gives "128".
    ''' </summary>
    Private ZCtab() As Object = {"8", "16", "24", "32", "40", "48", "56", "64",
                                 "72", "80", "88", "96", "104", "112", "120", "128"}
    ''' <summary>
    ''' Eight rates that double from 1200 up to 38400, then go to 57600 and 115200; index 4 gives
    ''' "19200".
    ''' </summary>
    Private BRtab() As Object = {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"}
    Private PARtab() As Object = {"None", "Odd", "Even"}
    ''' <summary>
    ''' Six entries, ordered from the slowest period at index 0 to the fastest at index 5.
    ''' </summary>
    Private PRtab() As Object = {"1 Secs", "500 mSec", "250 mSecs", "100 mSecs", "50 mSecs", "< 50 mSecs"}
    ''' <summary>
    ''' Forty-eight entries that fall from "2" at index 0 to "0.041" at index 47, with "1" at index
    ''' 24 and "0.500" at index 36, in steps of roughly 0.04.
    ''' </summary>
    Private POLLtmr() As Object = {"2", "1.95", "1.91", "1.87", "1.83", "1.78", "1.74", "1.70",
                                   "1.66", "1.62", "1.58", "1.53", "1.49", "1.45", "1.41", "1.37",
                                   "1.33", "1.28", "1.24", "1.20", "1.16", "1.12", "1.08", "1.04",
                                   "1", "0.956", "0.915", "0.873", "0.832", "0.790", "0.748", "0.707",
                                   "0.665", "0.624", "0.582", "0.541", "0.500", "0.458", "0.416", "0.375",
                                   "0.333", "0.291", "0.250", "0.208", "0.166", "0.125", "0.083", "0.041"}
    ''' <summary>
    ''' 147 names: 8 message entries, 128 zone buttons, then 11 others. build_rt_tab reads exactly
    ''' 147 entries, so adding a name also needs its loop bound raised, or the name is never shown.
    ''' Removing a name makes that loop index past the end.
    ''' </summary>
    Private SWSnames() As Object = {"Message Cancel", "Message Button 1", "Message Button 2", "Message Button 3",
                                    "Message Button 4", "Message Home", "Message Down", "Message Up",
                                    "Zone Button 1", "Zone Button 2", "Zone Button 3", "Zone Button 4",
                                    "Zone Button 5", "Zone Button 6", "Zone Button 7", "Zone Button 8",
                                    "Zone Button 9", "Zone Button 10", "Zone Button 11", "Zone Button 12",
                                    "Zone Button 13", "Zone Button 14", "Zone Button 15", "Zone Button 16",
                                    "Zone Button 17", "Zone Button 18", "Zone Button 19", "Zone Button 20",
                                    "Zone Button 21", "Zone Button 22", "Zone Button 23", "Zone Button 24",
                                    "Zone Button 25", "Zone Button 26", "Zone Button 27", "Zone Button 28",
                                    "Zone Button 29", "Zone Button 30", "Zone Button 31", "Zone Button 32",
                                    "Zone Button 33", "Zone Button 34", "Zone Button 35", "Zone Button 36",
                                    "Zone Button 37", "Zone Button 38", "Zone Button 39", "Zone Button 40",
                                    "Zone Button 41", "Zone Button 42", "Zone Button 43", "Zone Button 44",
                                    "Zone Button 45", "Zone Button 46", "Zone Button 47", "Zone Button 48",
                                    "Zone Button 49", "Zone Button 50", "Zone Button 51", "Zone Button 52",
                                    "Zone Button 53", "Zone Button 54", "Zone Button 55", "Zone Button 56",
                                    "Zone Button 57", "Zone Button 58", "Zone Button 59", "Zone Button 60",
                                    "Zone Button 61", "Zone Button 62", "Zone Button 63", "Zone Button 64",
                                    "Zone Button 65", "Zone Button 66", "Zone Button 67", "Zone Button 68",
                                    "Zone Button 69", "Zone Button 70", "Zone Button 71", "Zone Button 72",
                                    "Zone Button 73", "Zone Button 74", "Zone Button 75", "Zone Button 76",
                                    "Zone Button 77", "Zone Button 78", "Zone Button 79", "Zone Button 80",
                                    "Zone Button 81", "Zone Button 82", "Zone Button 83", "Zone Button 84",
                                    "Zone Button 85", "Zone Button 86", "Zone Button 87", "Zone Button 88",
                                    "Zone Button 89", "Zone Button 90", "Zone Button 91", "Zone Button 92",
                                    "Zone Button 93", "Zone Button 94", "Zone Button 95", "Zone Button 96",
                                    "Zone Button 97", "Zone Button 98", "Zone Button 99", "Zone Button 100",
                                    "Zone Button 101", "Zone Button 102", "Zone Button 103", "Zone Button 104",
                                    "Zone Button 105", "Zone Button 106", "Zone Button 107", "Zone Button 108",
                                    "Zone Button 109", "Zone Button 110", "Zone Button 111", "Zone Button 112",
                                    "Zone Button 113", "Zone Button 114", "Zone Button 115", "Zone Button 116",
                                    "Zone Button 117", "Zone Button 118", "Zone Button 119", "Zone Button 120",
                                    "Zone Button 121", "Zone Button 122", "Zone Button 123", "Zone Button 124",
                                    "Zone Button 125", "Zone Button 126", "Zone Button 127", "Zone Button 128",
                                    "Function Key 1", "Function Key 2", "Function Key 3", "Function Key 4",
                                    "Function Key 5", "Volume Up", "Volume Down", "Auxiliary Select",
                                    "PTT", "Key Switch", "Fault Accept"}

    Private SuperInfo As New SuperTooltipInfo
    Private Custom_SuperTT As New SuperTooltip
    Private BallInfo As New BalloonTip

    Private Sub mdi_Config_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shared counters are reset before the createNewFile call below, so that call runs with
        ' them at these starting values.
        RS485counter = 0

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
        Inputnum = 1
        DVAnum = 1

        BVRADR_ACO = 0

        ' Cleared on each load so no firmware text from an earlier session carries over.
        FWversion = ""

        createNewFile(False)
        ' Both tab controls are put back on their first page after the new file is created.
        TabControl3.SelectedTabIndex = 0
        TabControl5.SelectedTabIndex = 0


        ' The button is shown only when the main form's TESTUNLOCKED flag is True, and hidden
        ' otherwise.
        If frm_main.TESTUNLOCKED = True Then
            BubbleButton1.Visible = True
        Else
            BubbleButton1.Visible = False
        End If

        ' The timeout timer and the packet statistics start off on every load. Nothing in this
        ' handler turns them back on.
        RS485timeout.Enabled = False
        rxPacketsOK.Visible = False
        rxPacketsOKLabel.Visible = False
        rxPacketErrors.Visible = False
        rxPacketErrorsLabel.Visible = False
        rxPacketTimeouts.Visible = False
        rxPacketTimeoutsLabel.Visible = False

        frm_main.mHost.ContextChanged()

        ' The list is cleared first so that loading again does not add the entries twice. It ends
        ' with 61 entries, where index n means n minutes and index 0 is "None"; for example, index
        ' 15 is "15 mins".
        DVAHoldTime.Items.Clear()
        DVAHoldTime.Items.Add("None")
        DVAHoldTime.Items.Add("1 min")
        DVAHoldTime.Items.Add("2 mins")
        DVAHoldTime.Items.Add("3 mins")
        DVAHoldTime.Items.Add("4 mins")
        DVAHoldTime.Items.Add("5 mins")
        DVAHoldTime.Items.Add("6 mins")
        DVAHoldTime.Items.Add("7 mins")
        DVAHoldTime.Items.Add("8 mins")
        DVAHoldTime.Items.Add("9 mins")
        DVAHoldTime.Items.Add("10 mins")
        DVAHoldTime.Items.Add("11 mins")
        DVAHoldTime.Items.Add("12 mins")
        DVAHoldTime.Items.Add("13 mins")
        DVAHoldTime.Items.Add("14 mins")
        DVAHoldTime.Items.Add("15 mins")
        DVAHoldTime.Items.Add("16 mins")
        DVAHoldTime.Items.Add("17 mins")
        DVAHoldTime.Items.Add("18 mins")
        DVAHoldTime.Items.Add("19 mins")
        DVAHoldTime.Items.Add("20 mins")
        DVAHoldTime.Items.Add("21 mins")
        DVAHoldTime.Items.Add("22 mins")
        DVAHoldTime.Items.Add("23 mins")
        DVAHoldTime.Items.Add("24 mins")
        DVAHoldTime.Items.Add("25 mins")
        DVAHoldTime.Items.Add("26 mins")
        DVAHoldTime.Items.Add("27 mins")
        DVAHoldTime.Items.Add("28 mins")
        DVAHoldTime.Items.Add("29 mins")
        DVAHoldTime.Items.Add("30 mins")
        DVAHoldTime.Items.Add("31 mins")
        DVAHoldTime.Items.Add("32 mins")
        DVAHoldTime.Items.Add("33 mins")
        DVAHoldTime.Items.Add("34 mins")
        DVAHoldTime.Items.Add("35 mins")
        DVAHoldTime.Items.Add("36 mins")
        DVAHoldTime.Items.Add("37 mins")
        DVAHoldTime.Items.Add("38 mins")
        DVAHoldTime.Items.Add("39 mins")
        DVAHoldTime.Items.Add("40 mins")
        DVAHoldTime.Items.Add("41 mins")
        DVAHoldTime.Items.Add("42 mins")
        DVAHoldTime.Items.Add("43 mins")
        DVAHoldTime.Items.Add("44 mins")
        DVAHoldTime.Items.Add("45 mins")
        DVAHoldTime.Items.Add("46 mins")
        DVAHoldTime.Items.Add("47 mins")
        DVAHoldTime.Items.Add("48 mins")
        DVAHoldTime.Items.Add("49 mins")
        DVAHoldTime.Items.Add("50 mins")
        DVAHoldTime.Items.Add("51 mins")
        DVAHoldTime.Items.Add("52 mins")
        DVAHoldTime.Items.Add("53 mins")
        DVAHoldTime.Items.Add("54 mins")
        DVAHoldTime.Items.Add("55 mins")
        DVAHoldTime.Items.Add("56 mins")
        DVAHoldTime.Items.Add("57 mins")
        DVAHoldTime.Items.Add("58 mins")
        DVAHoldTime.Items.Add("59 mins")
        DVAHoldTime.Items.Add("60 mins")

        ' Gives focus back to the main form once loading is finished.
        frm_main.Focus()
    End Sub

    ''' <summary>
    ''' Clears and refills all four trees. Each row is numbered, holds empty placeholder cells and
    ''' is later filled by frm_main.updaterealtimevalues.
    ''' </summary>
    Private Sub build_rt_tab()
        AdvTree2.Nodes.Clear()
        AdvTree1.Nodes.Clear()
        AdvTree3.Nodes.Clear()
        AdvTree4.Nodes.Clear()

        ' A Byte counter is enough because the largest loop bound here is 147.
        Dim ctr As Byte
        ' BeginUpdate/EndUpdate wrap each fill so the tree redraws once instead of after every
        ' added node.
        AdvTree2.BeginUpdate()
        ctr = 0
        ' Makes 126 rows labelled 1 to 126, each with four extra cells.
        While ctr < 126
            Dim node As New Node
            node.Text = ctr + 1
            node.Image = My.Resources._10
            node.Cells.Add(New Cell(""))
            node.Cells.Add(New Cell(""))
            node.Cells.Add(New Cell(""))
            node.Cells.Add(New Cell)

            AdvTree2.Nodes.Add(node)
            ctr = ctr + 1
        End While
        AdvTree2.EndUpdate()

        AdvTree1.BeginUpdate()
        ctr = 0
        ' Makes 128 rows labelled 0 to 127, so numbering starts at zero here, unlike the other
        ' trees. Each row's first cell starts as the "Z_Offline" text, and each row gets child
        ' nodes.
        While ctr < 128
            Dim node1 As New Node
            node1.Text = ctr

            node1.Image = My.Resources._10
            node1.Cells.Add(New Cell(MyRS.GetString("Z_Offline")))
            node1.Cells.Add(New Cell)
            AdvTree1.Nodes.Add(node1)
            node1.ExpandVisibility = eNodeExpandVisibility.Visible
            ' Because the tree was cleared and nodes are added in order, Nodes.Item(ctr) is the
            ' node just added. addchildnodes therefore fills that row.
            addchildnodes(AdvTree1.Nodes.Item(ctr))
            ctr = ctr + 1
        End While
        AdvTree1.EndUpdate()

        AdvTree3.BeginUpdate()
        ctr = 0
        ' Makes 126 rows labelled 1 to 126, each with three extra cells.
        While ctr < 126
            Dim node3 As New Node
            node3.Text = ctr + 1
            node3.Image = My.Resources._10
            node3.Cells.Add(New Cell(""))
            node3.Cells.Add(New Cell(""))
            node3.Cells.Add(New Cell)

            AdvTree3.Nodes.Add(node3)
            ctr = ctr + 1
        End While
        AdvTree3.EndUpdate()

        AdvTree4.BeginUpdate()
        ctr = 0
        ' Makes one row per SWSnames entry, with three cells that show "---" until values arrive.
        While ctr < 147
            Dim node4 As New Node
            node4.Text = SWSnames(ctr)
            node4.Image = My.Resources._11
            node4.Cells.Add(New Cell("---"))
            node4.Cells.Add(New Cell("---"))
            node4.Cells.Add(New Cell("---"))
            AdvTree4.Nodes.Add(node4)
            ctr = ctr + 1
        End While
        AdvTree4.EndUpdate()

        ' Runs only after all four trees exist, so the refresh has every row to write into.
        frm_main.updaterealtimevalues()
    End Sub

    Private Sub mdi_Config_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Mono's Application.Exit raises this only after the main window has disposed the tab,
        ' when there is nothing left to save and a message box would hold the program open.
        If IsDisposed Then Exit Sub
        ' The connection is closed before the prompt, so it is released whether or not the user
        ' saves.
        RS485_comms.Close()

        ' vbYesNo + vbQuestion combines the button set with the question icon. The title joins the
        ' product name with two resource strings.
        Dim Answer As Long
        Answer = MsgBox(MyRS.GetString("Z_ProgSD"), vbYesNo + vbQuestion, Application.ProductName & " - " & MyRS.GetString("Z_FileSD") & " " & MyRS.GetString("Z_SysQuery"))

        ' Only Yes saves. No lets the close go ahead unsaved, and e.Cancel is never set, so the
        ' form closes either way.
        If Answer = vbYes Then
            frm_main.savefile()
        End If
    End Sub

    Public Sub New()

        ' An empty setting keeps the system culture. Otherwise both the formatting culture and the
        ' UI culture are set, and the UI culture decides which localized resources load.
        If My.Settings.Language <> "" Then
            Thread.CurrentThread.CurrentCulture = New CultureInfo(My.Settings.Language)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(My.Settings.Language)
        End If

        ' Set before InitializeComponent, together with the culture, so both are in place when the
        ' designer code builds the controls.
        Me.WindowState = My.Settings.WinState

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

End Class
