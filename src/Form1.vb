Imports AxShockwaveFlashObjects

''' <summary>
''' Main window. Two players share one screen area: the Flash control plays player pages given as
''' URLs, and Windows Media Player plays mms, http and asx addresses. Each branch must hide or stop
''' the other player. The hidden genre ListBoxes are the source data that yukle and yukle_radyo copy
''' into the visible ListBox1 (TV) and ListBox2 (radio).
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Closing the main window also closes Form3 through its default instance. If no Form3 instance
    ''' exists yet, the reference creates one before closing it.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' FormClosing runs before Form1 is gone and this handler does not set e.Cancel, so the
        ' main window always goes on to close after Form3 has been asked to close.
        Form3.Close()

    End Sub

    ''' <summary>
    ''' The window size is forced in code, overriding whatever size the resources apply. GroupBox2
    ''' is placed at (2, 98), the expanded position that GroupBox3_Click also restores, so keep
    ''' these numbers in step.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The 492 height is the reference for GroupBox2_Click, which hides the filter panel by
        ' moving it to Top 502, just past this edge.
        Me.Width = 724
        ' Load runs before the form is first shown, so the user never sees the designer size. Any
        ' control position that depends on the window edge, such as the collapsed GroupBox2 at Top
        ' 502, is measured against these two values and not against the size stored in the
        ' resources.
        Me.Height = 492
        ' Only GroupBox2 is placed here. GroupBox3's starting visibility and the two ListBoxes'
        ' starting positions come from the resources, so the form opens in whatever layout those
        ' values give until GroupBox2 or GroupBox3 is clicked.
        GroupBox2.Left = 2
        GroupBox2.Top = 98


    End Sub

    ''' <summary>
    ''' Switches the window to TV mode. CheckedChanged fires on uncheck as well as check, and this
    ''' handler does not test RadioButton1.Checked. When the mode changes, both radio handlers run,
    ''' and the final visibility is whatever the last one to run sets. Neither handler rebuilds the
    ''' lists.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Assigning False to the string Movie property relies on late conversion under Option
        ' Strict Off. Replacing the movie and hiding the control stops the Flash stream before the
        ' TV list is shown.
        flash.Movie = False
        ' Windows Media Player is not stopped here. If a media player channel or station is
        ' playing when the user switches to TV mode, its sound keeps playing until a new channel
        ' is clicked. Only the Flash control is cleared by the mode change.
        flash.visible = False

        ' Only visibility changes here. ListBox1 keeps the items from the last time yukle ran. A
        ' filter change made in radio mode rebuilds ListBox1 only for CheckBox1, so other boxes
        ' ticked in radio mode show in ListBox1 only after a filter changes again in TV mode.
        ListBox1.Visible = True
        ListBox2.Visible = False
        ' In TV mode the fourth filter selects music channels. yukle reads CheckBox4 against the
        ' müzik list.
        CheckBox4.Text = "Müzik"
        ' CheckBox7 to CheckBox10 (belgesel, çocuk, ekonomi, sinema) exist only for TV.
        ' RadioButton2 hides them, and yukle_radyo never reads them.
        CheckBox7.Visible = True
        ' Hiding these boxes in radio mode never unticks them. A box ticked before the switch is
        ' still ticked when it reappears here, and yukle includes its genre the next time it
        ' rebuilds.
        CheckBox8.Visible = True
        CheckBox9.Visible = True
        CheckBox10.Visible = True
    End Sub

    ''' <summary>
    ''' Switches to radio mode. The players are left as they are, so whatever is playing keeps
    ''' playing until a station is picked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' ListBox1 keeps its items while hidden. Switching back to TV mode shows the same rows
        ' without a rebuild, and the current stream keeps playing, as the summary notes.
        ListBox1.Visible = False
        ListBox2.Visible = True
        ' Only the caption changes. The check state of CheckBox4 carries over, so a box ticked as
        ' "Müzik" in TV mode is still ticked as "Yabancı" here. yukle_radyo then adds the yabancı
        ' list the next time it runs, even though the user ticked it for music.
        CheckBox4.Text = "Yabancı"
        ' CheckBox7 to CheckBox10 keep their check state while hidden. yukle_radyo ignores them,
        ' so ticking or unticking them before the switch has no effect on ListBox2.
        CheckBox7.Visible = False
        CheckBox8.Visible = False
        CheckBox9.Visible = False
        CheckBox10.Visible = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox1.Visible = False
        ListBox2.Visible = False
    End Sub

    Private Sub HakkındaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
    End Sub


    ''' <summary>
    ''' Plays the channel whose name is selected in ListBox1. Each If compares the selected text
    ''' with a literal that must match the item text stored in the form resources exactly. There is
    ''' no ElseIf or Exit Sub, so every comparison runs on each click. A name matching more than one
    ''' block runs each block in order, and the last assignment wins. Clicking empty space leaves
    ''' Text empty, so no block matches and nothing changes.
    ''' </summary>
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ' "DENEME" is given the same Movie string as the "BLOOMBERG HT" block further down, so
        ' selecting either name plays the same stream. For "DENEME", every later comparison fails,
        ' and the result of the click is this block alone.
        If ListBox1.Text = "DENEME" Then
            ' Flash branch. Stopping Windows Media Player first keeps its audio from playing over
            ' the Flash stream. Flash branches do not update Label3, so the label keeps the
            ' previous channel's description.
            mediaplayer.Ctlcontrols.stop()
            ' Movie is the complete player URL, with the stream passed in its query string. To
            ' change a channel's source, replace the whole literal.
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=bloomberght1.flv&type=flv&streamer=rtmp://live-ciner.mncdn.net/bloomberght&autostart=true"
            ' Playing is set to True and Play() is called as well. Every Flash branch keeps both
            ' calls in this order, so a new block copied from any of them behaves the same.
            flash.Playing = True
            flash.visible = True
            ' Movie is set before Playing, visible and Play(), so the control starts the newly
            ' assigned movie rather than the previous one.
            flash.Play()
            ' Every branch builds the title with the same "Korsan TV 2.3 - " prefix. Changing the
            ' title format means editing each branch in both click handlers.
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' Every Flash block repeats the same five statements in the same order. Only the Movie
        ' literal and the name being compared change. To add a Flash channel, copy a whole block,
        ' keep the media player stop first, and keep the name spelled exactly as it appears in the
        ' genre list.
        If ListBox1.Text = "KANAL A" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=kanala1&streamer=rtmp://yayin.yayin.tv.tr:1935/kanala/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT HABER" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?streamer=rtmp://live-stream.mncdn.net:1935/r_trthaber/&file=trthaber3.flv&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ULUSAL KANAL" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=livestream.flv&streamer=rtmp://174.127.77.205:1935/ulusaltv/&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "MEHTAP TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=mehtaptv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&stretching=influxis&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' "24 TV" is tested again further down with a different player page in the literal.
        ' Selecting it runs both blocks. The first loads and plays its movie, then the later block
        ' replaces Movie and plays again, so the later literal is the stream that stays.
        If ListBox1.Text = "24 TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=kanal243.flv&type=flv&streamer=rtmp://strm-3.tr.medianova.tv/kanal24/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BLOOMBERG HT" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=bloomberght1.flv&type=flv&streamer=rtmp://live-ciner.mncdn.net/bloomberght&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' "KARAMEL TV" appears again further down with an identical body. A click loads and plays
        ' the same movie twice in a row, and the visible result is the same as running one block.
        If ListBox1.Text = "KARAMEL TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=karamel.flv&type=flv&streamer=rtmp://strm-i.glb.pr.medianova.tv/karamel&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KRAL TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=mmctv.flv&type=flv&streamer=rtmp://85.17.125.50/armaholding?ID=A5D1E2A9AA10&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "MMC TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=playlist.m3u8&type=flv&streamer=http://strm-i.glb.pr.medianova.tv/kraltv/_definst_/kraltv2/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "POWER TURK TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=powerturk1.flv&type=flv&streamer=rtmp://46.20.4.42:80/powerturk&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SAMANYOLU HABER" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=shaber.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TGRT HABER" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=tgrt1.flv&type=flv&streamer=rtmp://strm-3.tr.medianova.tv/tgrt/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "YUMURCAK TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=yumurcaktv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "FOX TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=foxtv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "HABER TURK" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=haberturk.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This block has the same shape as every other Flash branch. The only difference is what
        ' is packed into the Movie literal, so editing this channel means replacing only that
        ' string.
        If ListBox1.Text = "KANAL D" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=http://ds.serving-sys.com/BurstingRes/Site-48394/Type-12/2a07511f-3de9-4526-9375-44af33005994.flv&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL 7" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=kanal7.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TV 8" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=tv8.flv&streamer=rtmp://yayin.canlitv.com/live&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "CNN TURK" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=rtmp://dcdn.motiwe.com/dsecure/cnnturk.stream&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' Windows Media Player branch. Flash is cleared and hidden first so only one player is
        ' audible and visible in the shared area. Assigning URL replaces whatever the media player
        ' was playing.
        If ListBox1.Text = "TNT" Then
            flash.Movie = False
            flash.visible = False
            ' Nothing here calls play(). Playback after a URL assignment relies on the player's
            ' autoStart setting, which defaults to True. If autoStart is turned off in the
            ' designer, every media player branch would load without starting.
            mediaplayer.URL = "mms://yayin4.canlitv.com/tnt"
            ' Label3 follows the format "<name>   -   Yayın türü: <kind>". The kind is typed per
            ' channel and is not taken from the genre lists.
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            ' Media player branches refresh Label3, but Flash branches do not. After TNT and then
            ' KANAL 7, the window title reads KANAL 7, while Label3 still reads "TNT   -   Yayın
            ' türü: Genel".
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "NTV SPOR" Then
            flash.Movie = False
            flash.visible = False
            ' The URL property takes an http address in the same way as the mms one in the TNT
            ' block. The branch body is identical whichever scheme the stream uses, so only the
            ' string changes when a source moves between schemes.
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11266"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BEYAZ TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=beyaztv1&streamer=rtmp://beyaztv.mediatriple.net:1935/beyazliveedge&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL TURK" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=kanalturk.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BUGÜN TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=buguntv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT MÜZİK" Then
            ' The kind text after "Yayın türü: " is typed by hand in each block. This channel is
            ' labelled Genel, so Label3 shows no link to the genre list the channel was loaded
            ' from.
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11187"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KRAL POP TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?streamer=rtmp://kralpopfms.radyotvonline.com:80/dyg/&file=kralpop64&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This is the second "24 TV" block. It runs after the first one on the same click, and its
        ' Movie assignment is the one left in the Flash control. To change what "24 TV" plays,
        ' this later literal is the one that matters.
        If ListBox1.Text = "24 TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=kanal243.flv&type=flv&streamer=rtmp://strm-3.tr.medianova.tv/kanal24/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "NUMBER ONE TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=nr2.sdp.flv&type=flv&streamer=rtmp://94.23.248.192/live&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT 1" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=trt1.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' TRT HD goes through the media player, while TRT 1 just above goes through Flash. The
        ' player used is chosen channel by channel and does not follow the genre or the name
        ' prefix.
        If ListBox1.Text = "TRT HD" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11506"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TR1 TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11773"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "A9 TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=hytest1&streamer=rtmp://live.harunyahya.tv/harunyahyalive/&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KAYSERİ TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=53"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL 25" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10959"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL URFA" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10932"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL S" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=56"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "VUSLAT TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11660"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "HAMLE TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=887"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "AS TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=904"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "CNBC-E" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11219"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "EXPOCHANNEL" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=13"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TJK TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=36"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BRT TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=18"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "IM TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT ARAPÇA" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11189"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT AVAZ" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10714"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT 5 ANADOLU" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11188"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT TÜRK" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11186"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This is the only TV block whose label kind is "Animasyon-Çocuk". The label text is not
        ' taken from the çocuk genre list, so other children's channels do not get this kind
        ' unless it is typed into their own blocks.
        If ListBox1.Text = "TRT ÇOCUK" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin.canlitv.com/trtcocuk"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Animasyon-Çocuk"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This is the second "KARAMEL TV" block, identical to the first. Both run on a single
        ' click, and since the literal is the same, the Flash control ends on the same movie after
        ' reloading it.
        If ListBox1.Text = "KARAMEL TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=karamel.flv&type=flv&streamer=rtmp://strm-i.glb.pr.medianova.tv/karamel&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' TRT OKUL uses Flash, while TRT ÇOCUK just above uses the media player. Moving from one
        ' to the other swaps which player is hidden. Label3 keeps the TRT ÇOCUK description after
        ' TRT OKUL is clicked, because this Flash block does not set it.
        If ListBox1.Text = "TRT OKUL" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=rtmp://yayin.canlitv.com/trtcocuk&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT 3" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=893"
            ' The kind written into Label3 here is "Spor". Because kinds are free text per block,
            ' a search-and-replace on a kind word must cover both click handlers.
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Spor"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "STAR TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=startv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "HALK TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=live.flv&streamer=rtmp://37.77.2.234:1935/redirect/&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT BELGESEL" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11106"
            ' TRT BELGESEL, DISCOVERY SCIENCE TR, BELGESEL TV and DOST TV all write "Belgesel" as
            ' their kind. Changing the wording for documentaries means editing each of those
            ' blocks separately.
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Belgesel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "DISCOVERY SCIENCE TR" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=37"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Belgesel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BELGESEL TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin.tv-fm.com/belgeseltv"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Belgesel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' ANIMAL PLANET is a Flash block placed among media player blocks. The order of blocks has
        ' no effect on which player is used, since each If stands alone.
        If ListBox1.Text = "ANIMAL PLANET" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.freeetv.com/script/mediaplayer/player.swf?file=ANIMALPLANET_HVGA.sdp.flv&type=flv&streamer=rtmp://122.160.220.49/live&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "CINE 5" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=7"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SHOW TV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=showtv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' "TV 5" is tested again further down with an identical body. A click assigns the same URL
        ' twice and writes the same Label3 and title twice, ending in the same state as a single
        ' block.
        If ListBox1.Text = "TV 5" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=17"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ATV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=atv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "STV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=stv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "NTV" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=ntv.flv&streamer=rtmp://yayin.canlitv.com/live&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' The kind here is "Haber". This is the TV list's only media player block with that kind,
        ' and it comes from the literal, not from the haber genre list that placed the channel in
        ' ListBox1.
        If ListBox1.Text = "SKY TURK" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://supertv.superonline.com/playsky.php"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Haber"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL 1" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=8"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' The comparison is an ordinary = on strings, which is exact and case-sensitive under VB's
        ' default Option Compare Binary. This mixed-case name must appear in the same case in the
        ' genre list, or the click does nothing.
        If ListBox1.Text = "Çukurova TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://85.105.91.129:2222"
            ' Local channels put the city in parentheses straight after "Yerel", with no space.
            ' Label3 shows the kind exactly as typed, so keep this shape when adding regional
            ' channels.
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Adana)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "Ege TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://193.164.132.235/ege_tv"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(İzmir)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SHOW TURK" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://195.175.9.14/Tv-showturk"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "DOST TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=46"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Belgesel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ÇAY TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=840"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Karadeniz)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ODTÜ TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://144.122.56.15/ODTU-TV"
            ' The kind text can be any words, such as "Yabancı Müzik" here. Label3 simply joins
            ' the selected name, three spaces and this literal.
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yabancı Müzik"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "TRT 6" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10715"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Kürtçe Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KAÇKAR TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://85.17.58.162/kackartv"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL B" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=33"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "BENGÜ TÜRK" Then
            mediaplayer.Ctlcontrols.stop()
            flash.Movie = "http://www.canlitv.com/flashplayer/player.swf?file=benguturk.flv&streamer=rtmp://yayin5.canliyayin.org/benguturk&provider=rtmp&autostart=true"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "OLAY TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=898"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Bursa)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "HİLAL TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=22"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel(Dini)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "WTC TÜRKİYE" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=45"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "GÜNEY TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=25"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Mersin)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "AKILLI TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=854"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: İlginç Kısa Videolar"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ERCİYES TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=61"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Kayseri)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "KANAL AVRUPA" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=21"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "ÖNCÜ TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin.canlitv.com/oncurtv"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "AKS TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11101"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Samsun)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' Like "Çukurova TV", this name is mixed case, so the exact-case match against the genre
        ' list applies here too.
        If ListBox1.Text = "Kanal 54" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.bizidinle.com/player/SAlone.asp?id=8"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "K TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=111"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Yerel(Kırşehir)"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This is the second "TV 5" block. Because it repeats the earlier one, editing only one of
        ' the two leaves the other still running on each click, and the later block decides the
        ' final URL.
        If ListBox1.Text = "TV 5" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=17"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "MARMARA TV" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://66.90.118.66/marmaratv"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' SALON 1 to SALON 7 and TÜRK SİNEMASI differ only in the stream path and the name
        ' compared. Each is labelled Genel whatever list it came from.
        If ListBox1.Text = "SALON 1" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 2" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema1"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 3" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema2"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 4" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema3"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 5" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema4"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 6" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema5"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        If ListBox1.Text = "SALON 7" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinema6"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
        ' This is the last TV block. A name added to a genre list without a matching block here
        ' falls through every If, and the click changes nothing: no player switch, no title, no
        ' label.
        If ListBox1.Text = "TÜRK SİNEMASI" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://yayin7.canliyayin.org/sinematurk"
            Label3.Text = ListBox1.Text & "   " & "-   Yayın türü: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox1.Text
        End If
    End Sub

    ''' <summary>
    ''' Plays the radio station selected in ListBox2, using the same independent exact-text
    ''' comparisons as ListBox1_Click. A click with no selection matches nothing. Radio labels add a
    ''' "Tarz" part after the broadcast kind.
    ''' </summary>
    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        ' The first four radio stations build Label3 without the dash before "Tarz". Stations
        ' further down use one literal with dashes on both sides, so Label3 text differs in shape
        ' between the two groups.
        If ListBox2.Text = "Radyo Understation" Then
            flash.Movie = False
            flash.visible = False
            ' Radio stations use the same media player branch shape as the TV channels. Flash is
            ' cleared and hidden, then URL is assigned and autoStart begins playback.
            mediaplayer.URL = "http://www.understation.info:8040"
            Label3.Text = ListBox2.Text & "   " & "-   Yayın türü:Genel   Tarz: Türkçe Rap(Ceza Fan)"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Kral FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://sunucu2.radyolarburada.com:6565/"
            Label3.Text = ListBox2.Text & "   " & "-   Yayın türü:Genel   Tarz:Arabesk, Fantazi"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Kral Pop" Then
            ' This station is played through the Flash control, so the media player is stopped
            ' first, the same as in the TV Flash branches.
            mediaplayer.Ctlcontrols.stop()
            ' Kral Pop is the only radio station sent to the Flash control. Like the TV Flash
            ' blocks, it leaves Label3 unchanged, so the label still shows the previous station's
            ' description after this one is picked.
            flash.Movie = "http://www.kralpop.com.tr/live/KralPopLive_v1.swf"
            flash.Playing = True
            flash.visible = True
            flash.Play()
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo MicBeatz" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.mic-beatz.com:8005"
            Label3.Text = ListBox2.Text & "   " & "-   Yayın türü:Genel   Tarz:Yabancı Rap(Sagopa Fan)"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo D" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.252.129/radyod"
            ' From here on the label suffix is a single literal, "   -   Yayın türü:Genel  -
            ' Tarz:...", rather than two joined pieces. Spacing inside these literals varies
            ' between stations and is shown exactly as written.
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Karışık"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radio Viva" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.235.95/rv"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Power FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10005"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Yabancı Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Power XL" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10077"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türk-Yabancı Eski Şarkılar"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Number One FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10023"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Yabancı Karışık"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Burç FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10004"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Dini"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo 5" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.235.95/r5"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Yabancı Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "TRT FM" Then
            ' This block assigns a string to Movie where its neighbours assign False. Both forms
            ' replace the loaded movie, and the control is hidden on the next line either way, so
            ' only the media player stream is seen and heard.
            flash.Movie = "http://"
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10006"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Karışık"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Alem FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10001"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Karışık"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Polis Radyosu" Then
            flash.Movie = False
            flash.visible = False
            ' The URL is handed to the media player unchanged. Any address format the player can
            ' open works here without a change to the branch.
            mediaplayer.URL = "http://www.polisradyosu.net/./media/pr2.asx"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Karışık"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Cem Radyo" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10010"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türk Halk Müziği"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Slow Türk" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.252.120/slowturk"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Hafif Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Best FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10327"
            Label3.Text = ListBox2.Text & "   -   Yayın türü: Genel  -   Tarz: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Süper FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://superfm.radyolarburada.com:9080"
            Label3.Text = ListBox2.Text & "   -   Yayın türü: Genel  -   Tarz: Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Lig Radyo" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10510"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Spor"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Metro FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10561"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Yabancı"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Akra FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10443"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Dini"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo 7" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10551"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz: Haber"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "NTV Radyo" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10559"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Haber"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "S Haber" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10538"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Haber"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Joy FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.235.95/rn"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Nostaljik"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo 9 Eylül" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.radyodokuzeylul.com/canli/rde2.asx"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(İzmir)  -   Tarz:Yabancı"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Tatlıses" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10027"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Aşk FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10080"
            ' The label literal ends with a trailing space, which shows as blank space at the end
            ' of Label3.
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz: Türkçe Pop "
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo N101" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10558"
            Label3.Text = ListBox2.Text & "   -   Yayın türü: Genel  -   Tarz:Yabancı"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Marmara FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10007"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Dini"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Dost FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10594"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(Malatya)  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Power Turk" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10071"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "TGRT FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10002"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Haber"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Karadeniz" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10549"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo 58" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10115"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(Sivas)  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Dumlupınar" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://194.27.43.155:8080"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Güneş" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10588"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(Bursa)  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "TRT Avrupa" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11710"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Kocatepe FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10130"
            ' Kind text can hold long descriptive wording. Label3 has no length limit set in this
            ' code, so a long kind can run past the label's visible width, depending on its
            ' designer settings.
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel(Afyon Kocatepe Üni.)  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Deniz" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10044"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Vakit" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10109"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Dini"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Show Radyo" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "mms://84.16.235.90/ShowRadyo"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Bayrak FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=11453"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(KKTC)  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Anadolunun Sesi" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10472"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel   -   Tarz:Türk Halk Müziği"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Ribat FM" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10057"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Dini"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Mydanose Türk" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10073"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        If ListBox2.Text = "Radyo Yasemen" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10069"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Genel  -   Tarz:Türkçe Pop"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
        ' This is the last radio block. A station name present in a radio genre list but missing
        ' here matches nothing, so clicking it leaves the current stream, title and label as they
        ' were.
        If ListBox2.Text = "Radyo Öncü" Then
            flash.Movie = False
            flash.visible = False
            mediaplayer.URL = "http://www.canlitv.com/asx.php?id=10320"
            Label3.Text = ListBox2.Text & "   -   Yayın türü:Yerel(Düzce)  -   Tarz:Genel"
            Me.Text = "Korsan TV 2.3 - " & ListBox2.Text
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other filter handlers, this one rebuilds both the TV and the radio list whichever
    ''' mode is active. If neither radio button is checked, nothing is rebuilt.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Because both lists are rebuilt here, the genel filter is the only one that is current in
        ' both ListBox1 and ListBox2 after a mode switch. Other boxes change only the list for the
        ' mode that was active when they were clicked.
        If RadioButton1.Checked = True Then
            yukle()
            yukle_radyo()
        End If
        If RadioButton2.Checked = True Then
            yukle()
            yukle_radyo()
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the TV list from scratch using the hidden per-genre ListBoxes. Genres are appended
    ''' in the fixed order genel, haber, müzik, spor, dini, yerel, belgesel, çocuk, ekonomi, sinema
    ''' (CheckBox1, 3, 4, 5, 6, 2, 7, 8, 9, 10), not in checkbox number order. Nothing removes
    ''' duplicates. For example, with genel holding 17 names and haber 8, ticking both gives 25
    ''' rows, and a channel in both genres shows twice. With nothing ticked the list ends up empty.
    ''' </summary>
    Sub yukle()
        ' Clearing also drops the current selection, so ListBox1.Text is empty until the user
        ' clicks a row again. The stream that is already playing is left running.
        ListBox1.Items.Clear()
        ' There is one loop counter per genre, and they are independent locals. The one named e is
        ' a plain Integer, since yukle takes no event arguments, so it does not hide anything.
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim d As Integer
        Dim e As Integer
        Dim f As Integer
        Dim g As Integer
        Dim h As Integer
        Dim i As Integer
        Dim j As Integer
        ' Comparing the Boolean Checked value with the string "1" depends on Option Strict being
        ' Off. With it On this line does not compile.
        If CheckBox1.Checked = "1" Then

            ' For a genre list with zero items the upper bound is -1, so the loop body never runs
            ' and that genre adds nothing.
            For a = 0 To genel.Items.Count - 1
                ' ListBox1 shows each added item's text, and ListBox1_Click later compares that
                ' text with its literals. A name must be spelled identically in the genre list and
                ' in the click handler, or it appears in the list but does nothing when clicked.
                ListBox1.Items.Add(genel.Items.Item(a))
            Next a
        End If
        If CheckBox3.Checked = "1" Then

            ' Items land after everything already added. With genel (17 names) ticked, haber's
            ' first name lands at index 17 and its last at index 24.
            For b = 0 To haber.Items.Count - 1
                ListBox1.Items.Add(haber.Items.Item(b))
            Next b

        End If
        ' CheckBox4 feeds müzik here but feeds yabancı in yukle_radyo. Its caption is swapped to
        ' match in the two RadioButton handlers.
        If CheckBox4.Checked = "1" Then

            ' This branch reads CheckBox4, whose caption reads "Müzik" only after
            ' RadioButton1_CheckedChanged has run. Whatever the caption, yukle always pulls from
            ' the müzik list here.
            For c = 0 To müzik.Items.Count - 1
                ListBox1.Items.Add(müzik.Items.Item(c))
            Next c

        End If
        If CheckBox5.Checked = "1" Then

            ' Spor comes fourth whatever boxes are ticked. With only spor and genel ticked,
            ' genel's names come first and spor's follow, because the append order is fixed.
            For d = 0 To spor.Items.Count - 1
                ListBox1.Items.Add(spor.Items.Item(d))
            Next d

        End If
        If CheckBox6.Checked = "1" Then

            ' Dini is appended before yerel, although its checkbox number is higher than yerel's.
            ' The order comes from these If blocks, not from the checkbox numbers.
            For e = 0 To dini.Items.Count - 1
                ListBox1.Items.Add(dini.Items.Item(e))
            Next e

        End If
        If CheckBox2.Checked = "1" Then

            ' Yerel is read from CheckBox2 but appended sixth. With genel (17) and yerel both
            ' ticked and nothing else, yerel's names begin at index 17.
            For f = 0 To yerel.Items.Count - 1
                ListBox1.Items.Add(yerel.Items.Item(f))
            Next f

        End If
        If CheckBox7.Checked = "1" Then

            ' This block and the three after it read checkboxes that RadioButton2 hides. They
            ' still count when a rebuild runs in TV mode, with whatever state they held while
            ' hidden.
            For g = 0 To belgesel.Items.Count - 1
                ListBox1.Items.Add(belgesel.Items.Item(g))
            Next g

        End If
        If CheckBox8.Checked = "1" Then

            ' Çocuk is appended after belgesel, so with both ticked the children's channels follow
            ' the documentary ones.
            For h = 0 To çocuk.Items.Count - 1
                ListBox1.Items.Add(çocuk.Items.Item(h))
            Next h

        End If
        If CheckBox9.Checked = "1" Then

            ' Ekonomi is appended ninth. A channel that is also in another ticked genre shows a
            ' second row here, and a click on either row runs the same matching blocks.
            For i = 0 To ekonomi.Items.Count - 1
                ListBox1.Items.Add(ekonomi.Items.Item(i))
            Next i

        End If
        If CheckBox10.Checked = "1" Then

            ' Sinema is appended last, so cinema channels always sit at the bottom of ListBox1
            ' when ticked.
            For j = 0 To sinema.Items.Count - 1
                ListBox1.Items.Add(sinema.Items.Item(j))
            Next j

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the radio list from the radio genre ListBoxes (genel2, yerel2, haber2, yabancı,
    ''' spor2, dini2) in CheckBox1 to CheckBox6 order. Here yerel comes second, while in the TV list
    ''' it comes sixth. For example, genel2 (21 names) plus yerel2 (5 names) gives 26 rows.
    ''' CheckBox7 to CheckBox10 are never read, which matches their being hidden in radio mode.
    ''' </summary>
    Sub yukle_radyo()
        ' Clearing drops ListBox2's selection, so ListBox2.Text is empty until another row is
        ' clicked. The stream already playing keeps playing, because no player call is made here.
        ListBox2.Items.Clear()
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim d As Integer
        Dim e As Integer
        Dim f As Integer
        If CheckBox1.Checked = "1" Then

            ' For an empty source list the loop bound is -1, so that genre adds nothing, as in
            ' yukle.
            For a = 0 To genel2.Items.Count - 1
                ListBox2.Items.Add(genel2.Items.Item(a))
            Next a
        End If
        If CheckBox2.Checked = "1" Then

            ' Yerel2 is appended second here. With genel2 (21 names) ticked, yerel2's five names
            ' take indices 21 to 25.
            For b = 0 To yerel2.Items.Count - 1
                ListBox2.Items.Add(yerel2.Items.Item(b))
            Next b
        End If
        If CheckBox3.Checked = "1" Then

            ' Haber2 follows yerel2. A station listed in both genel2 and haber2 appears twice when
            ' both boxes are ticked, because nothing removes duplicates.
            For c = 0 To haber2.Items.Count - 1
                ListBox2.Items.Add(haber2.Items.Item(c))
            Next c
        End If
        ' In radio mode CheckBox4 carries the caption "Yabancı" and pulls from the yabancı list.
        If CheckBox4.Checked = "1" Then

            For d = 0 To yabancı.Items.Count - 1
                ListBox2.Items.Add(yabancı.Items.Item(d))
            Next d
        End If
        If CheckBox5.Checked = "1" Then

            For e = 0 To spor2.Items.Count - 1
                ' Spor2 is read from CheckBox5, the same box that feeds spor in TV mode, so one
                ' tick serves both lists.
                ListBox2.Items.Add(spor2.Items.Item(e))
            Next e
        End If
        If CheckBox6.Checked = "1" Then

            For f = 0 To dini2.Items.Count - 1
                ' Dini2 is appended last. In TV mode, yerel comes after dini, so the same two
                ' ticks give a different relative order in each list.
                ListBox2.Items.Add(dini2.Items.Item(f))
            Next f
        End If

    End Sub

    ''' <summary>
    ''' Each filter handler rebuilds only the list for the current mode. The other list keeps its
    ''' old contents until a filter changes while that mode is active. To add a genre, add a hidden
    ''' source ListBox, a branch in yukle or yukle_radyo, and a handler shaped like this one.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' CheckedChanged fires on both tick and untick, and each run rebuilds the whole list.
        ' Unticking a box re-adds every other ticked genre rather than removing only one genre's
        ' rows.
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If

    End Sub
    ''' <summary>
    ''' Same shape as CheckBox3's handler. Only the active mode's list is rebuilt, leaving the other
    ''' list stale until a filter changes in that mode.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If

    End Sub
    ''' <summary>
    ''' CheckBox2 feeds yerel in both lists, so one tick stands for local channels and local
    ''' stations, but only the active mode's list is refreshed now.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If

    End Sub
    ''' <summary>
    ''' Because the caption swaps between modes but the check state does not, ticking this box in
    ''' one mode changes which genre the other list includes on its next rebuild.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If

    End Sub
    ''' <summary>
    ''' Same rebuild pattern. Dini and dini2 both read CheckBox6.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If
    End Sub

    ''' <summary>
    ''' Shows Form2 through its VB default instance. If that instance was closed and disposed, the
    ''' next access creates a fresh one.
    ''' </summary>
    Private Sub HakkındaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HakkındaToolStripMenuItem.Click
        ' Show is modeless, so Form1 stays usable while Form2 is open and this handler returns at
        ' once.
        Form2.Show()
    End Sub


    ''' <summary>
    ''' Setting fullScreen on the media player can raise a COM error, for example when nothing is
    ''' playing. On Error Resume Next swallows it so the Flash line still runs. AllowFullScreen only
    ''' permits the Flash movie to go full screen and does not switch it by itself.
    ''' </summary>
    Private Sub TamEkranToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TamEkranToolStripMenuItem.Click
        On Error Resume Next
        ' When the media player is hidden or idle, this assignment may fail. Resume Next then
        ' moves straight to the Flash line, so the menu item never stops with an error box.
        mediaplayer.fullScreen = True
        ' AllowFullScreen stays True after the first click, so later clicks change nothing more
        ' for the Flash control.
        flash.AllowFullScreen = True
    End Sub

    ''' <summary>
    ''' Opens the page in the default browser through the shell. This works because UseShellExecute
    ''' defaults to True on .NET Framework. If no program is registered for http links, Start throws
    ''' a Win32Exception, which is not caught here.
    ''' </summary>
    Private Sub FacebookSayfasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookSayfasıToolStripMenuItem.Click
        ' Nothing waits on the started process. The handler returns as soon as Start hands the
        ' address to the shell.
        Dim PProcess As New Process
        PProcess.StartInfo.FileName = "http://www.facebook.com/sample.page"
        ' The Open verb applies only because the start goes through the shell. With shell
        ' execution turned off, the address would be treated as a program file name.
        PProcess.StartInfo.Verb = "Open"
        PProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        PProcess.Start()

    End Sub

    ''' <summary>
    ''' Same shell-open pattern as the Facebook item, with the same exception if no handler is
    ''' registered.
    ''' </summary>
    Private Sub TwitterSayfasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterSayfasıToolStripMenuItem.Click
        ' A separate Process object is created on each click, so repeated clicks open the page
        ' again each time.
        Dim PProcess As New Process
        PProcess.StartInfo.FileName = "http://twitter.com/sample_page"
        PProcess.StartInfo.Verb = "Open"
        PProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        PProcess.Start()
    End Sub


    ''' <summary>
    ''' Collapses the filter panel by moving GroupBox2 to Top 502, which is below the 492-pixel
    ''' window height set in Form1_Load, so it drops out of view without changing Visible. GroupBox3
    ''' takes its place. Both channel lists move up from 214 to 124 and grow from 166 to 256, so
    ''' their bottom edge stays at 380 (124 + 256 = 214 + 166). GroupBox3_Click restores the other
    ''' set of numbers, so change both handlers together.
    ''' </summary>
    Private Sub GroupBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Click
        GroupBox2.Left = 2
        ' 502 is ten pixels past the 492 window height set in Form1_Load. If the window height is
        ' raised above 502, the collapsed panel comes back into view.
        GroupBox2.Top = 502
        ' GroupBox3 becomes the control the user clicks to expand the filters again, which runs
        ' GroupBox3_Click.
        GroupBox3.Visible = True
        ListBox1.Left = 1
        ListBox2.Left = 1
        ' Both lists are moved, even the hidden one, so switching mode while collapsed shows the
        ' other list in the same enlarged layout.
        ListBox1.Top = 124
        ListBox2.Top = 124
        ListBox1.Width = 150
        ListBox2.Width = 150
        ' 256 is the old 166 plus the 90 pixels gained by moving up from 214 to 124, keeping the
        ' bottom edge fixed.
        ListBox1.Height = 256
        ListBox2.Height = 256

    End Sub

    ''' <summary>
    ''' Reverses GroupBox2_Click. GroupBox2 returns to (2, 98), which is the same spot Form1_Load
    ''' uses. The lists go back to Top 214 and Height 166, keeping the bottom edge at 380.
    ''' GroupBox2.Visible is set to True here even though the collapse step never cleared it.
    ''' </summary>
    Private Sub GroupBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Click

        GroupBox2.Left = 2
        GroupBox2.Top = 98
        ' GroupBox2 is back at Top 98, inside the 492-pixel window, so it is on screen again from
        ' its position alone.
        GroupBox2.Visible = True
        GroupBox3.Visible = False
        ListBox1.Left = 1
        ListBox2.Left = 1
        ' Both lists return to Top 214, matching the expanded layout. Left and Width are reset to
        ' the same values as in the collapse handler, so those two never change between states.
        ListBox1.Top = 214
        ListBox2.Top = 214
        ListBox1.Width = 150
        ListBox2.Width = 150
        ListBox1.Height = 166
        ListBox2.Height = 166

    End Sub

    ''' <summary>
    ''' In radio mode CheckBox7 is hidden and cannot be clicked. If its Checked value changes from
    ''' code, the RadioButton2 branch runs yukle_radyo, which ignores this box and rebuilds the same
    ''' radio list.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If
    End Sub

    ''' <summary>
    ''' Same as CheckBox7's handler. Ekonomi exists only in yukle, so a change here alters ListBox1
    ''' alone.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If
    End Sub

    ''' <summary>
    ''' Feeds çocuk in yukle. In radio mode this handler only repeats an identical radio rebuild.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If
    End Sub

    ''' <summary>
    ''' This is the last filter handler. Sinema is the only genre it affects, and that genre reaches
    ''' ListBox1 only through yukle.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If RadioButton1.Checked = True Then
            yukle()
        End If
        If RadioButton2.Checked = True Then
            yukle_radyo()
        End If
    End Sub

End Class
