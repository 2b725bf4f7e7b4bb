''' <summary>
''' Drives a shown Main through Ui's Raise, Click, WhenOpen and WaitFor and checks how its tab
''' pictures, header labels, header drag, menu and dialogs respond. A tab picture's Image is
''' compared by reference with its ErrorImage and InitialImage. A modal dialog blocks the call that
''' opens it, so its WhenOpen action is registered first and runs from the dialog's own message
''' loop.
''' </summary>
Public Class JobTests
    <Fact>
    Public Sub TabPicturesAndHeaderLabelsRespondToThePointer()
        Using main As New Main()
            main.Show()
            Dim tabs = {main.PictureBox1, main.PictureBox2, main.PictureBox3, main.PictureBox4, main.PictureBox5, main.PictureBox6, main.PictureBox7}
            For n = 1 To 6
                ' For n 1 to 4 (PictureBox2 to PictureBox5) hover is raised, and for n 5 and 6
                ' (PictureBox6 and PictureBox7) mouse move; a MouseEventArgs is also an EventArgs,
                ' so OnMouseHover accepts it.
                Raise(tabs(n), If(n < 5, "OnMouseHover", "OnMouseMove"), New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                Assert.Same(tabs(n).ErrorImage, tabs(n).Image)
                Raise(tabs(n), "OnMouseLeave", EventArgs.Empty)
                Assert.Same(tabs(n).InitialImage, tabs(n).Image)
            Next
            ' PictureBox1 is kept out of the loop: after hover and leave it must still show its
            ' ErrorImage, since it is the tab open at start-up.
            Raise(main.PictureBox1, "OnMouseHover", EventArgs.Empty)
            Raise(main.PictureBox1, "OnMouseLeave", EventArgs.Empty)
            Assert.Same(main.PictureBox1.ErrorImage, main.PictureBox1.Image)

            ' PictureBox8 is cast to Control so all three tuples share one element type; each
            ' pairs a control with the back colour it takes under the pointer.
            Dim colours = {(main.Close_L, Color.FromArgb(217, 55, 16)), (main.Min_L, Color.FromArgb(26, 204, 233)), (CType(main.PictureBox8, Control), Color.FromArgb(26, 204, 233))}
            For Each item In colours
                Raise(item.Item1, "OnMouseHover", EventArgs.Empty)
                Assert.Equal(item.Item2, item.Item1.BackColor)
                Raise(item.Item1, "OnMouseLeave", EventArgs.Empty)
                Assert.Equal(Color.Transparent, item.Item1.BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TabPictureSevenOpensTheHelpWindow()
        Using main As New Main()
            main.Show()
            Click(main.PictureBox7)
            Assert.True(My.Forms.HelpWeb.Visible)
            ' The seventh tab opens HelpWeb as a separate window and leaves the open panel, Panel1
            ' from start-up, showing.
            Assert.True(main.Panel1.Visible)
            My.Forms.HelpWeb.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheHeaderMovesTheWindowUntilTheButtonIsReleased()
        Using main As New Main()
            main.Show()
            Dim start = main.Location
            ' Pressing at (100, 20) and moving to (110, 25) must shift the window by the same (10,
            ' 5); once the button is released, a move to (150, 60) must leave it there.
            Raise(main.topPanel, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 20, 0))
            Raise(main.topPanel, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 110, 25, 0))
            Assert.Equal(New Point(start.X + 10, start.Y + 5), main.Location)
            Raise(main.topPanel, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 110, 25, 0))
            Raise(main.topPanel, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 150, 60, 0))
            Assert.Equal(New Point(start.X + 10, start.Y + 5), main.Location)
        End Using
    End Sub

    <Fact>
    Public Sub TheMinusLabelMinimisesTheWindow()
        Using main As New Main()
            main.Show()
            Click(main.Min_L)
            ' Minimising lands a moment later, so the message loop is pumped until it shows.
            WaitFor(Function() main.WindowState = FormWindowState.Minimized)
            Assert.Equal(FormWindowState.Minimized, main.WindowState)
        End Using
    End Sub

    <Theory>
    <InlineData(True, False)>
    <InlineData(False, True)>
    <InlineData(False, False)>
    Public Sub TheCloseLabelAsksWhetherToMinimiseOrExit(minimise As Boolean, [exit] As Boolean)
        ' No Using block: both closing cases dispose Main themselves, so only the minimise case
        ' disposes it at the end. With neither radio button checked, Main is still expected to be
        ' disposed, the same as choosing exit.
        Dim main As New Main()
        main.Show()
        Dim modal = False
        ' Registered before the click, because the dialog is modal and blocks Click until Button1
        ' closes it; the action also records whether main owns it.
        WhenOpen(Of Close_Dialog)(Sub(dialog)
                                      modal = dialog.Modal AndAlso dialog.Owner Is main
                                      dialog.RadioButton1.Checked = minimise
                                      dialog.RadioButton2.Checked = [exit]
                                      dialog.Button1.PerformClick()
                                  End Sub)
        Click(main.Close_L)
        Assert.True(modal)
        Assert.Equal(minimise, Not main.IsDisposed)
        If minimise Then
            Assert.True(main.Visible)
            WaitFor(Function() main.WindowState = FormWindowState.Minimized)
            Assert.Equal(FormWindowState.Minimized, main.WindowState)
            main.Dispose()
        End If
    End Sub

    <Fact>
    Public Sub ALeftClickOnTheMenuPictureOpensTheMenuAtIt()
        Using main As New Main()
            main.Show()
            Click(main.PictureBox8)
            Assert.True(main.ContextMenuStrip1.Visible)
            ' The menu's top-left corner must sit on the picture's top-left corner in screen
            ' coordinates, and only ToolStripMenuItem entries count toward the three.
            Assert.Equal(main.PictureBox8.PointToScreen(Point.Empty), main.ContextMenuStrip1.Location)
            Assert.Equal(3, main.ContextMenuStrip1.Items.OfType(Of ToolStripMenuItem)().Count())
            main.ContextMenuStrip1.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheLinkOpensRegistrationModelesslyAndTheMenuItemModally()
        Using main As New Main()
            main.Show()
            Raise(main.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0)))
            Assert.True(My.Forms.zhuce.Visible)
            Assert.False(My.Forms.zhuce.Modal)
            My.Forms.zhuce.Close()

            Dim modal = False
            WhenOpen(Of zhuce)(Sub(form)
                                   modal = form.Modal
                                   form.Close()
                               End Sub)
            main.注册ToolStripMenuItem.PerformClick()
            Assert.True(modal)
        End Using
    End Sub

    <Fact>
    Public Sub TheAboutBoxOpensModallyHidesOnOkAndOpensAgain()
        Using main As New Main()
            main.Show()
            Dim shown As New List(Of Aboutme)
            For i = 1 To 2
                WhenOpen(Of Aboutme)(Sub(about)
                                         If about.Modal Then shown.Add(about)
                                         about.OKButton.PerformClick()
                                     End Sub)
                main.关于我们ToolStripMenuItem.PerformClick()
                Assert.False(shown.Last().Visible)
            Next
            Assert.Equal(2, shown.Count)
            ' OK hides the about box rather than closing it, so the menu item shows the same modal
            ' instance again.
            Assert.Same(shown(0), shown(1))
        End Using
    End Sub
End Class
