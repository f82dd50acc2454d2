''' <summary>
''' Builds up the text in txt1 from a keypad of buttons. Each cmd handler appends its own button's
''' caption to the end of txt1, so the characters typed are whatever captions the designer set. Two
''' buttons switch txt1 between right-to-left and left-to-right layout. After either is clicked,
''' only the other stays enabled. Other buttons clear the text, copy it to the clipboard or quit,
''' and the status strip st1 reports clearing and copying. All handlers share txt1 as their only
''' state, and none needs another to run first.
''' </summary>
Public Class Form1

#Region " Forms Scripts "
    ''' <summary>
    ''' The handler appends rather than replaces, so clicking a button captioned "A" and then one
    ''' captioned "B" leaves "AB". The caret position and any selection are ignored, and the caption
    ''' always goes at the end.
    ''' </summary>
    Private Sub cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1.Click
        txt1.Text = txt1.Text & cmd1.Text
    End Sub

    ''' <summary>
    ''' cmd2 through cmd25 follow the cmd1 pattern and differ only in which button's caption they
    ''' append. Changing a caption in the designer therefore changes the character typed without
    ''' touching code.
    ''' </summary>
    Private Sub cmd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2.Click
        txt1.Text = txt1.Text & cmd2.Text
    End Sub

    Private Sub cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3.Click
        txt1.Text = txt1.Text & cmd3.Text
    End Sub

    Private Sub cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd4.Click
        txt1.Text = txt1.Text & cmd4.Text
    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click
        txt1.Text = txt1.Text & cmd5.Text
    End Sub

    Private Sub cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd6.Click
        txt1.Text = txt1.Text & cmd6.Text
    End Sub

    Private Sub cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd7.Click
        txt1.Text = txt1.Text & cmd7.Text
    End Sub

    Private Sub cmd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd8.Click
        txt1.Text = txt1.Text & cmd8.Text
    End Sub

    Private Sub cmd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd9.Click
        txt1.Text = txt1.Text & cmd9.Text
    End Sub

    Private Sub cmd10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd10.Click
        txt1.Text = txt1.Text & cmd10.Text
    End Sub

    Private Sub cmd11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd11.Click
        txt1.Text = txt1.Text & cmd11.Text
    End Sub

    Private Sub cmd12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd12.Click
        txt1.Text = txt1.Text & cmd12.Text
    End Sub

    Private Sub cmd13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd13.Click
        txt1.Text = txt1.Text & cmd13.Text
    End Sub

    Private Sub cmd14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14.Click
        txt1.Text = txt1.Text & cmd14.Text
    End Sub

    Private Sub cmd15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15.Click
        txt1.Text = txt1.Text & cmd15.Text
    End Sub

    Private Sub cmd16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16.Click
        txt1.Text = txt1.Text & cmd16.Text
    End Sub

    Private Sub cmd17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17.Click
        txt1.Text = txt1.Text & cmd17.Text
    End Sub

    Private Sub cmd18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd18.Click
        txt1.Text = txt1.Text & cmd18.Text
    End Sub

    Private Sub cmd19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd19.Click
        txt1.Text = txt1.Text & cmd19.Text
    End Sub

    Private Sub cmd20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd20.Click
        txt1.Text = txt1.Text & cmd20.Text
    End Sub

    Private Sub cmd21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd21.Click
        txt1.Text = txt1.Text & cmd21.Text
    End Sub

    Private Sub cmd22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd22.Click
        txt1.Text = txt1.Text & cmd22.Text
    End Sub

    Private Sub cmd23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd23.Click
        txt1.Text = txt1.Text & cmd23.Text
    End Sub

    Private Sub cmd24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd24.Click
        txt1.Text = txt1.Text & cmd24.Text
    End Sub

    Private Sub cmd25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd25.Click
        txt1.Text = txt1.Text & cmd25.Text
    End Sub

    ''' <summary>
    ''' This sets only txt1's reading direction and leaves the text unchanged. Disabling this button
    ''' and enabling btn_en makes the pair act as a toggle, so the direction already in force cannot
    ''' be chosen again.
    ''' </summary>
    Private Sub btn_ar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ar.Click
        txt1.RightToLeft = RightToLeft.Yes
        btn_ar.Enabled = False
        btn_en.Enabled = True
    End Sub

    ''' <summary>
    ''' This mirrors btn_ar_Click: it restores left-to-right layout and swaps which of the two
    ''' buttons is enabled.
    ''' </summary>
    Private Sub btn_en_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_en.Click
        txt1.RightToLeft = RightToLeft.No
        btn_ar.Enabled = True
        btn_en.Enabled = False
    End Sub

    ''' <summary>
    ''' Clicking the label only shows a message box with an exclamation icon and changes no state.
    ''' </summary>
    Private Sub lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl1.Click
        MsgBox("إدعوا لأخوكم", MsgBoxStyle.Exclamation, "^__^")
    End Sub

    ''' <summary>
    ''' Assigning an empty string lets later cmd clicks start a fresh sequence. The status strip
    ''' then replaces its whole text to confirm the action.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        txt1.Text = ""
        Me.st1.Text = "Created & Coded By MIDEVIO© ¦ Text has been cleared!"
    End Sub

    ''' <summary>
    ''' The End statement stops the process at once. Forms are not closed through their usual
    ''' closing events, and Dispose or Finalize code does not run, so cleanup placed in those paths
    ''' is skipped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' SetDataObject with the copy flag keeps the data on the clipboard after this process
        ' exits. Passing txt1.Text copies plain text without any rich-text formatting. The
        ' call can throw an ExternalException if the clipboard is busy.
        Clipboard.SetDataObject(txt1.Text, True)
        ' The status text changes only after SetDataObject returns, so if the clipboard call
        ' throws, the previous message stays.
        Me.st1.Text = "Created & Coded By MIDEVIO© ¦ Text has been copied ... Thank you"
    End Sub

    ''' <summary>
    ''' The handler shows the contact text in an information message box and does not open any link
    ''' target.
    ''' </summary>
    Private Sub lnk1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk1.LinkClicked
        MsgBox("Well my E-mail is : author@mail.example", MsgBoxStyle.Information, "E-MAIL")
    End Sub

#End Region

End Class
