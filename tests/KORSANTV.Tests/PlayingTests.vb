Imports AxWMPLib

''' <summary>
''' Clicks rows in Form1's lists and checks which player takes each one: the Flash control (Movie,
''' Playing, Visible) or the media player (URL, playState). It also checks the window title and the
''' info label. The title is read once after Show as a prefix, and every click must leave the title
''' as that prefix plus the clicked row. Rows are reached through the same radio buttons and filter
''' check boxes a user would use.
''' </summary>
Public Class PlayingTests

    <Fact>
    Public Sub FlashChannelThenMediaPlayerChannelSwapsThePlayers()
        Using form As New Form1()
            form.Show()
            Dim prefix = form.Text
            ' A different channel is clicked first so the checks hold after switching, not only on
            ' a fresh form.
            ClickRow(form.ListBox1, "NTV SPOR")
            ClickRow(form.ListBox1, "KANAL A")
            Assert.Contains("file=kanala1", form.flash.Movie)
            Assert.True(form.flash.Playing)
            Assert.True(form.flash.Visible)
            ' The media player stays stopped while Flash plays.
            Assert.Equal(PlayState.Stopped, form.mediaplayer.playState)
            Assert.Equal(prefix & "KANAL A", form.Text)

            ClickRow(form.ListBox1, "TNT")
            ' A media-player channel resets Movie to the text False and hides flash. Setting URL
            ' is what moves playState to Playing.
            Assert.Equal("False", form.flash.Movie)
            Assert.False(form.flash.Visible)
            Assert.Equal("mms://yayin4.canlitv.com/tnt", form.mediaplayer.URL)
            Assert.Equal(PlayState.Playing, form.mediaplayer.playState)
            ' The label holds the name, three spaces, a dash, three spaces, then the genre.
            Assert.Equal("TNT   -   Yayın türü: Genel", form.Label3.Text)
            Assert.Equal(prefix & "TNT", form.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Brings every genre list into ListBox1 or ListBox2 through the filters, so a name in the
    ''' resources that no branch matches, or a branch that sets no title (Kral Pop), shows up.
    ''' </summary>
    <Fact>
    Public Sub EveryRowThatCanBeListedPlaysUnderItsOwnTitle()
        Using form As New Form1()
            form.Show()
            Dim prefix = form.Text
            ClickEach(form, form.ListBox1, prefix)
            ClickEach(form, form.ListBox2, prefix)

            form.RadioButton2.Checked = True
            For Each box In {form.CheckBox1, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox5, form.CheckBox6}
                box.Checked = True
            Next
            ' Under Radyo all six filters give 37 rows. Back under TV, CheckBox1 to 6 stay
            ' checked, and adding the four TV-only boxes gives 70 rows.
            Assert.Equal(37, form.ListBox2.Items.Count)
            ClickEach(form, form.ListBox2, prefix)

            form.RadioButton1.Checked = True
            For Each box In {form.CheckBox7, form.CheckBox8, form.CheckBox9, form.CheckBox10}
                box.Checked = True
            Next
            Assert.Equal(70, form.ListBox1.Items.Count)
            ClickEach(form, form.ListBox1, prefix)
        End Using
    End Sub

    Private Shared Sub ClickEach(ByVal form As Form1, ByVal list As ListBox, ByVal prefix As String)
        ' ToList takes a snapshot of the rows before any click runs.
        For Each row As String In list.Items.Cast(Of String).ToList()
            ClickRow(list, row)
            Assert.Equal(prefix & row, form.Text)
        Next
    End Sub

    <Fact>
    Public Sub MediaPlayerBranchesAfterAFlashChannelHideFlash()
        Using form As New Form1()
            form.Show()
            For Each station In {"Radyo Understation", "Radyo MicBeatz"}
                ' Each station is clicked right after a Flash channel, so the media-player branch
                ' must undo Flash: hide it, reset Movie to the text False, and stop it playing.
                ClickRow(form.ListBox1, "KANAL A")
                ClickRow(form.ListBox2, station)
                AssertMediaPlayerAlone(form)
            Next

            form.RadioButton1.Checked = True
            ' The TV list is rebuilt through CheckBox1 and CheckBox2 before Kanal 54 is clicked
            ' after KANAL A.
            form.CheckBox1.Checked = True
            form.CheckBox2.Checked = True
            ClickRow(form.ListBox1, "KANAL A")
            ClickRow(form.ListBox1, "Kanal 54")
            AssertMediaPlayerAlone(form)
        End Using
    End Sub

    Private Shared Sub AssertMediaPlayerAlone(ByVal form As Form1)
        Assert.False(form.flash.Visible)
        Assert.Equal("False", form.flash.Movie)
        Assert.False(form.flash.Playing)
        Assert.Equal(PlayState.Playing, form.mediaplayer.playState)
    End Sub

    <Fact>
    Public Sub TamEkranSetsBothPlayersAndAllowsFlashWhenTheMediaPlayerRefuses()
        Using form As New Form1()
            form.Show()
            ' With nothing playing, the media player's fullScreen setter throws COMException. The
            ' click still completes and sets AllowFullScreen to True, and fullScreen stays False.
            form.TamEkranToolStripMenuItem.PerformClick()
            Assert.False(form.mediaplayer.fullScreen)
            Assert.Equal("True", form.flash.AllowFullScreen)

            ClickRow(form.ListBox1, "TNT")
            ' Once TNT has set URL, the player is playing and fullScreen accepts True.
            form.TamEkranToolStripMenuItem.PerformClick()
            Assert.True(form.mediaplayer.fullScreen)
            Assert.Equal("True", form.flash.AllowFullScreen)
        End Using
    End Sub

End Class
