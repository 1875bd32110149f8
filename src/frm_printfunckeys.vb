''' <summary>
''' Builds a plain-text report of five function-key settings from the TEMPCONFIG byte array and
''' shows it in TextBoxX1. The report can then be printed or saved as a file. The Load handler walks
''' five 20-byte records and passes each to domodes, which decodes the record and appends it to the
''' growing string. domodes calls getname to get channel names. Printing and saving both use the
''' text box content.
''' </summary>
Public Class frm_printfunckeys

    Private Sub frm_printfunckeys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxX1.Text = "Processing, please wait..."

        Dim myindex As Integer
        Dim outstr As String = ""

        ' The first record starts at 3782 and each key adds 20, so key 5 reads from 3862 onward.
        myindex = 3782

        outstr = "DALMELIA - Function Key Allocation Table" & vbCrLf
        outstr = outstr & "---------------------------------------------------------" & vbCrLf & vbCrLf

        outstr = outstr & "Function Key 1" & vbCrLf & vbCrLf

        ' domodes returns the extended string rather than changing outstr, so its result must be
        ' assigned back.
        outstr = domodes(myindex, outstr)
        myindex = myindex + 20

        outstr = outstr & "Function Key 2" & vbCrLf & vbCrLf

        outstr = domodes(myindex, outstr)
        myindex = myindex + 20

        outstr = outstr & "Function Key 3" & vbCrLf & vbCrLf

        outstr = domodes(myindex, outstr)
        myindex = myindex + 20

        outstr = outstr & "Function Key 4" & vbCrLf & vbCrLf

        outstr = domodes(myindex, outstr)
        myindex = myindex + 20

        outstr = outstr & "Function Key 5" & vbCrLf & vbCrLf

        outstr = domodes(myindex, outstr)
        myindex = myindex + 20

        TextBoxX1.Text = outstr

        ButtonX1.Focus()
    End Sub

    ''' <summary>
    ''' Appends one key's record, whose first byte is the mode (0 to 4); any other value adds only
    ''' the separator. Mode 3 reads a 7-bit mask from +2 to +19 and mode 4 an 8-bit mask from +2 to
    ''' +17, so both fit the 20-byte record.
    ''' </summary>
    Private Function domodes(ByVal myindex As Integer, ByVal mystring As String) As String
        If TEMPCONFIG(myindex) = 0 Then
            mystring = mystring & "MODE : OFF" & vbCrLf
        ElseIf TEMPCONFIG(myindex) = 1 Then
            mystring = mystring & "MODE : SELECT ALL" & vbCrLf
        ElseIf TEMPCONFIG(myindex) = 2 Then
            mystring = mystring & "MODE : CLEAR ALL" & vbCrLf
        ElseIf TEMPCONFIG(myindex) = 3 Then
            Dim chanstr As String
            Dim channel As Byte
            Dim chanchr As Byte
            Dim mybit As Byte

            mystring = mystring & "MODE : CHANNEL MODE" & vbCrLf

            mystring = mystring & "SET/CLEAR : "
            ' Bit 7 of the byte after the mode byte selects CLEAR. The low 7 bits of that same
            ' byte, read next, give the channel, 0 to 127.
            If (TEMPCONFIG(myindex + 1) And 128) Then
                mystring = mystring & "CLEAR" & vbCrLf
            Else
                mystring = mystring & "SET" & vbCrLf
            End If

            myindex = myindex + 1

            channel = (TEMPCONFIG(myindex) And 127)

            chanstr = "---"

            ' Below protocol 2, channels 1 to 20 use their own name and 21 to 27 use names 77 to
            ' 83, so channel 22 reads name 78. Channel 28 and above shows N/A, and 0 keeps ---.
            If TEMPCONFIG(65) < 2 Then
                If channel > 0 Then
                    If channel < 21 Then
                        chanstr = getname(channel)
                    ElseIf channel < 28 Then
                        chanstr = getname(channel + 56)
                    Else
                        chanstr = "N/A"
                    End If
                End If

                mystring = mystring & "CHANNEL : " & channel & " - " & chanstr & vbCrLf
            Else
                ' From protocol 2 up, channels 1 to 80 use their own name and 81 and above shift
                ' down by 4, so 81 reads name 77.
                If channel > 0 Then
                    If channel < 81 Then
                        chanstr = getname(channel)
                    Else
                        chanstr = getname(channel - 4)
                    End If
                End If

                mystring = mystring & "CHANNEL : " & channel & " - " & chanstr & vbCrLf
            End If

            mystring = mystring & "RS485 PROTOCOL : " & TEMPCONFIG(65) & vbCrLf

            myindex = myindex + 1

            mystring = mystring & "ALLOCATED BUTTONS : " & vbCrLf

            ' mybit walks bits 0 to 6 and moves to the next byte on reaching 128. Bit 7 of each
            ' mask byte is never read, so a Byte is wide enough.
            mybit = 1

            channel = 0

            While channel < 126
                If (TEMPCONFIG(myindex) And mybit) Then
                    mystring = mystring & "Button " & channel + 1 & " - "
                    chanstr = ""
                    For chanchr = 0 To 9
                        ' Button names are 10 bytes each from 1216, so button 1 (channel 0) reads
                        ' 1216 to 1225 and button 126 reads 2466 to 2475.
                        chanstr = chanstr & Chr(TEMPCONFIG(1216 + (channel * 10) + chanchr))
                    Next
                    mystring = mystring & chanstr & vbCrLf
                End If
                mybit = mybit * 2
                If mybit = 128 Then
                    myindex = myindex + 1
                    mybit = 1
                End If
                channel = channel + 1
            End While

        ElseIf TEMPCONFIG(myindex) = 4 Then
            Dim channel As Byte
            Dim chanchr As Byte
            Dim chanstr As String
            ' This is an Integer rather than a Byte because the mask walks all 8 bits, and the
            ' doubling reaches 256 before the reset.
            Dim mybit As Integer

            mystring = mystring & "MODE : GROUP" & vbCrLf

            myindex = myindex + 2

            mystring = mystring & "ALLOCATED BUTTONS : " & vbCrLf

            mybit = 1

            channel = 0

            ' All 128 buttons are checked here, two more than in channel mode, so button 128 reads
            ' its name from 2486 to 2495.
            While channel < 128
                If (TEMPCONFIG(myindex) And mybit) Then
                    mystring = mystring & "Button " & channel + 1 & " - "
                    chanstr = ""
                    For chanchr = 0 To 9
                        chanstr = chanstr & Chr(TEMPCONFIG(1216 + (channel * 10) + chanchr))
                    Next
                    mystring = mystring & chanstr & vbCrLf
                End If
                mybit = mybit * 2
                If mybit = 256 Then
                    myindex = myindex + 1
                    mybit = 1
                End If
                channel = channel + 1
            End While

        End If
        Return mystring & vbCrLf & "---------------------------------------------------------" & vbCrLf & vbCrLf
    End Function

    Private Function getname(ByVal channel As Byte) As String
        Dim myindex As Integer
        Dim chancount As Byte
        Dim chanstr As String

        chanstr = ""

        ' Names are 10-byte entries from 2496, so channel 1 reads 2496 to 2505. Callers here pass
        ' only channels of 1 or more, so the offset never falls below 2496. Each byte goes through
        ' Chr and nothing is trimmed.
        myindex = channel
        myindex = myindex - 1
        myindex = myindex * 10
        myindex = myindex + 2496

        For chancount = 0 To 9
            chanstr = chanstr & Chr(TEMPCONFIG(myindex))
            myindex = myindex + 1
        Next

        Return chanstr

    End Function

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Prints the text box content in the box's own font, and the job name carries the current
        ' date and time.
        Dim doprint As New TextPrint(TextBoxX1.Text)

        doprint.Font() = TextBoxX1.Font()
        doprint.DocumentName = "DALMELIA - Function Key Allocations (" & Now() & ")"
        doprint.Print()

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Any failure jumps to the handler, which closes file number 1 and shows the error number
        ' and description.
        On Error GoTo filesaveerror

        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\RenroRa\" & Application.ProductName
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.OverwritePrompt = True
        ' Clearing FileName first means a cancelled dialog leaves it empty, so nothing is written.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Text Files(*.txt)|*.txt|All files (*.*)|*.*"
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName <> "" Then
            If SaveFileDialog1.FileName <> "" Then
                ' The old file is deleted because Binary mode overwrites bytes without shortening
                ' the file, which would leave stale bytes after shorter text.
                If IO.File.Exists(SaveFileDialog1.FileName) Then
                    IO.File.Delete(SaveFileDialog1.FileName)
                End If
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Binary)
                FilePut(1, TextBoxX1.Text)
                FileClose(1)
            End If
        End If
        Exit Sub

filesaveerror:
        FileClose(1)
        MsgBox("An error was detected" & vbCrLf & vbCrLf & "Error code : " & Err.Number & vbCrLf & vbCrLf & "Error description : " & Err.Description, MsgBoxStyle.Critical, "BVRD file save error")

    End Sub
End Class
