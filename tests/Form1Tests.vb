''' <summary>
''' Checks that the main window opens with the expected menu, status bar, lists and tabs, and that
''' the fields on each tab are laid out, labelled and set to their starting values, all through
''' Form1's public members. Each window test builds the form through Opened and disposes it with
''' Using, and it pumps the message queue after showing the form or changing tabs so that
''' measurements see real bounds. One test instead starts the built program under mono and requires
''' it to stay running for eight seconds.
''' </summary>
Public Class Form1Tests

    ' Builds Form1 as the program does and shows it, so that its layout is the one a user sees.
    Private Shared Function Opened() As Form1
        Dim f As New Form1()
        f.Show()
        ' DoEvents handles the pending messages from Show, so sizes and tab rectangles come from
        ' the displayed window and not from values set before layout.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        ' The executable must sit in the same folder as the test assembly.
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "simplenews1.exe")
        ' Quotes around the path keep a folder name that contains spaces together as one argument
        ' to mono.
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' WaitForExit returns True only if the process ends within 8000 ms, so a program that
            ' is still running is killed and counts as a pass.
            Dim exited As Boolean = p.WaitForExit(8000)
            If Not exited Then p.Kill()
            Assert.False(exited, "the program closed by itself")
        End Using
    End Sub

    <Fact>
    Public Sub WindowShowsMenuStatusBarListsAndFiveTabs()
        Using f As Form1 = Opened()
            Assert.Equal("Simple News", f.Text)
            Assert.Same(f.MainMenu1, f.Menu)
            Assert.Equal(3, f.MainMenu1.MenuItems.Count)
            Assert.True(f.StatusBar1.Visible)
            Assert.Equal(DockStyle.Bottom, f.StatusBar1.Dock)
            Assert.True(f.ListaNewsletter.Visible)
            Assert.True(f.ListaUtenti.Visible)
            ' The group box must end at or before the tab control's left edge, and the tab control
            ' must end above the status bar.
            Assert.True(f.GroupBox1.Right <= f.TabControl1.Left)
            Assert.True(f.TabControl1.Bottom <= f.StatusBar1.Top)
            Dim titles As New List(Of String)
            For Each page As TabPage In f.TabControl1.TabPages
                titles.Add(page.Text)
                Dim title As Size = TextRenderer.MeasureText(page.Text, f.TabControl1.Font)
                ' titles.Count - 1 is the index of the current page because its title was added
                ' just before.
                Dim tab As Rectangle = f.TabControl1.GetTabRect(titles.Count - 1)
                ' The header must be strictly wider and taller than its measured title, so a tab
                ' exactly as wide as its text still fails.
                Assert.True(tab.Width > title.Width And tab.Height > title.Height, page.Text & " is cut off")
            Next
            ' The order of the titles matters, not only which titles are present.
            Assert.Equal({"Newsletter", "Opzioni", "Utenti", "TabPage3", "TabPage5"}, titles)
        End Using
    End Sub

    <Fact>
    Public Sub EveryTabShowsItsFieldsLabelledInsideThePage()
        Using f As Form1 = Opened()
            For Each page As TabPage In f.TabControl1.TabPages
                f.TabControl1.SelectedTab = page
                Application.DoEvents()
                Dim shown As New List(Of Control)
                For Each c As Control In page.Controls
                    shown.Add(c)
                Next
                ' With controls sorted by TabIndex, the check below requires tab order to never
                ' move up the page. For example, TabIndex 0 at Top 40 followed by TabIndex 1 at
                ' Top 20 fails, while equal Tops pass.
                shown.Sort(Function(a, b) a.TabIndex.CompareTo(b.TabIndex))
                For i As Integer = 0 To shown.Count - 1
                    Dim c As Control = shown(i)
                    Assert.True(c.Visible And c.Enabled, page.Text & ": " & c.Name)
                    Assert.True(page.ClientRectangle.Contains(c.Bounds), page.Text & ": " & c.Name & " is cut off")
                    If i > 0 Then Assert.True(shown(i - 1).Top <= c.Top, page.Text & ": Tab comes to " & c.Name & " out of order")
                    For Each other As Control In shown
                        If other IsNot c Then Assert.False(c.Bounds.IntersectsWith(other.Bounds), c.Name & " overlaps " & other.Name)
                    Next
                    If TypeOf c Is TextBoxBase Then
                        ' The label must share the box's Top exactly and end at or before the
                        ' box's left edge.
                        Assert.True(shown.Exists(Function(l) TypeOf l Is Label AndAlso l.Text <> "" AndAlso l.Top = c.Top AndAlso l.Right <= c.Left), c.Name & " has no label")
                    ElseIf TypeOf c Is ButtonBase Then
                        Assert.False(String.IsNullOrEmpty(c.Text), c.Name & " has no text")
                    End If
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PasswordIsMasked()
        Using f As Form1 = Opened()
            Assert.Equal("*"c, f.opt_password.PasswordChar)
        End Using
    End Sub

    <Fact>
    Public Sub RadioPairsStartOnTheirDefaultAndExcludeEachOther()
        Using f As Form1 = Opened()
            Assert.True(f.nws_testo.Checked)
            Assert.True(f.opt_inglese.Checked)
            ' By default, checking a radio button clears the other buttons in the same container,
            ' so these asserts also show that each pair shares a parent.
            f.nws_html.Checked = True
            f.opt_italiano.Checked = True
            Assert.False(f.nws_testo.Checked)
            Assert.False(f.opt_inglese.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub MessageTakesSeveralLines()
        Using f As Form1 = Opened()
            Assert.True(f.nws_messaggio.Multiline)
            ' For example, a Font.Height of 13 requires a Height above 39.
            Assert.True(f.nws_messaggio.Height > 3 * f.nws_messaggio.Font.Height)
            For Each box As RichTextBox In {f.nws_messaggio, f.opt_firma}
                f.TabControl1.SelectedTab = CType(box.Parent, TabPage)
                ' This builds one 699-character line with no breaks, so its last character stays
                ' inside the client width only if the box wraps words.
                box.Text = String.Join(" ", Enumerable.Repeat("parola", 100))
                Application.DoEvents()
                Assert.True(box.GetPositionFromCharIndex(box.TextLength - 1).X < box.ClientSize.Width, box.Name & " cuts off a long line")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MenuItemsShowWithMenuItem3Checked()
        Using f As Form1 = Opened()
            For Each item As MenuItem In {f.MenuItem1, f.MenuItem5, f.MenuItem6, f.MenuItem2, f.MenuItem3, f.MenuItem4, f.MenuItem7, f.MenuItem9, f.MenuItem10}
                Assert.True(item.Visible And item.Enabled, item.Text)
                Assert.False(String.IsNullOrEmpty(item.Text))
            Next
            ' Of the pair, MenuItem3 must start checked and MenuItem4 unchecked.
            Assert.True(f.MenuItem3.Checked)
            Assert.False(f.MenuItem4.Checked)
        End Using
    End Sub

End Class
