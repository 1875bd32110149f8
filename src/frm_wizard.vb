''' <summary>
''' Runs a tabbed setup wizard that collects a hardware variant (by checkbox), two counts, a list
''' choice and a couple of options, then builds a new 5120-byte configuration image and opens it as
''' a new document tab on the main form. The Next and Back handlers move through the tabs and fill
''' the summary labels when the last tab is reached. The value-changed handlers keep the counts
''' inside limits that depend on which variant box is ticked. Finish calls createnewfile, which
''' fills SYSCONFIG_tmp field by field, writes the label tables and copies the image into a new
''' mdi_Config form. The main screen is then refreshed and, if requested and the system is unlocked,
''' the data is written to the device; the wizard's start-up choice is saved when the form closes.
''' </summary>
Public Class frm_wizard
    '    
    'file data in the usbMem buffer
    ' 0 - 1023      text buttons 1a,1b,2a,2b...16b  (unique file name for button)
    ' 1024 - 1279   text names for inputs   
    ' 1280 - 1535   text names for the pm settings LCD  (lower)
    ' 1536 - 1791   text names for the pm settings LED's  (top)
    ' 1792 - 2275   not used
    ' 2276          Text button 129
    ' 
    ' 2291          Text button 145

    ' 2496          Beginning of data for intput lables
    ' 3243          intput lable number 68 last

    ' 3256          Beginning of data for FMPM lables
    ' 3412          fmpm lable number 39 last

    ' 3556          Beginning of data for Button lables
    ' 3620          Button lable number 8 last
    ' 3840 - 4095   name for wizard settings file  (length 16)
    '
    ' 4096 - 4111   initial pm settings file name (length 16)
    ' 4112 - 4127   runtime pm settings file name (length 16)
    ' 4128 - 4191   COM port settings(runtime)
    ' 4192 - 4219   Event counters
    ' 4224 - 4227   timing master number and timing event number

    ' 4480 - 4495   zone activity file name (4480+(zone*16))
    ' 4608 - 4623   event input settings file name (4608+(input*16))
    ' 4864 - 4895   event output settings file name (4864+(event*32))

    ' 5077          not used
    ' 5078          external evacuate input
    ' 5079          external alert input
    ' 5080 - 5081   Max PM's 
    ' 5082         not used
    ' 5110         Damage reset Delay
    ' 5116 - 5117   Optional key mask
    ' 5120 - 5635   test data
    '
    Dim SYSCONFIG(5120) As Byte
    ''' <summary>
    ''' Scratch image filled by createnewfile. VB sizes arrays by upper bound, so this holds 5121
    ''' bytes, but only the first 5120 (0–5119) are cleared and copied out.
    ''' </summary>
    Dim SYSCONFIG_tmp(5120) As Byte
    '
    Dim BRtab() As Object = {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"}

    ''' <summary>
    ''' Next button: moves one tab forward and, on reaching the last tab, swaps Next for Finish and
    ''' shows a summary of the entered values.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' The guard stops the index from stepping past the last tab.
        If TabControl1.SelectedTabIndex < TabControl1.Tabs.Count - 1 Then
            TabControl1.SelectedTabIndex = TabControl1.SelectedTabIndex + 1
            ButtonX1.Enabled = True
        End If
        ' This is tested after the step, so the summary is filled by the same click that reaches
        ' the last tab.
        If TabControl1.SelectedTabIndex = TabControl1.Tabs.Count - 1 Then
            But_finish.Visible = True
            ButtonX2.Enabled = False
            LabelX17.Text = IntegerInput1.Value
            LabelX22.Text = IntegerInput2.Value
            LabelX6.Text = ComboBoxEx1.Text
            LabelX15.Text = IntegerInput4.Value
            ' The first ticked box wins, checked in X1, X2, X3, X4 order. If none is ticked,
            ' LabelX18 keeps its previous text.
            If CheckBoxX1.Checked Then
                LabelX18.Text = "BVRD2M"
            ElseIf CheckBoxX2.Checked Then
                LabelX18.Text = "BVRD2M4"
            ElseIf CheckBoxX3.Checked Then
                LabelX18.Text = "BVR20"
            ElseIf CheckBoxX4.Checked Then
                LabelX18.Text = "COMBINATION"
            Else
            End If

        End If
    End Sub
    ''' <summary>
    ''' Back button: moves one tab back and re-enables Next.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If TabControl1.SelectedTabIndex > 0 Then
            TabControl1.SelectedTabIndex = TabControl1.SelectedTabIndex - 1
            ButtonX2.Enabled = True
        Else
            ' Back is disabled only by a click made while already on tab 0. Stepping back onto tab
            ' 0 leaves it enabled until it is pressed once more.
            ButtonX1.Enabled = False
        End If
        ' Finish is hidden on every Back click and shown again only when Next reaches the last
        ' tab.
        But_finish.Visible = False
    End Sub

    ''' <summary>
    ''' createnewfile runs before screenupdate, so the refresh sees the newly added wizard tab and
    ''' its copied buffer.
    ''' </summary>
    Private Sub But_finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_finish.Click
        '
        ' create a new file using the input from the wizard
        '
        createnewfile()
        ' update the screen
        frm_main.screenupdate()
        ' check for write settings to the device
        If CheckBoxX5.Checked Then
            'check for unlocked key
            If frm_main.SYSUNLOCKED Then
                ' The wizard is hidden before WriteAllData, so it is not on screen during the
                ' device write.
                Me.Hide()
                frm_main.WriteAllData()
            Else
                ' When locked, the new file is still created and shown; only the device write is
                ' skipped.
                MsgBox("System is locked. To write configuration data enter password and try again", MsgBoxStyle.Exclamation, Application.ProductName)
            End If
        End If
        ' Close runs on every path, which raises FormClosing and stores the CheckBoxX6 choice.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the "run wizard" checkbox into My.Settings.Runwizard, which frm_wizard_Load reads back
    ''' the next time the form opens.
    ''' </summary>
    Private Sub frm_wizard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' capture wizard option
        If CheckBoxX6.Checked Then
            My.Settings.Runwizard = True
        Else
            My.Settings.Runwizard = False
        End If


    End Sub

    ''' <summary>
    ''' Restores the run-wizard checkbox and sets the starting value of each input before the user
    ''' sees the first tab.
    ''' </summary>
    Private Sub frm_wizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Settings.Runwizard Then
            CheckBoxX6.Checked = True
        Else
            CheckBoxX6.Checked = False
        End If

        'initialise IP data
        IntegerInput1.Value = 0
        ' The shown text is set from the value so the box displays it immediately.
        IntegerInput1.Text = IntegerInput1.Value
        ' The cap of 3 keeps byte 65 within the four cases handled by the Select Case in
        ' createnewfile.
        IntegerInput1.MaxValue = 3

        ' This is set after IntegerInput1. If IntegerInput1_ValueChanged runs on the lines above,
        ' it resets this box to 1, and this line then puts back 2.
        IntegerInput2.Value = 2
        IntegerInput2.Text = IntegerInput2.Value

        ' ComboBoxEx1 holds 8 items, and createnewfile stores this index in byte 66, so the box
        ' takes no typed text, which would leave no index.
        ComboBoxEx1.DropDownStyle = ComboBoxStyle.DropDownList
        ' The fourth entry is the default. createnewfile stores the index unless the user changes
        ' it.
        ComboBoxEx1.SelectedIndex = 3

        ' createnewfile stores this value minus one, so the default of 1 becomes 0 in byte 69.
        IntegerInput4.Value = 1
        IntegerInput4.Text = IntegerInput4.Value


    End Sub


    ''' <summary>
    ''' Builds a complete configuration image in SYSCONFIG_tmp from the wizard inputs, then opens it
    ''' as a new mdi_Config tab on frm_main. Every label is written as exactly 10 bytes, one
    ''' character per byte.
    ''' </summary>
    Private Sub createnewfile()
        Dim frm_sys As mdi_Config ' system configuration form
        Dim ContainerItem As DevComponents.DotNetBar.DockContainerItem

        Dim Buttontext(0 To 127) As Object      ' button text names         
        Dim in_tabletext As Object              ' input table text
        Dim fmpm_tabletext As Object            ' pm lables text
        Dim but_tabletext As Object             ' button lables text
        ' comlen has 77 slots, but only 76 are copied in and read (0–75), so comlen(76) stays
        ' Nothing.
        Dim comlen(0 To 76) As String
        Dim strtmp As String
        Dim bytecount As Integer
        Dim Bytedata As Byte
        Dim databyte As Byte
        Dim Bytedatatmp As Byte
        ' The declared sizes are replaced by the array literals below. Each of Buff1a–Buff1d ends
        ' up with 76 ten-character labels, one per input slot.
        Dim Buff1a(0 To 75) As Object
        Dim Buff1b(0 To 75) As Object
        Dim Buff1c(0 To 75) As Object
        Dim Buff1d(0 To 75) As Object

        'initialise the button text array
        Buttontext = {"Button 001", "Button 002", "Button 003", "Button 004", "Button 005", "Button 006", "Button 007", _
        "Button 008", "Button 009", "Button 010", "Button 011", "Button 012", "Button 013", "Button 014", "Button 015", "Button 016", _
       "Button 017", "Button 018", "Button 019", "Button 020", "Button 021", "Button 022", "Button 023", "Button 024", "Button 025", _
       "Button 026", "Button 027", "Button 028", "Button 029", "Button 030", "Button 031", "Button 032", "Button 033", "Button 034", _
       "Button 035", "Button 036", "Button 037", "Button 038", "Button 039", "Button 040", "Button 041", "Button 042", "Button 043", _
       "Button 044", "Button 045", "Button 046", "Button 047", "Button 048", "Button 049", "Button 050", "Button 051", "Button 052", _
       "Button 053", "Button 054", "Button 055", "Button 056", "Button 057", "Button 058", "Button 059", "Button 060", "Button 061", _
       "Button 062", "Button 063", "Button 064", "Button 065", "Button 066", "Button 067", "Button 068", "Button 069", "Button 070", _
       "Button 071", "Button 072", "Button 073", "Button 074", "Button 075", "Button 076", "Button 077", "Button 078", "Button 079", _
       "Button 080", "Button 081", "Button 082", "Button 083", "Button 084", "Button 085", "Button 086", "Button 087", "Button 088", _
       "Button 089", "Button 090", "Button 091", "Button 092", "Button 093", "Button 094", "Button 095", "Button 096", "Button 097", _
       "Button 098", "Button 099", "Button 100", "Button 101", "Button 102", "Button 103", "Button 104", "Button 105", "Button 106", _
       "Button 107", "Button 108", "Button 109", "Button 110", "Button 111", "Button 112", "Button 113", "Button 114", "Button 115", _
       "Button 116", "Button 117", "Button 118", "Button 119", "Button 120", "Button 121", "Button 122", "Button 123", "Button 124", _
       "Button 125", "Button 126", "Button 127", "Button 128"}
        ' initialise the inpiut lables table
        in_tabletext = {"Input 1a  ", "Input 2a  ", "Input 3a  ", "Input 4a  ", "Input 1b  ", "Input 2b  ", "Input 3b  ", "Input 4b  ", _
        "Input 5a  ", "Input 6a  ", "Input 7a  ", "Input 8a  ", "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", _
        "IP8b AUX A", "IP7b AUX B", "IP6b AUX C", "IP5b AUX D", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    "}
        'initialise the pm lables table
        fmpm_tabletext = {"Evac      ", "Alert     ", "DVA 3     ", "DVA 4     ", "DVA 5     ", "DVA 6     ", "DVA 7     ", _
        "DVA 8     ", "DVA 9     ", "DVA 10    ", "DVA 11    ", "DVA 12    ", "DVA 13    ", "DVA 14    ", "DVA 15    ", _
        "DVA 16    ", "DVA 17    ", "DVA 18    ", "DVA 19    ", "DVA 20    ", "DVA 21    ", "DVA 22    ", "DVA 23    ", _
        "DVA 24    ", "DVA 25    ", "DVA 26    ", "DVA 27    ", "Silenced  ", "Test      ", "Disabled  "}
        ' initialise the button lables table
        but_tabletext = {"RS485     ", "BYPASS    ", "AUDIO     ", "DVA       ", "ACO-RPC   ", "ACO-LINE  ", "ANALOG    ", "CONTACT   ", "COMMON    "}

        ' initialise Input and PM lable text
        Buff1a = {"Input 1a  ", "Input 2a  ", "Input 3a  ", "Input 4a  ", "Input 1b  ", "Input 2b  ", "Input 3b  ", "Input 4b  ", _
        "Input 5a  ", "Input 6a  ", "Input 7a  ", "Input 8a  ", "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", _
        "IP8b AUX A", "IP7b AUX B", "IP6b AUX C", "IP5b AUX D", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    "}

        ' Buff1b differs from Buff1a only in entries 8–15, which are numbered 9–16 instead of
        ' 5a–8a and 9–12.
        Buff1b = {"Input 1a  ", "Input 2a  ", "Input 3a  ", "Input 4a  ", "Input 1b  ", "Input 2b  ", "Input 3b  ", _
       "Input 4b  ", "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", "Input 13  ", "Input 14  ", "Input 15  ", "Input 16  ", _
        "IP8b AUX A", "IP7b AUX B", "IP6b AUX C", "IP5b AUX D", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    "}

        ' Buff1c lists every input in a/b pairs and then numbers them up to 68. createnewfile uses
        ' it when IntegerInput1 is 2 or 3.
        Buff1c = {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", "Input 3a  ", "Input 3b  ", "Input 4a  ", _
        "Input 4b  ", "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", "Input 7a  ", "Input 7b  ", _
        "Input 8a  ", "Input 8b  ", "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", "Input 13  ", "Input 14  ", _
        "Input 15  ", "Input 16  ", "Input 17  ", "Input 18  ", "Input 19  ", "Input 20  ", "Input 21  ", "Input 22  ", _
        "Input 23  ", "Input 24  ", "Input 25  ", "Input 26  ", "Input 27  ", "Input 28  ", "Input 29  ", "Input 30  ", _
        "Input 31  ", "Input 32  ", "Input 33  ", "Input 34  ", "Input 35  ", "Input 36  ", "Input 37  ", "Input 38  ", _
        "Input 39  ", "Input 40  ", "Input 41  ", "Input 42  ", "Input 43  ", "Input 44  ", "Input 45  ", "Input 46  ", _
        "Input 47  ", "Input 48  ", "Input 49  ", "Input 50  ", "Input 51  ", "Input 52  ", "Input 53  ", "Input 54  ", _
        "Input 55  ", "Input 56  ", "Input 57  ", "Input 58  ", "Input 59  ", "Input 60  ", "Input 61  ", "Input 62  ", _
        "Input 63  ", "Input 64  ", "Input 65  ", "Input 66  ", "Input 67  ", "Input 68  "}

        ' Buff1d is used instead of the other three whenever CheckBoxX3 is ticked, whatever
        ' IntegerInput1 holds.
        Buff1d = {"1 (FM 1)  ", "2 (FM 2)  ", "3 (FM 3)  ", "4 (FM 4)  ", "5 (PM 1)  ", "6 (PM 2)  ", "7 (PM 3)  ", _
       "8 (PM 4)  ", "9 (PM 1)  ", "10 (PM 2) ", "11 (PM 3) ", "12 (PM 4) ", "13 (PM 5) ", "14 (PM 6) ", "15 (PM 7) ", "16 (PM 8) ", _
        "17 (AUX A)", "18 (AUX B)", "19 (AUX C)", "20 (AUX D)", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
       "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    ", "Unused    "}


        ' clear the temp buffer
        Array.Clear(SYSCONFIG_tmp, 0, 5120)

        ' create a new system file using wizard input
        'add wizard to file name
        bytecount = 0
        ' The name must be exactly 16 characters, padded with spaces. Mid$ from position n returns
        ' the rest of the string, and Asc keeps its first character, so bytes 0–15 receive one
        ' character each.
        strtmp = "Wizard Install  "
        ' add name of wizard file to the configuration
        For Bytedata = 1 To 16
            SYSCONFIG_tmp(bytecount) = Asc(Mid$(strtmp, Bytedata))
            bytecount = bytecount + 1
        Next
        ' add PM and I/O cards
        SYSCONFIG_tmp(67) = 6           'I/O cards
        ' Fixed counts written for every wizard file, regardless of the inputs.
        SYSCONFIG_tmp(68) = 24           'PM cards
        SYSCONFIG_tmp(71) = 3            ' number of disabled fm zones
        ' check fm zone notification option
        SYSCONFIG_tmp(85) = 137
        ' Byte 85 takes one of two fixed values, chosen only by CheckBoxX3.
        If CheckBoxX3.Checked Then
            SYSCONFIG_tmp(85) = 138
        End If
        ' marks end of file
        SYSCONFIG_tmp(86) = 255    ' marks end of file
        ' check for fm disabled
        If CheckBoxX7.Checked Then
            ' Fills 128 bytes (1088–1215) with 255. The fill ends just where the button labels
            ' start at 1216.
            bytecount = 1088
            Do While bytecount < 1216
                SYSCONFIG_tmp(bytecount) = 255
                bytecount = bytecount + 1
            Loop
        End If
        'set up button lables
        bytecount = 1216
        Bytedata = 0
        Bytedatatmp = 0
        ' Bytes 99–102 get fixed values before the label tables are written.
        SYSCONFIG_tmp(99) = 170
        SYSCONFIG_tmp(100) = 0
        SYSCONFIG_tmp(101) = 0
        SYSCONFIG_tmp(102) = 0
        ' One loop writes 243 labels of 10 bytes: 128 button names at 1216–2495, 76 input labels
        ' at 2496–3255, 30 pm labels at 3256–3555, and 9 button labels at 3556–3645. Bytedatatmp
        ' counts overall; Bytedata indexes within the current table.
        Do While Bytedatatmp < 243
            ' 
            ' check for 128 USB button lables
            '
            If Bytedatatmp < 128 Then

                ' get button name and set the buffer to 0
                strtmp = Buttontext(Bytedata)
                ' check for special lables
            ElseIf Bytedatatmp < 204 Then
                ' The regions are contiguous. For example, 1216 + 128 × 10 = 2496, so this reset
                ' restates the running offset and restarts the table index at 0.
                If Bytedatatmp = 128 Then
                    bytecount = 2496
                    Bytedata = 0
                End If
                ' get button lable
                strtmp = in_tabletext(Bytedata)
            ElseIf Bytedatatmp < 234 Then
                ' Check: 2496 + 76 × 10 = 3256, where the running offset already is.
                If Bytedatatmp = 204 Then
                    bytecount = 3256
                    Bytedata = 0
                End If
                strtmp = fmpm_tabletext(Bytedata)
            Else
                ' Check: 3256 + 30 × 10 = 3556. This table has 9 entries, matching the 234–242
                ' range of Bytedatatmp.
                If Bytedatatmp = 234 Then
                    bytecount = 3556
                    Bytedata = 0
                End If
                strtmp = but_tabletext(Bytedata)

            End If

            'add to template
            For databyte = 1 To 10
                ' Each label must be at least 10 characters long. On a shorter string, Mid$
                ' returns "" and Asc raises ArgumentException.
                SYSCONFIG_tmp(bytecount) = Asc(Mid$(strtmp, databyte, 1))
                bytecount = bytecount + 1
            Next
            ' Both counters are Byte. The 243 limit stays below 256; a longer table list would
            ' overflow Bytedatatmp, which raises OverflowException under VB's default checking.
            Bytedata = Bytedata + 1
            Bytedatatmp = Bytedatatmp + 1


        Loop

        'initialise IP settings
        SYSCONFIG_tmp(65) = IntegerInput1.Value
        ' Stores the list position, not the item text. Load makes the list non-editable and sets
        ' it to 3.
        SYSCONFIG_tmp(66) = ComboBoxEx1.SelectedIndex
        ' The stored value is one less than the value shown. For example, 1 is stored as 0.
        SYSCONFIG_tmp(69) = IntegerInput4.Value - 1
        'check for ABL1
        If IntegerInput1.Value < 2 Then
            ' Byte 75 is set only when IntegerInput1 is 0 or 1. For 2 or 3 it stays 0 from the
            ' clear.
            SYSCONFIG_tmp(75) = &HF
        End If
        '
        ' PM numbers
        '
        If CheckBoxX3.Checked Then    ' PM numbers
            ' With CheckBoxX3 and IntegerInput1 at 0, IntegerInput2_ValueChanged skips 5–8. Values
            ' 9–16 are therefore stored less 4: 9 becomes 5 and 16 becomes 12, while 1–4 are
            ' stored as they are.
            If IntegerInput1.Value = 0 Then
                If IntegerInput2.Value < 9 Then
                    SYSCONFIG_tmp(64) = IntegerInput2.Value
                Else
                    SYSCONFIG_tmp(64) = IntegerInput2.Value - 4

                End If
            Else
                SYSCONFIG_tmp(64) = IntegerInput2.Value
            End If

        Else            'all other configurations
            SYSCONFIG_tmp(64) = IntegerInput2.Value
        End If

        '
        ' get input lables
        '
        If CheckBoxX3.Checked Then
            ' Picks the set of 76 input labels. CheckBoxX3 takes precedence; otherwise byte 65
            ' (0–3, capped in Load) chooses, with 2 and 3 sharing Buff1c.
            Array.Copy(Buff1d, comlen, 76)
        Else
            Select Case SYSCONFIG_tmp(65)
                Case 0
                    Array.Copy(Buff1a, comlen, 76)
                Case 1
                    Array.Copy(Buff1b, comlen, 76)
                Case 2
                    Array.Copy(Buff1c, comlen, 76)
                Case 3
                    Array.Copy(Buff1c, comlen, 76)
                Case Else
            End Select
        End If
        '
        ' include into main buffer
        '
        bytecount = 2496
        Bytedata = 0
        ' Overwrites bytes 2496–3255, which the label loop above filled from in_tabletext, with
        ' the chosen label set.
        Do While Bytedata < 76
            strtmp = comlen(Bytedata)
            ' add to template
            For databyte = 1 To 10
                SYSCONFIG_tmp(bytecount) = Asc(Mid$(strtmp, databyte, 1))
                bytecount = bytecount + 1
            Next

            Bytedata = Bytedata + 1
        Loop
        ' instance of file form
        frm_sys = New mdi_Config
        ' instance of file containter
        ContainerItem = New DevComponents.DotNetBar.DockContainerItem()
        ' set up form as embeded(MDI) window
        frm_sys.TopLevel = False
        ' add new configuration file to tool bar
        Wizardcount = Wizardcount + 1
        ' Wizardcount rises on each Finish, so successive wizard tabs get distinct captions.
        ContainerItem.Text = "Wizard file - " & Wizardcount
        ContainerItem.Tag = 1
        '
        ContainerItem.Control = frm_sys
        ' add new file to main screen
        frm_main.MainBar.Items.Add(ContainerItem)
        ' select the new file and display
        frm_main.MainBar.SelectedDockContainerItem = ContainerItem
        frm_main.MainBar.Visible = True
        ' The image is copied into the new form's own SYSCONFIG after the tab is attached and
        ' selected. Bytes 0–5119 are copied, so that form's buffer holds everything built above.
        Array.Copy(SYSCONFIG_tmp, frm_sys.SYSCONFIG, 5120)

    End Sub

    ''' <summary>
    ''' Shared by all four variant checkboxes. Any change, including unticking, resets the three
    ''' counts and sets IntegerInput1's lock and IntegerInput2's limit for the current CheckBoxX3
    ''' state.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged, CheckBoxX2.CheckedChanged, CheckBoxX3.CheckedChanged, CheckBoxX4.CheckedChanged
        ' Changing IntegerInput1 here can run IntegerInput1_ValueChanged, which also sets
        ' IntegerInput2's limit and clears CheckBoxX7.
        IntegerInput1.Value = 0
        IntegerInput2.Value = 1
        IntegerInput4.Value = 1
        If CheckBoxX3.Checked Then
            IntegerInput1.Value = 0
            IntegerInput1.Enabled = False
            ' These lines run after that reset, so they decide the final limit: 16 with
            ' CheckBoxX3, 12 without.
            IntegerInput2.MaxValue = 16
        Else
            IntegerInput1.Enabled = True
            IntegerInput2.MaxValue = 12
        End If
    End Sub

    ''' <summary>
    ''' Skips values 5–8 for the two cases tested. Stepping up from 4 to 5 jumps to 9, and stepping
    ''' down from 9 to 8 jumps to 4. The new value re-enters this handler, but neither 9 nor 4
    ''' matches, so it stops there. A typed 6 or 7 is not changed.
    ''' </summary>
    Private Sub IntegerInput2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegerInput2.ValueChanged
        If CheckBoxX3.Checked Then
            If IntegerInput1.Value < 2 Then
                If IntegerInput2.Value = 5 Then
                    IntegerInput2.Value = 9
                ElseIf IntegerInput2.Value = 8 Then
                    IntegerInput2.Value = 4
                Else

                End If
            End If

        Else
            If IntegerInput1.Value = 1 Then
                If IntegerInput2.Value = 5 Then
                    IntegerInput2.Value = 9
                ElseIf IntegerInput2.Value = 8 Then
                    IntegerInput2.Value = 4
                Else
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any change to IntegerInput1 resets IntegerInput2 to 1 and sets its limit: 16 with
    ''' CheckBoxX3; otherwise 12 for 0, 16 for 1 and 68 for 2 or 3.
    ''' </summary>
    Private Sub IntegerInput1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegerInput1.ValueChanged
        IntegerInput2.Value = 1
        If CheckBoxX3.Checked Then
            IntegerInput2.MaxValue = 16
            ' CheckBoxX7 is cleared and disabled in every case except 2 or 3 without CheckBoxX3.
            ' So the 255 fill in createnewfile happens only in those cases.
            CheckBoxX7.Checked = False
            CheckBoxX7.Enabled = False

        Else
            If IntegerInput1.Value = 0 Then
                IntegerInput2.MaxValue = 12
                CheckBoxX7.Checked = False
                CheckBoxX7.Enabled = False
            ElseIf IntegerInput1.Value = 1 Then
                IntegerInput2.MaxValue = 16
                CheckBoxX7.Checked = False
                CheckBoxX7.Enabled = False
            Else
                IntegerInput2.MaxValue = 68
                CheckBoxX7.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows LabelX20 only while CheckBoxX7 is ticked.
    ''' </summary>
    Private Sub CheckBoxX7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX7.CheckedChanged
        If CheckBoxX7.Checked Then
            LabelX20.Visible = True
        Else
            LabelX20.Visible = False
        End If
    End Sub
End Class
