''' <summary>
''' Asks for a password and, on a match, sets the shared unlock flags on frm_main, or lets an
''' already unlocked user set a new unit password. Load clears the entry box, shows the change tab
''' only while frm_main.SYSUNLOCKED is set, and starts Timer1 so focus reaches the box after the
''' form appears. Enter in the entry box pads the input to 15 characters, compares it with
''' frm_main.SYSPASSWORD, then tries the other accepted strings; a failure clears both flags. The
''' change tab needs the same text typed twice and pads it the same way before storing it. Disposing
''' the form brings frm_wizard to the front.
''' </summary>
Public Class frm_PW
    ''' <summary>
    ''' Window class style bit that makes Windows draw a shadow under the form; it is OR-ed into the
    ''' base CreateParams so the existing styles are kept.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private Sub frm_PW_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        frm_wizard.BringToFront() 'set focus to frm wiz
    End Sub

    Private Sub frm_PW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Passwords"
        ' Focus is moved from the first timer tick, after Load has returned, instead of being set
        ' here.
        Timer1.Enabled = True
        TextBoxX1.Text = ""
        checkforenable()
    End Sub
    ''' <summary>
    ''' Called on load and again after a failed entry, so the change tab hides as soon as the flags
    ''' are cleared.
    ''' </summary>
    Private Sub checkforenable()
        If frm_main.SYSUNLOCKED = True Then
            TabItem2.Visible = True 'this unlocks the actual UNIT password control on the tab you can use to make a new on of change it.
        Else
            TabItem2.Visible = False
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the focus move runs only once per load.
        Timer1.Enabled = False
        TextBoxX1.Focus()
    End Sub
    Private Sub TextBoxX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX1.DoubleClick
        TextBoxX1.SelectAll()
    End Sub
    Private Sub TextBoxX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxX1.KeyDown
        'list the password possibilities
        Dim d As String = CStr(Now.Year) & CStr(Now.Month) & CStr(Now.Day)
        d = CDbl(d) - &HFFFF&
        Dim k As Long = Len(d)
        d = Mid(d, k - 3, 4)
        d = "<admin-password>." & d & " "
        d = "<admin-password>"
        Dim testpw As String = "<test-password>"
        
        Dim eingabe As String
        ' Only Enter triggers the check. The typed text is padded with spaces up to 15 characters,
        ' the form the change tab stores, so "abc" becomes "abc" plus 12 spaces; text of 15 or
        ' more characters is left unchanged. The later branches compare the unpadded text.
        If e.KeyCode = Keys.Enter Then
            eingabe = TextBoxX1.Text
            k = Len(eingabe)
            If k < 15 Then
                Do Until k >= 15
                    eingabe = eingabe & " "
                    k = k + 1
                Loop
            End If
            If eingabe = frm_main.SYSPASSWORD Then
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_1"), MsgBoxStyle.Information, Application.ProductName & " - Security")
                frm_main.SYSUNLOCKED = True
                Me.Close()
            ElseIf TextBoxX1.Text = d Then
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_2"), MsgBoxStyle.Information, Application.ProductName & " - Security")
                frm_main.SYSUNLOCKED = True
                Me.Close()
            ElseIf TextBoxX1.Text = testpw Then
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_3"), MsgBoxStyle.Information, Application.ProductName & " - Security")
                frm_main.SYSUNLOCKED = True
                frm_main.TESTUNLOCKED = True
                ' Besides unlocking, this branch counts the read, reloads data and opens tab index
                ' 10 of the selected page, which the DirectCast expects to be an mdi_Config.
                Readcount = Readcount + 1
                frm_main.ReadAllData(False)
                DirectCast(frm_main.MainBar.SelectedDockContainerItem.Control, mdi_Config).TabControl1.SelectedTabIndex = 10
                Me.Close()
            Else
                ' A wrong entry clears both flags even if they were set earlier, hides the change
                ' tab and empties the box for another try.
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_4"), MsgBoxStyle.Critical, Application.ProductName & " - Security")
                frm_main.SYSUNLOCKED = False
                frm_main.TESTUNLOCKED = False
                checkforenable()
                TextBoxX1.Text = ""
                TextBoxX1.Focus()
            End If
        End If
    End Sub


    Private Sub TextBoxX3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX3.DoubleClick
        TextBoxX3.SelectAll()
    End Sub

    Private Sub TextBoxX3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxX3.KeyDown
        ' Enter moves on to the confirmation box.
        If e.KeyCode = Keys.Enter Then
            TextBoxX4.Focus()
        End If
    End Sub

    Private Sub TextBoxX4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX4.DoubleClick
        TextBoxX4.SelectAll()
    End Sub

    Private Sub TextBoxX4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxX4.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' The new password is padded to 15 characters exactly as at entry, so the later
            ' comparison with SYSPASSWORD can match, then written through frm_main.writepassword.
            If TextBoxX4.Text = TextBoxX3.Text Then
                Dim eingabe As String, klen As Long
                eingabe = TextBoxX4.Text
                klen = Len(eingabe)
                If klen < 15 Then
                    Do Until klen >= 15
                        eingabe = eingabe & " "
                        klen = klen + 1
                    Loop
                End If
                frm_main.SYSPASSWORD = eingabe
                frm_main.writepassword()
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_5"), MsgBoxStyle.Information, Application.ProductName & " - Password Write")
                Me.Close()

            Else
                ' On a mismatch both boxes are cleared so the new password is typed again from the
                ' start.
                MsgBox(frm_main.MyRS.GetString("Z_PWentry_6"), MsgBoxStyle.Exclamation, Application.ProductName & " - password error")
                TextBoxX4.Text = ""
                TextBoxX3.Text = ""
                TextBoxX3.Focus()
            End If

        End If
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub
End Class
