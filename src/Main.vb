' Holds the main window, which switches between six content panels from a column of picture
' buttons, moves itself when the top panel is dragged, and offers its own close, minimise and menu
' controls. Each picture uses its InitialImage as the normal look and its ErrorImage as the
' highlighted look. The tab click handlers, hideAllPanel and refreshAllPic keep exactly one panel
' visible and its picture highlighted. The MouseLeave handlers depend on that, because they read
' panel visibility to decide whether to drop the highlight. Load selects the first tab by running
' its click handler.
Namespace TXT转MP3转换器_TXT_to_MP3_1._1
Public Class Main
    Dim oOriginalRegion As Region = Nothing
    ''' <summary>
    ''' Set by topPanel MouseDown and cleared by MouseUp; topPanel MouseMove moves the form only
    ''' while this is True.
    ''' </summary>
    Dim bFormDragging As Boolean = False
    ''' <summary>
    ''' Cursor position inside topPanel at the moment the drag started; MouseMove subtracts it to
    ''' turn the cursor's movement into the form's movement.
    ''' </summary>
    Dim oPointClicked As Point
    ''' <summary>
    ''' Created once with the form, so each menu click shows this same instance again.
    ''' </summary>
    Dim AboutBox As New Aboutme()

    ''' <summary>
    ''' Hovering swaps in the highlighted image (ErrorImage) whether or not this tab is selected.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.Image = PictureBox1.ErrorImage
    End Sub
    ''' <summary>
    ''' Restores the normal image only when this tab's panel is hidden; if Panel1 is the visible
    ''' one, its picture keeps the highlight after the pointer leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        If Not Panel1.Visible Then
            PictureBox1.Image = PictureBox1.InitialImage
        End If
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.Image = PictureBox2.ErrorImage
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        If Not Panel2.Visible Then
            PictureBox2.Image = PictureBox2.InitialImage
        End If
    End Sub
    
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        If Not Panel3.Visible Then
            PictureBox3.Image = PictureBox3.InitialImage
        End If
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        PictureBox3.Image = PictureBox3.ErrorImage
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        PictureBox4.Image = PictureBox4.ErrorImage
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        If Not Panel4.Visible Then
            PictureBox4.Image = PictureBox4.InitialImage
        End If
    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseHover
        PictureBox5.Image = PictureBox5.ErrorImage
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        If Not Panel5.Visible Then
            PictureBox5.Image = PictureBox5.InitialImage
        End If
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        If Not Panel6.Visible Then
            PictureBox6.Image = PictureBox6.InitialImage
        End If
    End Sub

    ''' <summary>
    ''' Uses MouseMove rather than MouseHover, so the highlight appears as soon as the pointer moves
    ''' over the picture, without waiting for it to rest, and is set again on every move.
    ''' </summary>
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        PictureBox6.Image = PictureBox6.ErrorImage
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        If Not Panel7.Visible Then
            PictureBox7.Image = PictureBox7.InitialImage
        End If
    End Sub

    ''' <summary>
    ''' Load runs hideAllPanel, which hides Panel7, and nothing in this class shows it again. So
    ''' leaving PictureBox7 always restores its normal image.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        PictureBox7.Image = PictureBox7.ErrorImage
    End Sub
    ''' <summary>
    ''' refreshAllPic resets every tab picture, so the clicked tab must be highlighted after it, not
    ''' before. Docking to Fill stretches the panel from its small designer position over the whole
    ''' content area.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hiding all seven panels first leaves only the clicked panel visible, which the
        ' MouseLeave checks rely on.
        hideAllPanel()
        Panel1.Show()
        refreshAllPic()
        PictureBox1.Image = PictureBox1.ErrorImage
        Panel1.Dock = DockStyle.Fill
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        hideAllPanel()
        Panel2.Show()
        refreshAllPic()
        PictureBox2.Image = PictureBox2.ErrorImage
        Panel2.Dock = DockStyle.Fill
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        hideAllPanel()
        Panel3.Show()
        refreshAllPic()
        PictureBox3.Image = PictureBox3.ErrorImage
        Panel3.Dock = DockStyle.Fill
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        hideAllPanel()
        Panel4.Show()
        refreshAllPic()
        PictureBox4.Image = PictureBox4.ErrorImage
        Panel4.Dock = DockStyle.Fill
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        hideAllPanel()
        Panel5.Show()
        refreshAllPic()
        PictureBox5.Image = PictureBox5.ErrorImage
        Panel5.Dock = DockStyle.Fill
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        hideAllPanel()
        Panel6.Show()
        refreshAllPic()
        PictureBox6.Image = PictureBox6.ErrorImage
        Panel6.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Opens HelpWeb without hiding panels or resetting pictures, so the current tab stays selected
    ''' and highlighted.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        HelpWeb.Show()
    End Sub

    ''' <summary>
    ''' Includes Panel7 even though no tab click shows it, so every click handler leaves it hidden.
    ''' </summary>
    Private Sub hideAllPanel()
        Panel1.Hide()
        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()
        Panel5.Hide()
        Panel6.Hide()
        Panel7.Hide()
    End Sub
    ''' <summary>
    ''' Puts every picture, PictureBox7 included, back to its normal image; the caller then
    ''' re-highlights the selected one.
    ''' </summary>
    Private Sub refreshAllPic()
        PictureBox1.Image = PictureBox1.InitialImage
        PictureBox2.Image = PictureBox2.InitialImage
        PictureBox3.Image = PictureBox3.InitialImage
        PictureBox4.Image = PictureBox4.InitialImage
        PictureBox5.Image = PictureBox5.InitialImage
        PictureBox6.Image = PictureBox6.InitialImage
        PictureBox7.Image = PictureBox7.InitialImage
    End Sub

    ''' <summary>
    ''' Starts the drag: the grab point is kept in topPanel's coordinates, as MouseMove reads it.
    ''' </summary>
    Private Sub topPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles topPanel.MouseDown
        bFormDragging = True
        oPointClicked = e.Location
    End Sub

    Private Sub topPanel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles topPanel.MouseUp
        bFormDragging = False
    End Sub

    ''' <summary>
    ''' Example: with a grab at (40, 10) and the cursor now at (55, 12) in topPanel coordinates,
    ''' Left grows by 15 and Top by 2. The panel moves with the form, so the next event is measured
    ''' from the new position and the grab point stays under the cursor.
    ''' </summary>
    Private Sub topPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles topPanel.MouseMove
        If (bFormDragging) Then
            Me.Left = Me.Left - oPointClicked.X + e.X
            Me.Top = Me.Top - oPointClicked.Y + e.Y
        End If
    End Sub

    ''' <summary>
    ''' Calling the click handler directly runs the full hide, show, reset, highlight and dock
    ''' sequence, so the window opens on the first tab.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1_Click(sender, e)
    End Sub

    Private Sub Close_L_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Close_L.MouseHover
        ' Red background only while the pointer is over the close label; MouseLeave sets it back
        ' to Transparent.
        Close_L.BackColor = Color.FromArgb(217, 55, 16)
    End Sub

    Private Sub Close_L_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Close_L.MouseLeave
        Close_L.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Close_Dialog asks first: OK (minimise chosen) keeps the program running minimised, as the -
    ''' label leaves it; Cancel (exit chosen, or nothing chosen) ends it.
    ''' </summary>
    Private Sub Close_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_L.Click
        ' A new Close_Dialog is made on each click and shown modally with this form as owner, so
        ' the choice is known before either branch runs.
        If New Close_Dialog().ShowDialog(Me) = DialogResult.OK Then
            Me.Show()
            Me.WindowState = FormWindowState.Minimized
        Else
            Me.Close()
            SplashScreen1.Close()
        End If
    End Sub

    Private Sub Min_L_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Min_L.MouseHover
        ' Same highlight colour that PictureBox8 uses on hover.
        Min_L.BackColor = Color.FromArgb(26, 204, 233)
    End Sub

    Private Sub Min_L_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Min_L.MouseLeave
        Min_L.BackColor = Color.Transparent
    End Sub

    Private Sub Min_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min_L.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Shows zhuce without blocking, whereas the menu item below shows it modally. The two
        ' entry points therefore behave differently while it is open.
        zhuce.Show()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' Opens the menu at PictureBox8's top-left corner, since (0, 0) is in the picture's own
        ' coordinates.
        ContextMenuStrip1.Show(PictureBox8, 0, 0)
    End Sub

    Private Sub PictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseHover
        PictureBox8.BackColor = Color.FromArgb(26, 204, 233)
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.BackColor = Color.Transparent
    End Sub

    Private Sub 访问天傲网ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 访问天傲网ToolStripMenuItem.Click
        ' Process.Start with an address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("http://www.vendor-site.example")
    End Sub

    Private Sub 注册ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注册ToolStripMenuItem.Click
        ' Modal: the main window stays blocked until zhuce is closed.
        zhuce.ShowDialog()
    End Sub

    Private Sub 关于我们ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于我们ToolStripMenuItem.Click
        ' Modal display of the single AboutBox instance created with the form.
        AboutBox.ShowDialog()
    End Sub

End Class
End Namespace
