' The form is created, shown and drawn within each test, on the test's own thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a TablesDivision form and inspects its tab control, the fact boxes on each
''' page, and the colours those boxes end up with after painting.
''' </summary>
Public Class TablesDivisionTests

    ' A 40-pixel panel across the top of the 1024x768 screen, as a window manager announces it on the root
    ' window; Mono takes the working area from there where the X server has no Xinerama (the README's command).
    Shared Sub New()
        Diagnostics.Process.Start("xprop", "-root -f _NET_CURRENT_DESKTOP 32c -set _NET_CURRENT_DESKTOP 0").WaitForExit()
        ' The property holds one x,y,width,height quad per desktop, and desktop 0 is current, so
        ' the working area runs from y=40 to 40+728=768.
        Diagnostics.Process.Start("xprop", "-root -f _NET_WORKAREA 32cccc -set _NET_WORKAREA 0,40,1024,728").WaitForExit()
    End Sub

    ''' <summary>
    ''' Refresh forces a paint and DoEvents drains queued messages, so the form's drawing handlers
    ''' have run before any assertion.
    ''' </summary>
    Private Shared Function ShownForm() As TablesDivision
        Dim form As New TablesDivision()
        form.Show()
        form.Refresh()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Tabs(form As TablesDivision) As TabControl
        Return CType(form.Controls(0), TabControl)
    End Function

    Private Shared Function Page(form As TablesDivision, index As Integer) As TabPage
        Return Tabs(form).TabPages(index)
    End Function

    Private Shared Function Facts(page As TabPage) As RichTextBox()
        ' Sorting by Top gives the on-screen top-to-bottom order, whatever order the Controls
        ' collection holds.
        Return page.Controls.OfType(Of RichTextBox)().OrderBy(Function(b) b.Top).ToArray()
    End Function

    Private Shared Function Colours(box As RichTextBox) As String
        ' Mono reads a line's last character with the colour of the one before it: a space goes behind it.
        box.AppendText(" ")
        Dim names As String = ""
        ' This covers every character, including the appended space, but skips spaces, so the
        ' result reads like "1=Red 0=Blue"; the box's text is changed as a side effect.
        For i As Integer = 0 To box.TextLength - 1
            If box.Text(i) <> " "c Then
                box.Select(i, 1)
                names &= box.Text(i) & "=" & box.SelectionColor.Name & " "
            End If
        Next
        Return names.Trim()
    End Function

    <Fact>
    Public Sub LoadPlacesWindowAtLeftOnBottomOfWorkingArea()
        Using form As TablesDivision = ShownForm()
            Assert.Equal(2, form.Left)
            Assert.Equal(40, Screen.PrimaryScreen.WorkingArea.Top)
            ' The window's bottom edge must sit at y=768.
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Bottom, form.Top + form.Height)
        End Using
    End Sub

    <Fact>
    Public Sub EachTabShowsItsDivisionTableInOrder()
        Using form As New TablesDivision()
            Assert.Equal(10, Tabs(form).TabPages.Count)
            For table As Integer = 1 To 10
                Dim n As Integer = table
                Assert.Equal(": " & n, Page(form, n - 1).Text)
                ' For n=7 and k=5 this gives "35 : 7 = 5".
                Dim expected = Enumerable.Range(1, 10).Select(Function(k) (k * n) & " : " & n & " = " & k)
                Assert.Equal(expected, Facts(Page(form, n - 1)).Select(Function(b) b.Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DrawnTabsColourDigitsByPlaceValueOnEveryPage()
        Using form As TablesDivision = ShownForm()
            ' The last fact of table 10 is "100 : 10 = 10", on a page that is not selected, so
            ' drawing must colour every page.
            Dim box As RichTextBox = Facts(Page(form, 9)).Last()
            Assert.Equal(0, Tabs(form).SelectedIndex)
            Assert.Equal("1=Green 0=Red 0=Blue :=Black 1=Red 0=Blue ==Black 1=Red 0=Blue", Colours(box))
        End Using
    End Sub

    <Fact>
    Public Sub FactWithoutSignsIsColouredOnNextDrawingWithoutThrow()
        Dim thrown As Exception = Nothing
        ' Exceptions thrown in UI message handlers reach ThreadException instead of the test, so
        ' they are recorded here.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(s, e) thrown = e.Exception
        AddHandler Application.ThreadException, record
        Try
            Using form As TablesDivision = ShownForm()
                ' Page 6 holds table 7, and fact 4 is "35 : 7 = 5"; it is replaced by text with no
                ' colon or equals sign.
                Dim box As RichTextBox = Facts(Page(form, 6))(4)
                box.Text = "35 7"
                box.SelectAll()
                ' Making everything blue first means a red "3" can only come from the next
                ' drawing.
                box.SelectionColor = Color.Blue
                form.Refresh()
                Application.DoEvents()
                Assert.Null(thrown)
                Assert.Equal("3=Red 5=Blue 7=Blue", Colours(box))
            End Using
        Finally
            ' Removing the handler keeps later tests from sharing it.
            RemoveHandler Application.ThreadException, record
        End Try
    End Sub

End Class
