''' <summary>
''' One test a job of shared/JOBS.md, through Form1 as the program's start creates and shows it.
''' Exit has no test: its End would end the test run itself.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Status-bar text the form shows on start; the clear and copy buttons append their own message
    ''' to it.
    ''' </summary>
    Private Const Status As String = "Created & Coded By MIDEVIO© ¦"
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test works on its own new
    ''' form.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
        ' Pumps pending window messages so the form's load and show handlers have run before any
        ' assertion.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Start_OpensWithBackgroundImagesAndStatus()
        Assert.NotNull(form.BackgroundImage)
        Assert.NotNull(form.btn1.BackgroundImage)
        Assert.NotNull(form.Button2.BackgroundImage)
        Assert.Equal(Status, form.st1.Text)
    End Sub

    <Fact>
    Public Sub SymbolButtons_AppendTheirCaptionsAtTheEnd()
        Dim expected As String = ""
        For i As Integer = 1 To 25
            Dim symbol As Button = CType(form.Controls("cmd" & i), Button)
            ' Moving the caret to the start each time shows that a symbol is added at the end of
            ' the text, not at the caret.
            form.txt1.SelectionStart = 0
            symbol.PerformClick()
            expected &= symbol.Text
        Next
        Assert.Equal(expected, form.txt1.Text)
    End Sub

    <Fact>
    Public Sub DirectionButtons_SwitchTheTextDirection()
        ' The form starts left-to-right, with its English button already disabled.
        Assert.False(form.btn_en.Enabled)
        form.btn_ar.PerformClick()
        Assert.Equal(RightToLeft.Yes, form.txt1.RightToLeft)
        Assert.False(form.btn_ar.Enabled)
        Assert.True(form.btn_en.Enabled)
        form.btn_en.PerformClick()
        Assert.Equal(RightToLeft.No, form.txt1.RightToLeft)
        Assert.True(form.btn_ar.Enabled)
        Assert.False(form.btn_en.Enabled)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesTheTextAndKeepsTheDirection()
        form.txt1.Text = "abc"
        ' Switching to right-to-left first shows that clearing leaves the direction unchanged.
        form.btn_ar.PerformClick()
        form.btn1.PerformClick()
        Assert.Equal("", form.txt1.Text)
        Assert.Equal(RightToLeft.Yes, form.txt1.RightToLeft)
        Assert.Equal(Status & " Text has been cleared!", form.st1.Text)
    End Sub

    <Fact>
    Public Sub Copy_PutsTheTextOnTheClipboard()
        form.txt1.Text = "abc ©"
        form.Button2.PerformClick()
        Assert.Equal("abc ©", Clipboard.GetText())
        Assert.Equal(Status & " Text has been copied ... Thank you", form.st1.Text)
    End Sub

    <Fact>
    Public Sub About_ShowsItsMessageBox()
        Assert.Equal("^__^", CaptionOfMessageBoxShownBy(Sub() Raise(form.lbl1, "OnClick", EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub EMail_ShowsItsMessageBox()
        ' Uses the link label's first link, so the label needs at least one.
        Dim args As New LinkLabelLinkClickedEventArgs(form.lnk1.Links(0))
        Assert.Equal("E-MAIL", CaptionOfMessageBoxShownBy(Sub() Raise(form.lnk1, "OnLinkClicked", args)))
    End Sub

    ''' <summary>Raises a control's event as a user's click does, through its protected On method.</summary>
    Private Shared Sub Raise(control As Control, onMethod As String, args As EventArgs)
        ' Looks up the protected method on the control's runtime type and calls it with the single
        ' argument.
        control.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    ''' <summary>Runs a click that opens a modal message box, closes the box from a timer and returns its caption.</summary>
    Private Function CaptionOfMessageBoxShownBy(click As Action) As String
        Dim caption As String = Nothing
        ' The timer ticks through the message loop that the modal box runs, so it can act while
        ' the click is still blocked.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        ' Any open form other than the test form is taken as the box; the timer
                        ' stops so it cannot close another form later.
                        If open IsNot form Then
                            timer.Stop()
                            caption = open.Text
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        ' Stays Nothing if no box opened before the click returned.
        Return caption
    End Function
End Class
