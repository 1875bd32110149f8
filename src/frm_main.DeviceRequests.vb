' Sends fixed-format request packets to the USB device, copies the replies into form-level arrays
' and values, and shows a status tooltip for device events. Each request clears the shared
' 256-byte SEND_BUF, puts a command byte at index 0 and any parameters after it, then calls
' USBAPI.SendReceivePacket. A return value of 1 counts as success. Reply data is read from
' RECEIVE_BUF starting at index 6. All these routines use the same two buffers, so each call
' overwrites the previous request and reply.
Imports System
Imports System.globalization
Imports System.Threading
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Metro
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Security.Permissions
Imports System.Resources
Imports System.Media
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Deployment.Application



Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext

#Region "Var"



#End Region

#Region "Func"

    Private Sub DisableTestMode()

        ' Clearing all 256 bytes first keeps bytes from an earlier request out of this command,
        ' which carries only the command byte.
        Array.Clear(SEND_BUF, 0, 256)
        SEND_BUF(0) = &H20

        If (USBAPI.SendReceivePacket( _
        SEND_BUF, _
        256, _
        RECEIVE_BUF, _
        256, _
        1000, _
        5000) = 1) Then


        End If


    End Sub

    ''' <summary>
    ''' Sends command &amp;H10 with LCDcount in byte 6 and an option flag in byte 7, then stores the
    ''' reply in SWS_status.
    ''' </summary>
    Private Sub TestModeRQT(ByVal doc As mdi_Config)

        Dim index As Byte


        Array.Clear(SEND_BUF, 0, 256)

        SEND_BUF(0) = &H10

        SEND_BUF(6) = LCDcount

        If (doc.Dis_Surv_OP.Checked = True) Then
            ' Only bit 0 of byte 7 is used; the other bits stay zero from the clear.
            SEND_BUF(7) = SEND_BUF(7) Or &H1
        End If

        If (USBAPI.SendReceivePacket( _
        SEND_BUF, _
        256, _
        RECEIVE_BUF, _
        256, _
        1000, _
        5000) = 1) Then


            ' Copies reply bytes 6 through 28 inclusive, 23 values, into SWS_status(0) to
            ' SWS_status(22); for example, RECEIVE_BUF(6) goes to SWS_status(0).
            For index = 6 To 28

                SWS_status(index - 6) = RECEIVE_BUF(index)
            Next
        End If

    End Sub

    Private Sub Disp_Cust_Supertooltip(ByVal RQT As Byte)

        SuperPos = Me.Location
        ' Anchors the tooltip at the form's bottom edge minus Bar1's height, 4 pixels in from the
        ' left edge.
        SuperPos.Y += Me.Size.Height - Bar1.Height
        SuperPos.X += 4

        Custom_SuperTT.TooltipDuration = 6

        Select Case RQT

            Case 0
                SuperInfo.Color = DevComponents.DotNetBar.eTooltipColor.Green
                SuperInfo.BodyImage = My.Resources._001_06
                SuperInfo.BodyText = lbl_mictype.Text & " " & MyRS.GetString("Z_Devcon")
                
            Case 1
                SuperInfo.Color = DevComponents.DotNetBar.eTooltipColor.Red
                SuperInfo.BodyImage = My.Resources._001_05
                SuperInfo.BodyText = lbl_mictype.Text & " " & MyRS.GetString("Z_Devdis")

            Case 2
                SuperInfo.Color = DevComponents.DotNetBar.eTooltipColor.Lemon
                SuperInfo.BodyImage = My.Resources._001_22
                SuperInfo.BodyText = lbl_mictype.Text & " - " & MyRS.GetString("Z_Downloadingstr")

            Case 3
                SuperInfo.Color = DevComponents.DotNetBar.eTooltipColor.Lemon
                SuperInfo.BodyImage = My.Resources._001_24
                SuperInfo.BodyText = lbl_mictype.Text & " - " & MyRS.GetString("Z_Uploadingstr")

            Case 4
                SuperInfo.Color = DevComponents.DotNetBar.eTooltipColor.Yellow
                SuperInfo.BodyImage = My.Resources._001_11
                SuperInfo.BodyText = lbl_mictype.Text & " - " & MyRS.GetString("Z_VerifyingStr")

            ' Any code outside 0 to 4 returns before the header is set, so nothing is shown,
            ' though SuperPos has already been updated.
            Case Else
                Exit Sub

        End Select

        SuperInfo.HeaderText = MyRS.GetString("Z_BBCdevice")
        Custom_SuperTT.SetSuperTooltip(Me.lbl_USBlink, SuperInfo)
        Custom_SuperTT.ShowTooltip(Me.lbl_USBlink, SuperPos)

    End Sub

    Private Sub getmicsystem()

    End Sub

    ''' <summary>
    ''' rqttype 0, 1 and 2 fill RT_routes, BVR_faults and BVR_comms with 128 bytes each; any other
    ''' value reads 16 LS_faults bytes and three single values.
    ''' </summary>
    Private Sub Getrealtimevalues(ByVal rqttype As Byte)

        Dim index As Byte

        Array.Clear(SEND_BUF, 0, 256)

        SEND_BUF(0) = &H8

        SEND_BUF(1) = rqttype


        If (USBAPI.SendReceivePacket( _
                SEND_BUF, _
                256, _
                RECEIVE_BUF, _
                256, _
                1000, _
                5000) = 1) Then


            index = 0

            If (rqttype = 0) Then


                ' Reads RECEIVE_BUF(6) to RECEIVE_BUF(133); index is a Byte, and 128 fits within
                ' its range.
                While (index < 128)
                    RT_routes(index) = RECEIVE_BUF(index + 6)
                    index += 1
                End While

            ElseIf (rqttype = 1) Then


                While (index < 128)
                    BVR_faults(index) = RECEIVE_BUF(index + 6)
                    index += 1
                End While

            ElseIf (rqttype = 2) Then


                While (index < 128)
                    BVR_comms(index) = RECEIVE_BUF(index + 6)
                    index += 1
                End While

            Else

                While (index < 16)
                    LS_faults(index) = RECEIVE_BUF(index + 6)
                    index += 1
                End While

                ' After the loop, index is 16, so these three values come from RECEIVE_BUF(22), 23
                ' and 24.
                ADC_RA3_H = RECEIVE_BUF(index + 6)
                ADC_RA3_L = RECEIVE_BUF(index + 7)
                PWMcnt = RECEIVE_BUF(index + 8)


            End If


        Else

            ' If the exchange fails, tmr_USB is enabled again and no arrays are changed.
            tmr_USB.Enabled = True

        End If

    End Sub

#End Region

End Class
