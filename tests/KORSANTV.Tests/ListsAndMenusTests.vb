Imports KORSAN_TV.My

''' <summary>
''' Drives Form1 the way a user would, through the mode radio buttons, the filter check boxes,
''' group-box clicks and menu items. It checks which lists, filters and players are visible, which
''' rows the lists hold, and where controls sit. Filtered rows are compared against the genre lists
''' genel, haber, yerel, genel2 and yerel2, so the expected order comes from those lists. Each test
''' shows its own Form1 inside Using, except the last, which has to close the form itself.
''' </summary>
Public Class ListsAndMenusTests

    <Fact>
    Public Sub TvAndRadyoSwitchTheListsAndTheFilters()
        Using form As New Form1()
            form.Show()
            ' Starting KANAL A first makes the mode switches visible on the Flash control: under
            ' Radyo it stays shown with that movie, and back under TV it is hidden.
            ClickRow(form.ListBox1, "KANAL A")
            ' These four filters belong to TV only, so Radyo hides them.
            Dim tvOnly = {form.CheckBox7, form.CheckBox8, form.CheckBox9, form.CheckBox10}

            form.RadioButton2.Checked = True
            Assert.False(form.ListBox1.Visible)
            Assert.True(form.ListBox2.Visible)
            ' CheckBox4 is relabelled with the mode: Yabancı under Radyo and Müzik under TV.
            Assert.Equal("Yabancı", form.CheckBox4.Text)
            Assert.All(tvOnly, Sub(box) Assert.False(box.Visible))
            Assert.True(form.flash.Visible)
            Assert.Contains("file=kanala1", form.flash.Movie)

            form.RadioButton1.Checked = True
            Assert.True(form.ListBox1.Visible)
            Assert.False(form.ListBox2.Visible)
            Assert.Equal("Müzik", form.CheckBox4.Text)
            Assert.All(tvOnly, Sub(box) Assert.True(box.Visible))
            Assert.False(form.flash.Visible)
            ' Movie is reset to the literal text False, so the check compares that text.
            Assert.Equal("False", form.flash.Movie)
        End Using
    End Sub

    <Fact>
    Public Sub TvFiltersRebuildTheTvListInGenreOrderOnceAModeIsPicked()
        Using form As New Form1()
            form.Show()
            form.CheckBox1.Checked = True
            ' Checking a filter before either mode radio is picked leaves the 51 start rows in
            ' place.
            Assert.Equal(51, form.ListBox1.Items.Count)

            form.RadioButton1.Checked = True
            form.CheckBox3.Checked = True
            Dim rows = form.ListBox1.Items.Cast(Of String)()
            ' Once a mode is picked, CheckBox3 rebuilds ListBox1 as genel followed by haber, 25
            ' rows in that order.
            Assert.Equal(form.genel.Items.Cast(Of String).Concat(form.haber.Items.Cast(Of String)), rows)
            Assert.Equal(25, rows.Count())
            ' The concatenation keeps duplicates, so NTV counts 2.
            Assert.Equal(2, rows.Count(Function(row) row = "NTV"))

            form.CheckBox1.Checked = False
            form.CheckBox3.Checked = False
            ' Clearing every filter empties the list; it does not bring back the 51 start rows.
            Assert.Empty(form.ListBox1.Items)
        End Using
    End Sub

    <Fact>
    Public Sub RadioFiltersRebuildTheRadioListAndCheckBox1TheTvListToo()
        Using form As New Form1()
            form.Show()
            form.RadioButton2.Checked = True
            form.CheckBox2.Checked = True
            form.CheckBox1.Checked = True
            Assert.Equal(form.genel2.Items.Cast(Of String).Concat(form.yerel2.Items.Cast(Of String)), form.ListBox2.Items.Cast(Of String))
            Assert.Equal(26, form.ListBox2.Items.Count)
            ' Under Radyo, CheckBox1 also rebuilds the hidden ListBox1, as genel followed by
            ' yerel.
            Assert.Equal(form.genel.Items.Cast(Of String).Concat(form.yerel.Items.Cast(Of String)), form.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub FilterPanelCollapsesAndComesBack()
        Using form As New Form1()
            form.Show()
            RaiseClick(form.GroupBox2)
            ' Collapsing moves the lists up to top 124 at about 256 high, and expanding puts them
            ' at 214 and about 166, so the bottom edge stays at 380 either way.
            Assert.Equal(502, form.GroupBox2.Top)
            Assert.True(form.GroupBox3.Visible)
            Assert.All({form.ListBox1, form.ListBox2}, Sub(list) AssertListAt(list, 124, 256))

            RaiseClick(form.GroupBox3)
            Assert.Equal(New Point(2, 98), form.GroupBox2.Location)
            Assert.False(form.GroupBox3.Visible)
            Assert.All({form.ListBox1, form.ListBox2}, Sub(list) AssertListAt(list, 214, 166))
        End Using
    End Sub

    ''' <summary>
    ''' Bounds are compared using the list's own height, so only left 1, the top and width 150 must
    ''' match exactly. The height may fall up to one row short: with ItemHeight 13 and a target of
    ''' 166, anything from 153 to 166 passes.
    ''' </summary>
    Private Shared Sub AssertListAt(ByVal list As ListBox, ByVal top As Integer, ByVal height As Integer)
        Assert.Equal(New Rectangle(1, top, 150, list.Height), list.Bounds)
        ' IntegralHeight trims a shown list to whole rows.
        Assert.InRange(list.Height, height - list.ItemHeight, height)
    End Sub

    <Fact>
    Public Sub HakkındaShowsTheAboutWindowAgainAfterItWasClosed()
        Using form As New Form1()
            form.Show()
            form.HakkındaToolStripMenuItem.PerformClick()
            ' My.Forms hands out a default instance of Form2. Closing that shown form disposes it,
            ' so the next access makes a new one, and the second click must show that new window.
            Dim about = MyProject.Forms.Form2
            Assert.True(about.Visible)
            Assert.Equal("Hakkında", about.Text)
            about.Close()

            form.HakkındaToolStripMenuItem.PerformClick()
            Assert.NotSame(about, MyProject.Forms.Form2)
            Assert.True(MyProject.Forms.Form2.Visible)
            ' Closed here so the About window does not outlive the test.
            MyProject.Forms.Form2.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Mono opens no address through the shell, but runs an executable found at the address's path
    ''' under the working directory, so one stands in for the browser and records that it ran.
    ''' </summary>
    <Fact>
    Public Sub FacebookAndTwitterOpenTheirPages()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' Each address, taken as a relative Unix path, names a file below folder, for example
        ' folder/http:/twitter.com/sample_page.
        Dim pages = {"http:/www.facebook.com/sample.page", "http:/twitter.com/sample_page"}
        For Each page In pages
            Dim browser = Path.Combine(folder, page)
            Directory.CreateDirectory(Path.GetDirectoryName(browser))
            ' The script touches its own path plus .opened, which is the marker the later loop
            ' waits for.
            File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch ""$0.opened""" & vbLf)
            ' WaitForExit makes sure the script is executable before any click can run it.
            Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Next
        Dim workingDirectory = Environment.CurrentDirectory
        Using form As New Form1()
            form.Show()
            Try
                ' The working directory changes only around the clicks and is restored in Finally,
                ' so a failing click does not leave later tests in the temporary folder.
                Environment.CurrentDirectory = folder
                form.FacebookSayfasıToolStripMenuItem.PerformClick()
                form.TwitterSayfasıToolStripMenuItem.PerformClick()
            Finally
                Environment.CurrentDirectory = workingDirectory
            End Try
        End Using
        For Each page In pages
            Dim opened = Path.Combine(folder, page) & ".opened"
            Dim waited = Stopwatch.StartNew()
            ' The script runs as a separate process, so the marker is polled every 50 ms for about
            ' 10 seconds rather than checked once.
            Do Until File.Exists(opened) OrElse waited.Elapsed.TotalSeconds > 10
                Threading.Thread.Sleep(50)
            Loop
            Assert.True(File.Exists(opened), page)
        Next
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesForm3()
        ' No Using here, because Form1.Close itself has to run and take the shown Form3 default
        ' instance down with it.
        Dim form As New Form1()
        form.Show()
        Dim shown = MyProject.Forms.Form3
        shown.Show()
        form.Close()
        Assert.True(shown.IsDisposed)
    End Sub

End Class
