<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.genel = New System.Windows.Forms.ListBox()
        Me.haber = New System.Windows.Forms.ListBox()
        Me.spor = New System.Windows.Forms.ListBox()
        Me.yerel = New System.Windows.Forms.ListBox()
        Me.müzik = New System.Windows.Forms.ListBox()
        Me.dini = New System.Windows.Forms.ListBox()
        Me.yabancı = New System.Windows.Forms.ListBox()
        Me.genel2 = New System.Windows.Forms.ListBox()
        Me.yerel2 = New System.Windows.Forms.ListBox()
        Me.haber2 = New System.Windows.Forms.ListBox()
        Me.spor2 = New System.Windows.Forms.ListBox()
        Me.dini2 = New System.Windows.Forms.ListBox()
        Me.tvlist = New System.Windows.Forms.ListBox()
        Me.radyolist = New System.Windows.Forms.ListBox()
        Me.flash = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.mediaplayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.DosyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TamEkranToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İletişimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookSayfasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterSayfasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HakkındaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.çocuk = New System.Windows.Forms.ListBox()
        Me.ekonomi = New System.Windows.Forms.ListBox()
        Me.belgesel = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.sinema = New System.Windows.Forms.ListBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.flash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mediaplayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Name = "Label3"
        '
        'NotifyIcon1
        '
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {resources.GetString("ListBox1.Items"), resources.GetString("ListBox1.Items1"), resources.GetString("ListBox1.Items2"), resources.GetString("ListBox1.Items3"), resources.GetString("ListBox1.Items4"), resources.GetString("ListBox1.Items5"), resources.GetString("ListBox1.Items6"), resources.GetString("ListBox1.Items7"), resources.GetString("ListBox1.Items8"), resources.GetString("ListBox1.Items9"), resources.GetString("ListBox1.Items10"), resources.GetString("ListBox1.Items11"), resources.GetString("ListBox1.Items12"), resources.GetString("ListBox1.Items13"), resources.GetString("ListBox1.Items14"), resources.GetString("ListBox1.Items15"), resources.GetString("ListBox1.Items16"), resources.GetString("ListBox1.Items17"), resources.GetString("ListBox1.Items18"), resources.GetString("ListBox1.Items19"), resources.GetString("ListBox1.Items20"), resources.GetString("ListBox1.Items21"), resources.GetString("ListBox1.Items22"), resources.GetString("ListBox1.Items23"), resources.GetString("ListBox1.Items24"), resources.GetString("ListBox1.Items25"), resources.GetString("ListBox1.Items26"), resources.GetString("ListBox1.Items27"), resources.GetString("ListBox1.Items28"), resources.GetString("ListBox1.Items29"), resources.GetString("ListBox1.Items30"), resources.GetString("ListBox1.Items31"), resources.GetString("ListBox1.Items32"), resources.GetString("ListBox1.Items33"), resources.GetString("ListBox1.Items34"), resources.GetString("ListBox1.Items35"), resources.GetString("ListBox1.Items36"), resources.GetString("ListBox1.Items37"), resources.GetString("ListBox1.Items38"), resources.GetString("ListBox1.Items39"), resources.GetString("ListBox1.Items40"), resources.GetString("ListBox1.Items41"), resources.GetString("ListBox1.Items42"), resources.GetString("ListBox1.Items43"), resources.GetString("ListBox1.Items44"), resources.GetString("ListBox1.Items45"), resources.GetString("ListBox1.Items46"), resources.GetString("ListBox1.Items47"), resources.GetString("ListBox1.Items48"), resources.GetString("ListBox1.Items49"), resources.GetString("ListBox1.Items50")})
        Me.ListBox1.Name = "ListBox1"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {resources.GetString("ListBox2.Items"), resources.GetString("ListBox2.Items1"), resources.GetString("ListBox2.Items2"), resources.GetString("ListBox2.Items3"), resources.GetString("ListBox2.Items4"), resources.GetString("ListBox2.Items5"), resources.GetString("ListBox2.Items6"), resources.GetString("ListBox2.Items7"), resources.GetString("ListBox2.Items8"), resources.GetString("ListBox2.Items9"), resources.GetString("ListBox2.Items10"), resources.GetString("ListBox2.Items11"), resources.GetString("ListBox2.Items12"), resources.GetString("ListBox2.Items13"), resources.GetString("ListBox2.Items14"), resources.GetString("ListBox2.Items15"), resources.GetString("ListBox2.Items16"), resources.GetString("ListBox2.Items17"), resources.GetString("ListBox2.Items18"), resources.GetString("ListBox2.Items19"), resources.GetString("ListBox2.Items20"), resources.GetString("ListBox2.Items21"), resources.GetString("ListBox2.Items22"), resources.GetString("ListBox2.Items23"), resources.GetString("ListBox2.Items24"), resources.GetString("ListBox2.Items25"), resources.GetString("ListBox2.Items26"), resources.GetString("ListBox2.Items27"), resources.GetString("ListBox2.Items28"), resources.GetString("ListBox2.Items29"), resources.GetString("ListBox2.Items30"), resources.GetString("ListBox2.Items31"), resources.GetString("ListBox2.Items32"), resources.GetString("ListBox2.Items33"), resources.GetString("ListBox2.Items34"), resources.GetString("ListBox2.Items35")})
        Me.ListBox2.Name = "ListBox2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'genel
        '
        Me.genel.FormattingEnabled = True
        Me.genel.Items.AddRange(New Object() {resources.GetString("genel.Items"), resources.GetString("genel.Items1"), resources.GetString("genel.Items2"), resources.GetString("genel.Items3"), resources.GetString("genel.Items4"), resources.GetString("genel.Items5"), resources.GetString("genel.Items6"), resources.GetString("genel.Items7"), resources.GetString("genel.Items8"), resources.GetString("genel.Items9"), resources.GetString("genel.Items10"), resources.GetString("genel.Items11"), resources.GetString("genel.Items12"), resources.GetString("genel.Items13"), resources.GetString("genel.Items14"), resources.GetString("genel.Items15"), resources.GetString("genel.Items16")})
        resources.ApplyResources(Me.genel, "genel")
        Me.genel.Name = "genel"
        '
        'haber
        '
        Me.haber.FormattingEnabled = True
        Me.haber.Items.AddRange(New Object() {resources.GetString("haber.Items"), resources.GetString("haber.Items1"), resources.GetString("haber.Items2"), resources.GetString("haber.Items3"), resources.GetString("haber.Items4"), resources.GetString("haber.Items5"), resources.GetString("haber.Items6"), resources.GetString("haber.Items7")})
        resources.ApplyResources(Me.haber, "haber")
        Me.haber.Name = "haber"
        '
        'spor
        '
        Me.spor.FormattingEnabled = True
        Me.spor.Items.AddRange(New Object() {resources.GetString("spor.Items"), resources.GetString("spor.Items1"), resources.GetString("spor.Items2"), resources.GetString("spor.Items3")})
        resources.ApplyResources(Me.spor, "spor")
        Me.spor.Name = "spor"
        '
        'yerel
        '
        Me.yerel.FormattingEnabled = True
        Me.yerel.Items.AddRange(New Object() {resources.GetString("yerel.Items"), resources.GetString("yerel.Items1"), resources.GetString("yerel.Items2"), resources.GetString("yerel.Items3"), resources.GetString("yerel.Items4"), resources.GetString("yerel.Items5"), resources.GetString("yerel.Items6"), resources.GetString("yerel.Items7"), resources.GetString("yerel.Items8"), resources.GetString("yerel.Items9"), resources.GetString("yerel.Items10"), resources.GetString("yerel.Items11"), resources.GetString("yerel.Items12"), resources.GetString("yerel.Items13"), resources.GetString("yerel.Items14")})
        resources.ApplyResources(Me.yerel, "yerel")
        Me.yerel.Name = "yerel"
        '
        'müzik
        '
        Me.müzik.FormattingEnabled = True
        Me.müzik.Items.AddRange(New Object() {resources.GetString("müzik.Items"), resources.GetString("müzik.Items1"), resources.GetString("müzik.Items2"), resources.GetString("müzik.Items3"), resources.GetString("müzik.Items4")})
        resources.ApplyResources(Me.müzik, "müzik")
        Me.müzik.Name = "müzik"
        '
        'dini
        '
        Me.dini.FormattingEnabled = True
        Me.dini.Items.AddRange(New Object() {resources.GetString("dini.Items"), resources.GetString("dini.Items1"), resources.GetString("dini.Items2"), resources.GetString("dini.Items3"), resources.GetString("dini.Items4")})
        resources.ApplyResources(Me.dini, "dini")
        Me.dini.Name = "dini"
        '
        'yabancı
        '
        Me.yabancı.FormattingEnabled = True
        Me.yabancı.Items.AddRange(New Object() {resources.GetString("yabancı.Items"), resources.GetString("yabancı.Items1"), resources.GetString("yabancı.Items2"), resources.GetString("yabancı.Items3")})
        resources.ApplyResources(Me.yabancı, "yabancı")
        Me.yabancı.Name = "yabancı"
        '
        'genel2
        '
        Me.genel2.FormattingEnabled = True
        Me.genel2.Items.AddRange(New Object() {resources.GetString("genel2.Items"), resources.GetString("genel2.Items1"), resources.GetString("genel2.Items2"), resources.GetString("genel2.Items3"), resources.GetString("genel2.Items4"), resources.GetString("genel2.Items5"), resources.GetString("genel2.Items6"), resources.GetString("genel2.Items7"), resources.GetString("genel2.Items8"), resources.GetString("genel2.Items9"), resources.GetString("genel2.Items10"), resources.GetString("genel2.Items11"), resources.GetString("genel2.Items12"), resources.GetString("genel2.Items13"), resources.GetString("genel2.Items14"), resources.GetString("genel2.Items15"), resources.GetString("genel2.Items16"), resources.GetString("genel2.Items17"), resources.GetString("genel2.Items18"), resources.GetString("genel2.Items19"), resources.GetString("genel2.Items20")})
        resources.ApplyResources(Me.genel2, "genel2")
        Me.genel2.Name = "genel2"
        '
        'yerel2
        '
        Me.yerel2.FormattingEnabled = True
        Me.yerel2.Items.AddRange(New Object() {resources.GetString("yerel2.Items"), resources.GetString("yerel2.Items1"), resources.GetString("yerel2.Items2"), resources.GetString("yerel2.Items3"), resources.GetString("yerel2.Items4")})
        resources.ApplyResources(Me.yerel2, "yerel2")
        Me.yerel2.Name = "yerel2"
        '
        'haber2
        '
        Me.haber2.FormattingEnabled = True
        Me.haber2.Items.AddRange(New Object() {resources.GetString("haber2.Items"), resources.GetString("haber2.Items1")})
        resources.ApplyResources(Me.haber2, "haber2")
        Me.haber2.Name = "haber2"
        '
        'spor2
        '
        Me.spor2.FormattingEnabled = True
        Me.spor2.Items.AddRange(New Object() {resources.GetString("spor2.Items")})
        resources.ApplyResources(Me.spor2, "spor2")
        Me.spor2.Name = "spor2"
        '
        'dini2
        '
        Me.dini2.FormattingEnabled = True
        Me.dini2.Items.AddRange(New Object() {resources.GetString("dini2.Items"), resources.GetString("dini2.Items1"), resources.GetString("dini2.Items2"), resources.GetString("dini2.Items3")})
        resources.ApplyResources(Me.dini2, "dini2")
        Me.dini2.Name = "dini2"
        '
        'tvlist
        '
        Me.tvlist.FormattingEnabled = True
        Me.tvlist.Items.AddRange(New Object() {resources.GetString("tvlist.Items"), resources.GetString("tvlist.Items1"), resources.GetString("tvlist.Items2"), resources.GetString("tvlist.Items3"), resources.GetString("tvlist.Items4"), resources.GetString("tvlist.Items5"), resources.GetString("tvlist.Items6"), resources.GetString("tvlist.Items7"), resources.GetString("tvlist.Items8"), resources.GetString("tvlist.Items9"), resources.GetString("tvlist.Items10"), resources.GetString("tvlist.Items11"), resources.GetString("tvlist.Items12"), resources.GetString("tvlist.Items13"), resources.GetString("tvlist.Items14"), resources.GetString("tvlist.Items15"), resources.GetString("tvlist.Items16"), resources.GetString("tvlist.Items17"), resources.GetString("tvlist.Items18"), resources.GetString("tvlist.Items19"), resources.GetString("tvlist.Items20"), resources.GetString("tvlist.Items21"), resources.GetString("tvlist.Items22"), resources.GetString("tvlist.Items23"), resources.GetString("tvlist.Items24"), resources.GetString("tvlist.Items25"), resources.GetString("tvlist.Items26"), resources.GetString("tvlist.Items27"), resources.GetString("tvlist.Items28"), resources.GetString("tvlist.Items29"), resources.GetString("tvlist.Items30"), resources.GetString("tvlist.Items31"), resources.GetString("tvlist.Items32"), resources.GetString("tvlist.Items33"), resources.GetString("tvlist.Items34"), resources.GetString("tvlist.Items35"), resources.GetString("tvlist.Items36"), resources.GetString("tvlist.Items37"), resources.GetString("tvlist.Items38"), resources.GetString("tvlist.Items39"), resources.GetString("tvlist.Items40"), resources.GetString("tvlist.Items41"), resources.GetString("tvlist.Items42"), resources.GetString("tvlist.Items43")})
        resources.ApplyResources(Me.tvlist, "tvlist")
        Me.tvlist.Name = "tvlist"
        '
        'radyolist
        '
        Me.radyolist.FormattingEnabled = True
        Me.radyolist.Items.AddRange(New Object() {resources.GetString("radyolist.Items"), resources.GetString("radyolist.Items1"), resources.GetString("radyolist.Items2"), resources.GetString("radyolist.Items3"), resources.GetString("radyolist.Items4"), resources.GetString("radyolist.Items5"), resources.GetString("radyolist.Items6"), resources.GetString("radyolist.Items7"), resources.GetString("radyolist.Items8"), resources.GetString("radyolist.Items9"), resources.GetString("radyolist.Items10"), resources.GetString("radyolist.Items11"), resources.GetString("radyolist.Items12"), resources.GetString("radyolist.Items13"), resources.GetString("radyolist.Items14"), resources.GetString("radyolist.Items15"), resources.GetString("radyolist.Items16"), resources.GetString("radyolist.Items17"), resources.GetString("radyolist.Items18"), resources.GetString("radyolist.Items19"), resources.GetString("radyolist.Items20"), resources.GetString("radyolist.Items21"), resources.GetString("radyolist.Items22"), resources.GetString("radyolist.Items23"), resources.GetString("radyolist.Items24"), resources.GetString("radyolist.Items25"), resources.GetString("radyolist.Items26"), resources.GetString("radyolist.Items27"), resources.GetString("radyolist.Items28"), resources.GetString("radyolist.Items29"), resources.GetString("radyolist.Items30"), resources.GetString("radyolist.Items31"), resources.GetString("radyolist.Items32"), resources.GetString("radyolist.Items33"), resources.GetString("radyolist.Items34"), resources.GetString("radyolist.Items35")})
        resources.ApplyResources(Me.radyolist, "radyolist")
        Me.radyolist.Name = "radyolist"
        '
        'flash
        '
        resources.ApplyResources(Me.flash, "flash")
        Me.flash.Name = "flash"
        Me.flash.OcxState = CType(resources.GetObject("flash.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'mediaplayer
        '
        Me.mediaplayer.BackColor = System.Drawing.Color.Black
        Me.mediaplayer.CausesValidation = False
        resources.ApplyResources(Me.mediaplayer, "mediaplayer")
        Me.mediaplayer.Name = "mediaplayer"
        Me.mediaplayer.OcxState = CType(resources.GetObject("mediaplayer.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'DosyaToolStripMenuItem
        '
        Me.DosyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TamEkranToolStripMenuItem})
        Me.DosyaToolStripMenuItem.Name = "DosyaToolStripMenuItem"
        resources.ApplyResources(Me.DosyaToolStripMenuItem, "DosyaToolStripMenuItem")
        '
        'TamEkranToolStripMenuItem
        '
        Me.TamEkranToolStripMenuItem.Name = "TamEkranToolStripMenuItem"
        resources.ApplyResources(Me.TamEkranToolStripMenuItem, "TamEkranToolStripMenuItem")
        '
        'İletişimToolStripMenuItem
        '
        Me.İletişimToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookSayfasıToolStripMenuItem, Me.TwitterSayfasıToolStripMenuItem, Me.HakkındaToolStripMenuItem})
        Me.İletişimToolStripMenuItem.Name = "İletişimToolStripMenuItem"
        resources.ApplyResources(Me.İletişimToolStripMenuItem, "İletişimToolStripMenuItem")
        '
        'FacebookSayfasıToolStripMenuItem
        '
        Me.FacebookSayfasıToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FacebookSayfasıToolStripMenuItem.Name = "FacebookSayfasıToolStripMenuItem"
        resources.ApplyResources(Me.FacebookSayfasıToolStripMenuItem, "FacebookSayfasıToolStripMenuItem")
        '
        'TwitterSayfasıToolStripMenuItem
        '
        Me.TwitterSayfasıToolStripMenuItem.Name = "TwitterSayfasıToolStripMenuItem"
        resources.ApplyResources(Me.TwitterSayfasıToolStripMenuItem, "TwitterSayfasıToolStripMenuItem")
        '
        'HakkındaToolStripMenuItem
        '
        Me.HakkındaToolStripMenuItem.Name = "HakkındaToolStripMenuItem"
        resources.ApplyResources(Me.HakkındaToolStripMenuItem, "HakkındaToolStripMenuItem")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaToolStripMenuItem, Me.İletişimToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'çocuk
        '
        Me.çocuk.FormattingEnabled = True
        Me.çocuk.Items.AddRange(New Object() {resources.GetString("çocuk.Items"), resources.GetString("çocuk.Items1"), resources.GetString("çocuk.Items2")})
        resources.ApplyResources(Me.çocuk, "çocuk")
        Me.çocuk.Name = "çocuk"
        '
        'ekonomi
        '
        Me.ekonomi.FormattingEnabled = True
        Me.ekonomi.Items.AddRange(New Object() {resources.GetString("ekonomi.Items"), resources.GetString("ekonomi.Items1")})
        resources.ApplyResources(Me.ekonomi, "ekonomi")
        Me.ekonomi.Name = "ekonomi"
        '
        'belgesel
        '
        Me.belgesel.FormattingEnabled = True
        Me.belgesel.Items.AddRange(New Object() {resources.GetString("belgesel.Items"), resources.GetString("belgesel.Items1"), resources.GetString("belgesel.Items2")})
        resources.ApplyResources(Me.belgesel, "belgesel")
        Me.belgesel.Name = "belgesel"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'WebBrowser2
        '
        resources.ApplyResources(Me.WebBrowser2, "WebBrowser2")
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Url = New System.Uri("http://www.portal.example/page2.html", System.UriKind.Absolute)
        '
        'sinema
        '
        Me.sinema.FormattingEnabled = True
        Me.sinema.Items.AddRange(New Object() {resources.GetString("sinema.Items"), resources.GetString("sinema.Items1"), resources.GetString("sinema.Items2"), resources.GetString("sinema.Items3"), resources.GetString("sinema.Items4"), resources.GetString("sinema.Items5"), resources.GetString("sinema.Items6"), resources.GetString("sinema.Items7")})
        resources.ApplyResources(Me.sinema, "sinema")
        Me.sinema.Name = "sinema"
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Controls.Add(Me.sinema)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.belgesel)
        Me.Controls.Add(Me.ekonomi)
        Me.Controls.Add(Me.çocuk)
        Me.Controls.Add(Me.flash)
        Me.Controls.Add(Me.radyolist)
        Me.Controls.Add(Me.tvlist)
        Me.Controls.Add(Me.dini2)
        Me.Controls.Add(Me.spor2)
        Me.Controls.Add(Me.haber2)
        Me.Controls.Add(Me.yerel2)
        Me.Controls.Add(Me.genel2)
        Me.Controls.Add(Me.yabancı)
        Me.Controls.Add(Me.dini)
        Me.Controls.Add(Me.müzik)
        Me.Controls.Add(Me.yerel)
        Me.Controls.Add(Me.spor)
        Me.Controls.Add(Me.haber)
        Me.Controls.Add(Me.genel)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.mediaplayer)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.flash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mediaplayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents mediaplayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents genel As System.Windows.Forms.ListBox
    Friend WithEvents haber As System.Windows.Forms.ListBox
    Friend WithEvents spor As System.Windows.Forms.ListBox
    Friend WithEvents yerel As System.Windows.Forms.ListBox
    Friend WithEvents müzik As System.Windows.Forms.ListBox
    Friend WithEvents dini As System.Windows.Forms.ListBox
    Friend WithEvents yabancı As System.Windows.Forms.ListBox
    Friend WithEvents genel2 As System.Windows.Forms.ListBox
    Friend WithEvents yerel2 As System.Windows.Forms.ListBox
    Friend WithEvents haber2 As System.Windows.Forms.ListBox
    Friend WithEvents spor2 As System.Windows.Forms.ListBox
    Friend WithEvents dini2 As System.Windows.Forms.ListBox
    Friend WithEvents tvlist As System.Windows.Forms.ListBox
    Friend WithEvents radyolist As System.Windows.Forms.ListBox
    Friend WithEvents flash As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents DosyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TamEkranToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İletişimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookSayfasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterSayfasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HakkındaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents çocuk As System.Windows.Forms.ListBox
    Friend WithEvents ekonomi As System.Windows.Forms.ListBox
    Friend WithEvents belgesel As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents sinema As System.Windows.Forms.ListBox

End Class
