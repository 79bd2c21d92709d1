<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Brenweitenrechner
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Brenweitenrechner))
        Me.trayicon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.rechnerb = New System.Windows.Forms.TabPage()
        Me.sensorinfob = New System.Windows.Forms.Label()
        Me.sensorb = New System.Windows.Forms.GroupBox()
        Me.zoll_1_8b = New System.Windows.Forms.RadioButton()
        Me.zoll_1_6b = New System.Windows.Forms.RadioButton()
        Me.zoll_2_3b = New System.Windows.Forms.RadioButton()
        Me.zoll_1_2b = New System.Windows.Forms.RadioButton()
        Me.zoll_1_4b = New System.Windows.Forms.RadioButton()
        Me.zoll_1_3b = New System.Windows.Forms.RadioButton()
        Me.visualbwb = New System.Windows.Forms.Label()
        Me.visualentfb = New System.Windows.Forms.Label()
        Me.visualhoeheb = New System.Windows.Forms.Label()
        Me.visualbreiteb = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.brennweiteb = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.breiteb = New System.Windows.Forms.TextBox()
        Me.entfernungb = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.rahmen_web = New System.Windows.Forms.GroupBox()
        Me.rechnerh = New System.Windows.Forms.TabPage()
        Me.sensorinfoh = New System.Windows.Forms.Label()
        Me.sensorh = New System.Windows.Forms.GroupBox()
        Me.zoll_1_8h = New System.Windows.Forms.RadioButton()
        Me.zoll_1_6h = New System.Windows.Forms.RadioButton()
        Me.zoll_2_3h = New System.Windows.Forms.RadioButton()
        Me.zoll_1_2h = New System.Windows.Forms.RadioButton()
        Me.zoll_1_4h = New System.Windows.Forms.RadioButton()
        Me.zoll_1_3h = New System.Windows.Forms.RadioButton()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.visualhoeheh = New System.Windows.Forms.Label()
        Me.visualbwh = New System.Windows.Forms.Label()
        Me.visualentfh = New System.Windows.Forms.Label()
        Me.visualbreiteh = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.brennweiteh = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.hoeheh = New System.Windows.Forms.TextBox()
        Me.entfernungh = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.rechnerbw = New System.Windows.Forms.TabPage()
        Me.sensorfocal = New System.Windows.Forms.GroupBox()
        Me.zoll_1_8bw = New System.Windows.Forms.RadioButton()
        Me.zoll_1_6bw = New System.Windows.Forms.RadioButton()
        Me.zoll_2_3bw = New System.Windows.Forms.RadioButton()
        Me.zoll_1_2bw = New System.Windows.Forms.RadioButton()
        Me.zoll_1_4bw = New System.Windows.Forms.RadioButton()
        Me.zoll_1_3bw = New System.Windows.Forms.RadioButton()
        Me.sensorinfobw = New System.Windows.Forms.Label()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.textbw = New System.Windows.Forms.Label()
        Me.parameterbw = New System.Windows.Forms.GroupBox()
        Me.bwbw = New System.Windows.Forms.TextBox()
        Me.entoderbrbw = New System.Windows.Forms.GroupBox()
        Me.hoehebw = New System.Windows.Forms.RadioButton()
        Me.breitebw = New System.Windows.Forms.RadioButton()
        Me.entferungbw = New System.Windows.Forms.RadioButton()
        Me.wertbw = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.visualhoehebw = New System.Windows.Forms.Label()
        Me.visualbwbw = New System.Windows.Forms.Label()
        Me.visualentfbw = New System.Windows.Forms.Label()
        Me.visualbreitebw = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.but_gotray = New System.Windows.Forms.PictureBox()
        Me.but_info = New System.Windows.Forms.PictureBox()
        Me.but_close = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.rechnerb.SuspendLayout()
        Me.sensorb.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rechnerh.SuspendLayout()
        Me.sensorh.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rechnerbw.SuspendLayout()
        Me.sensorfocal.SuspendLayout()
        Me.parameterbw.SuspendLayout()
        Me.entoderbrbw.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.but_gotray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.but_info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.but_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'trayicon
        '
        resources.ApplyResources(Me.trayicon, "trayicon")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.rechnerb)
        Me.TabControl1.Controls.Add(Me.rechnerh)
        Me.TabControl1.Controls.Add(Me.rechnerbw)
        Me.TabControl1.HotTrack = True
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'rechnerb
        '
        Me.rechnerb.BackColor = System.Drawing.Color.White
        Me.rechnerb.BackgroundImage = My.Resources.Resources.tab_bg_01
        resources.ApplyResources(Me.rechnerb, "rechnerb")
        Me.rechnerb.Controls.Add(Me.sensorinfob)
        Me.rechnerb.Controls.Add(Me.sensorb)
        Me.rechnerb.Controls.Add(Me.visualbwb)
        Me.rechnerb.Controls.Add(Me.visualentfb)
        Me.rechnerb.Controls.Add(Me.visualhoeheb)
        Me.rechnerb.Controls.Add(Me.visualbreiteb)
        Me.rechnerb.Controls.Add(Me.Label3)
        Me.rechnerb.Controls.Add(Me.brennweiteb)
        Me.rechnerb.Controls.Add(Me.Label2)
        Me.rechnerb.Controls.Add(Me.Label1)
        Me.rechnerb.Controls.Add(Me.breiteb)
        Me.rechnerb.Controls.Add(Me.entfernungb)
        Me.rechnerb.Controls.Add(Me.GroupBox5)
        Me.rechnerb.Controls.Add(Me.GroupBox6)
        Me.rechnerb.Controls.Add(Me.GroupBox7)
        Me.rechnerb.Controls.Add(Me.WebBrowser1)
        Me.rechnerb.Controls.Add(Me.rahmen_web)
        Me.rechnerb.ForeColor = System.Drawing.SystemColors.Desktop
        Me.rechnerb.Name = "rechnerb"
        '
        'sensorinfob
        '
        Me.sensorinfob.BackColor = System.Drawing.Color.Transparent
        Me.sensorinfob.CausesValidation = False
        resources.ApplyResources(Me.sensorinfob, "sensorinfob")
        Me.sensorinfob.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sensorinfob.Name = "sensorinfob"
        '
        'sensorb
        '
        Me.sensorb.Controls.Add(Me.zoll_1_8b)
        Me.sensorb.Controls.Add(Me.zoll_1_6b)
        Me.sensorb.Controls.Add(Me.zoll_2_3b)
        Me.sensorb.Controls.Add(Me.zoll_1_2b)
        Me.sensorb.Controls.Add(Me.zoll_1_4b)
        Me.sensorb.Controls.Add(Me.zoll_1_3b)
        resources.ApplyResources(Me.sensorb, "sensorb")
        Me.sensorb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.sensorb.Name = "sensorb"
        Me.sensorb.TabStop = False
        '
        'zoll_1_8b
        '
        resources.ApplyResources(Me.zoll_1_8b, "zoll_1_8b")
        Me.zoll_1_8b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_8b.Name = "zoll_1_8b"
        Me.zoll_1_8b.UseVisualStyleBackColor = True
        '
        'zoll_1_6b
        '
        resources.ApplyResources(Me.zoll_1_6b, "zoll_1_6b")
        Me.zoll_1_6b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_6b.Name = "zoll_1_6b"
        Me.zoll_1_6b.UseVisualStyleBackColor = True
        '
        'zoll_2_3b
        '
        resources.ApplyResources(Me.zoll_2_3b, "zoll_2_3b")
        Me.zoll_2_3b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_2_3b.Name = "zoll_2_3b"
        Me.zoll_2_3b.UseVisualStyleBackColor = True
        '
        'zoll_1_2b
        '
        resources.ApplyResources(Me.zoll_1_2b, "zoll_1_2b")
        Me.zoll_1_2b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_2b.Name = "zoll_1_2b"
        Me.zoll_1_2b.UseVisualStyleBackColor = True
        '
        'zoll_1_4b
        '
        resources.ApplyResources(Me.zoll_1_4b, "zoll_1_4b")
        Me.zoll_1_4b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_4b.Name = "zoll_1_4b"
        Me.zoll_1_4b.UseVisualStyleBackColor = True
        '
        'zoll_1_3b
        '
        resources.ApplyResources(Me.zoll_1_3b, "zoll_1_3b")
        Me.zoll_1_3b.Checked = True
        Me.zoll_1_3b.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_3b.Name = "zoll_1_3b"
        Me.zoll_1_3b.TabStop = True
        Me.zoll_1_3b.UseVisualStyleBackColor = True
        '
        'visualbwb
        '
        resources.ApplyResources(Me.visualbwb, "visualbwb")
        Me.visualbwb.ForeColor = System.Drawing.Color.Navy
        Me.visualbwb.Name = "visualbwb"
        '
        'visualentfb
        '
        resources.ApplyResources(Me.visualentfb, "visualentfb")
        Me.visualentfb.ForeColor = System.Drawing.Color.Navy
        Me.visualentfb.Name = "visualentfb"
        '
        'visualhoeheb
        '
        resources.ApplyResources(Me.visualhoeheb, "visualhoeheb")
        Me.visualhoeheb.ForeColor = System.Drawing.Color.Navy
        Me.visualhoeheb.Name = "visualhoeheb"
        '
        'visualbreiteb
        '
        resources.ApplyResources(Me.visualbreiteb, "visualbreiteb")
        Me.visualbreiteb.ForeColor = System.Drawing.Color.Navy
        Me.visualbreiteb.Name = "visualbreiteb"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Name = "Label3"
        '
        'brennweiteb
        '
        Me.brennweiteb.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.brennweiteb.CausesValidation = False
        resources.ApplyResources(Me.brennweiteb, "brennweiteb")
        Me.brennweiteb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.brennweiteb.Name = "brennweiteb"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Name = "Label1"
        '
        'breiteb
        '
        resources.ApplyResources(Me.breiteb, "breiteb")
        Me.breiteb.Name = "breiteb"
        '
        'entfernungb
        '
        Me.entfernungb.AcceptsReturn = True
        Me.entfernungb.AcceptsTab = True
        resources.ApplyResources(Me.entfernungb, "entfernungb")
        Me.entfernungb.Name = "entfernungb"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Name = "Label4"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.PictureBox1)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.visualskizze_01
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("http://www.lens-tool.example/software_window.php?register=1&version=2.0.0.0", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'rahmen_web
        '
        Me.rahmen_web.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.rahmen_web, "rahmen_web")
        Me.rahmen_web.ForeColor = System.Drawing.Color.Black
        Me.rahmen_web.Name = "rahmen_web"
        Me.rahmen_web.TabStop = False
        '
        'rechnerh
        '
        Me.rechnerh.BackgroundImage = My.Resources.Resources.tab_bg_01
        resources.ApplyResources(Me.rechnerh, "rechnerh")
        Me.rechnerh.Controls.Add(Me.sensorinfoh)
        Me.rechnerh.Controls.Add(Me.sensorh)
        Me.rechnerh.Controls.Add(Me.WebBrowser2)
        Me.rechnerh.Controls.Add(Me.visualhoeheh)
        Me.rechnerh.Controls.Add(Me.visualbwh)
        Me.rechnerh.Controls.Add(Me.visualentfh)
        Me.rechnerh.Controls.Add(Me.visualbreiteh)
        Me.rechnerh.Controls.Add(Me.Label9)
        Me.rechnerh.Controls.Add(Me.Label10)
        Me.rechnerh.Controls.Add(Me.brennweiteh)
        Me.rechnerh.Controls.Add(Me.Label12)
        Me.rechnerh.Controls.Add(Me.Label13)
        Me.rechnerh.Controls.Add(Me.hoeheh)
        Me.rechnerh.Controls.Add(Me.entfernungh)
        Me.rechnerh.Controls.Add(Me.GroupBox2)
        Me.rechnerh.Controls.Add(Me.GroupBox8)
        Me.rechnerh.Controls.Add(Me.GroupBox10)
        Me.rechnerh.Controls.Add(Me.GroupBox12)
        Me.rechnerh.Name = "rechnerh"
        Me.rechnerh.UseVisualStyleBackColor = True
        '
        'sensorinfoh
        '
        Me.sensorinfoh.BackColor = System.Drawing.Color.Transparent
        Me.sensorinfoh.CausesValidation = False
        resources.ApplyResources(Me.sensorinfoh, "sensorinfoh")
        Me.sensorinfoh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sensorinfoh.Name = "sensorinfoh"
        '
        'sensorh
        '
        Me.sensorh.Controls.Add(Me.zoll_1_8h)
        Me.sensorh.Controls.Add(Me.zoll_1_6h)
        Me.sensorh.Controls.Add(Me.zoll_2_3h)
        Me.sensorh.Controls.Add(Me.zoll_1_2h)
        Me.sensorh.Controls.Add(Me.zoll_1_4h)
        Me.sensorh.Controls.Add(Me.zoll_1_3h)
        resources.ApplyResources(Me.sensorh, "sensorh")
        Me.sensorh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.sensorh.Name = "sensorh"
        Me.sensorh.TabStop = False
        '
        'zoll_1_8h
        '
        resources.ApplyResources(Me.zoll_1_8h, "zoll_1_8h")
        Me.zoll_1_8h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_8h.Name = "zoll_1_8h"
        Me.zoll_1_8h.UseVisualStyleBackColor = True
        '
        'zoll_1_6h
        '
        resources.ApplyResources(Me.zoll_1_6h, "zoll_1_6h")
        Me.zoll_1_6h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_6h.Name = "zoll_1_6h"
        Me.zoll_1_6h.UseVisualStyleBackColor = True
        '
        'zoll_2_3h
        '
        resources.ApplyResources(Me.zoll_2_3h, "zoll_2_3h")
        Me.zoll_2_3h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_2_3h.Name = "zoll_2_3h"
        Me.zoll_2_3h.UseVisualStyleBackColor = True
        '
        'zoll_1_2h
        '
        resources.ApplyResources(Me.zoll_1_2h, "zoll_1_2h")
        Me.zoll_1_2h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_2h.Name = "zoll_1_2h"
        Me.zoll_1_2h.UseVisualStyleBackColor = True
        '
        'zoll_1_4h
        '
        resources.ApplyResources(Me.zoll_1_4h, "zoll_1_4h")
        Me.zoll_1_4h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_4h.Name = "zoll_1_4h"
        Me.zoll_1_4h.UseVisualStyleBackColor = True
        '
        'zoll_1_3h
        '
        resources.ApplyResources(Me.zoll_1_3h, "zoll_1_3h")
        Me.zoll_1_3h.Checked = True
        Me.zoll_1_3h.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_3h.Name = "zoll_1_3h"
        Me.zoll_1_3h.TabStop = True
        Me.zoll_1_3h.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        resources.ApplyResources(Me.WebBrowser2, "WebBrowser2")
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.TabStop = False
        Me.WebBrowser2.Url = New System.Uri("http://www.lens-tool.example/software_window.php?register=2&version=2.0.0.0", System.UriKind.Absolute)
        Me.WebBrowser2.WebBrowserShortcutsEnabled = False
        '
        'visualhoeheh
        '
        resources.ApplyResources(Me.visualhoeheh, "visualhoeheh")
        Me.visualhoeheh.ForeColor = System.Drawing.Color.Navy
        Me.visualhoeheh.Name = "visualhoeheh"
        '
        'visualbwh
        '
        resources.ApplyResources(Me.visualbwh, "visualbwh")
        Me.visualbwh.ForeColor = System.Drawing.Color.Navy
        Me.visualbwh.Name = "visualbwh"
        '
        'visualentfh
        '
        resources.ApplyResources(Me.visualentfh, "visualentfh")
        Me.visualentfh.ForeColor = System.Drawing.Color.Navy
        Me.visualentfh.Name = "visualentfh"
        '
        'visualbreiteh
        '
        resources.ApplyResources(Me.visualbreiteh, "visualbreiteh")
        Me.visualbreiteh.ForeColor = System.Drawing.Color.Navy
        Me.visualbreiteh.Name = "visualbreiteh"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Name = "Label10"
        '
        'brennweiteh
        '
        Me.brennweiteh.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.brennweiteh.CausesValidation = False
        resources.ApplyResources(Me.brennweiteh, "brennweiteh")
        Me.brennweiteh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.brennweiteh.Name = "brennweiteh"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Name = "Label13"
        '
        'hoeheh
        '
        resources.ApplyResources(Me.hoeheh, "hoeheh")
        Me.hoeheh.Name = "hoeheh"
        '
        'entfernungh
        '
        Me.entfernungh.AcceptsReturn = True
        Me.entfernungh.AcceptsTab = True
        resources.ApplyResources(Me.entfernungh, "entfernungh")
        Me.entfernungh.Name = "entfernungh"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.PictureBox5)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Image = My.Resources.Resources.visualskizze_02
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'rechnerbw
        '
        Me.rechnerbw.BackgroundImage = My.Resources.Resources.tab_bg_01
        resources.ApplyResources(Me.rechnerbw, "rechnerbw")
        Me.rechnerbw.Controls.Add(Me.sensorfocal)
        Me.rechnerbw.Controls.Add(Me.sensorinfobw)
        Me.rechnerbw.Controls.Add(Me.WebBrowser3)
        Me.rechnerbw.Controls.Add(Me.textbw)
        Me.rechnerbw.Controls.Add(Me.parameterbw)
        Me.rechnerbw.Controls.Add(Me.visualhoehebw)
        Me.rechnerbw.Controls.Add(Me.visualbwbw)
        Me.rechnerbw.Controls.Add(Me.visualentfbw)
        Me.rechnerbw.Controls.Add(Me.visualbreitebw)
        Me.rechnerbw.Controls.Add(Me.GroupBox9)
        Me.rechnerbw.Controls.Add(Me.GroupBox11)
        Me.rechnerbw.Controls.Add(Me.GroupBox13)
        Me.rechnerbw.Name = "rechnerbw"
        Me.rechnerbw.UseVisualStyleBackColor = True
        '
        'sensorfocal
        '
        Me.sensorfocal.Controls.Add(Me.zoll_1_8bw)
        Me.sensorfocal.Controls.Add(Me.zoll_1_6bw)
        Me.sensorfocal.Controls.Add(Me.zoll_2_3bw)
        Me.sensorfocal.Controls.Add(Me.zoll_1_2bw)
        Me.sensorfocal.Controls.Add(Me.zoll_1_4bw)
        Me.sensorfocal.Controls.Add(Me.zoll_1_3bw)
        resources.ApplyResources(Me.sensorfocal, "sensorfocal")
        Me.sensorfocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.sensorfocal.Name = "sensorfocal"
        Me.sensorfocal.TabStop = False
        '
        'zoll_1_8bw
        '
        resources.ApplyResources(Me.zoll_1_8bw, "zoll_1_8bw")
        Me.zoll_1_8bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_8bw.Name = "zoll_1_8bw"
        Me.zoll_1_8bw.UseVisualStyleBackColor = True
        '
        'zoll_1_6bw
        '
        resources.ApplyResources(Me.zoll_1_6bw, "zoll_1_6bw")
        Me.zoll_1_6bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_6bw.Name = "zoll_1_6bw"
        Me.zoll_1_6bw.UseVisualStyleBackColor = True
        '
        'zoll_2_3bw
        '
        resources.ApplyResources(Me.zoll_2_3bw, "zoll_2_3bw")
        Me.zoll_2_3bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_2_3bw.Name = "zoll_2_3bw"
        Me.zoll_2_3bw.UseVisualStyleBackColor = True
        '
        'zoll_1_2bw
        '
        resources.ApplyResources(Me.zoll_1_2bw, "zoll_1_2bw")
        Me.zoll_1_2bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_2bw.Name = "zoll_1_2bw"
        Me.zoll_1_2bw.UseVisualStyleBackColor = True
        '
        'zoll_1_4bw
        '
        resources.ApplyResources(Me.zoll_1_4bw, "zoll_1_4bw")
        Me.zoll_1_4bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_4bw.Name = "zoll_1_4bw"
        Me.zoll_1_4bw.UseVisualStyleBackColor = True
        '
        'zoll_1_3bw
        '
        resources.ApplyResources(Me.zoll_1_3bw, "zoll_1_3bw")
        Me.zoll_1_3bw.Checked = True
        Me.zoll_1_3bw.ForeColor = System.Drawing.Color.Navy
        Me.zoll_1_3bw.Name = "zoll_1_3bw"
        Me.zoll_1_3bw.TabStop = True
        Me.zoll_1_3bw.UseVisualStyleBackColor = True
        '
        'sensorinfobw
        '
        Me.sensorinfobw.BackColor = System.Drawing.Color.Transparent
        Me.sensorinfobw.CausesValidation = False
        resources.ApplyResources(Me.sensorinfobw, "sensorinfobw")
        Me.sensorinfobw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sensorinfobw.Name = "sensorinfobw"
        '
        'WebBrowser3
        '
        resources.ApplyResources(Me.WebBrowser3, "WebBrowser3")
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.TabStop = False
        Me.WebBrowser3.Url = New System.Uri("http://www.lens-tool.example/software_window.php?register=3&version=2.0.0.0", System.UriKind.Absolute)
        Me.WebBrowser3.WebBrowserShortcutsEnabled = False
        '
        'textbw
        '
        Me.textbw.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.textbw.CausesValidation = False
        resources.ApplyResources(Me.textbw, "textbw")
        Me.textbw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.textbw.Name = "textbw"
        '
        'parameterbw
        '
        resources.ApplyResources(Me.parameterbw, "parameterbw")
        Me.parameterbw.Controls.Add(Me.bwbw)
        Me.parameterbw.Controls.Add(Me.entoderbrbw)
        Me.parameterbw.Controls.Add(Me.Label17)
        Me.parameterbw.Controls.Add(Me.Label14)
        Me.parameterbw.ForeColor = System.Drawing.Color.Black
        Me.parameterbw.Name = "parameterbw"
        Me.parameterbw.TabStop = False
        '
        'bwbw
        '
        Me.bwbw.AcceptsReturn = True
        Me.bwbw.AcceptsTab = True
        resources.ApplyResources(Me.bwbw, "bwbw")
        Me.bwbw.Name = "bwbw"
        '
        'entoderbrbw
        '
        Me.entoderbrbw.Controls.Add(Me.hoehebw)
        Me.entoderbrbw.Controls.Add(Me.breitebw)
        Me.entoderbrbw.Controls.Add(Me.entferungbw)
        Me.entoderbrbw.Controls.Add(Me.wertbw)
        Me.entoderbrbw.Controls.Add(Me.Label11)
        resources.ApplyResources(Me.entoderbrbw, "entoderbrbw")
        Me.entoderbrbw.Name = "entoderbrbw"
        Me.entoderbrbw.TabStop = False
        '
        'hoehebw
        '
        resources.ApplyResources(Me.hoehebw, "hoehebw")
        Me.hoehebw.ForeColor = System.Drawing.Color.Navy
        Me.hoehebw.Name = "hoehebw"
        Me.hoehebw.UseVisualStyleBackColor = True
        '
        'breitebw
        '
        resources.ApplyResources(Me.breitebw, "breitebw")
        Me.breitebw.ForeColor = System.Drawing.Color.Navy
        Me.breitebw.Name = "breitebw"
        Me.breitebw.UseVisualStyleBackColor = True
        '
        'entferungbw
        '
        resources.ApplyResources(Me.entferungbw, "entferungbw")
        Me.entferungbw.Checked = True
        Me.entferungbw.ForeColor = System.Drawing.Color.Navy
        Me.entferungbw.Name = "entferungbw"
        Me.entferungbw.TabStop = True
        Me.entferungbw.UseVisualStyleBackColor = True
        '
        'wertbw
        '
        resources.ApplyResources(Me.wertbw, "wertbw")
        Me.wertbw.Name = "wertbw"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Name = "Label11"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Name = "Label17"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Name = "Label14"
        '
        'visualhoehebw
        '
        resources.ApplyResources(Me.visualhoehebw, "visualhoehebw")
        Me.visualhoehebw.ForeColor = System.Drawing.Color.Navy
        Me.visualhoehebw.Name = "visualhoehebw"
        '
        'visualbwbw
        '
        resources.ApplyResources(Me.visualbwbw, "visualbwbw")
        Me.visualbwbw.ForeColor = System.Drawing.Color.Navy
        Me.visualbwbw.Name = "visualbwbw"
        '
        'visualentfbw
        '
        resources.ApplyResources(Me.visualentfbw, "visualentfbw")
        Me.visualentfbw.ForeColor = System.Drawing.Color.Navy
        Me.visualentfbw.Name = "visualentfbw"
        '
        'visualbreitebw
        '
        resources.ApplyResources(Me.visualbreitebw, "visualbreitebw")
        Me.visualbreitebw.ForeColor = System.Drawing.Color.Navy
        Me.visualbreitebw.Name = "visualbreitebw"
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.PictureBox6)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Image = My.Resources.Resources.visualskizze_03
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'but_gotray
        '
        Me.but_gotray.BackColor = System.Drawing.Color.Transparent
        Me.but_gotray.BackgroundImage = My.Resources.Resources.button_totray
        Me.but_gotray.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.but_gotray, "but_gotray")
        Me.but_gotray.Name = "but_gotray"
        Me.but_gotray.TabStop = False
        '
        'but_info
        '
        Me.but_info.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.but_info, "but_info")
        Me.but_info.Cursor = System.Windows.Forms.Cursors.Default
        Me.but_info.Image = My.Resources.Resources.info_blink
        Me.but_info.Name = "but_info"
        Me.but_info.TabStop = False
        Me.but_info.Tag = ""
        '
        'but_close
        '
        Me.but_close.BackColor = System.Drawing.Color.Transparent
        Me.but_close.BackgroundImage = My.Resources.Resources.button_close
        Me.but_close.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.but_close, "but_close")
        Me.but_close.Name = "but_close"
        Me.but_close.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 400
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.AcceptsTab = True
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'LabelVersion
        '
        resources.ApplyResources(Me.LabelVersion, "LabelVersion")
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelVersion.Name = "LabelVersion"
        '
        'Brenweitenrechner
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.form_rechner_bg_01
        resources.ApplyResources(Me, "$this")
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.but_close)
        Me.Controls.Add(Me.but_gotray)
        Me.Controls.Add(Me.but_info)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Brenweitenrechner"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.rechnerb.ResumeLayout(False)
        Me.rechnerb.PerformLayout()
        Me.sensorb.ResumeLayout(False)
        Me.sensorb.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rechnerh.ResumeLayout(False)
        Me.rechnerh.PerformLayout()
        Me.sensorh.ResumeLayout(False)
        Me.sensorh.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rechnerbw.ResumeLayout(False)
        Me.rechnerbw.PerformLayout()
        Me.sensorfocal.ResumeLayout(False)
        Me.sensorfocal.PerformLayout()
        Me.parameterbw.ResumeLayout(False)
        Me.parameterbw.PerformLayout()
        Me.entoderbrbw.ResumeLayout(False)
        Me.entoderbrbw.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.but_gotray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.but_info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.but_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents but_info As System.Windows.Forms.PictureBox
    Friend WithEvents trayicon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents rechnerb As System.Windows.Forms.TabPage
    Friend WithEvents rechnerh As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents brennweiteb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents breiteb As System.Windows.Forms.TextBox
    Friend WithEvents entfernungb As System.Windows.Forms.TextBox
    Friend WithEvents visualbwb As System.Windows.Forms.Label
    Friend WithEvents visualbreiteb As System.Windows.Forms.Label
    Friend WithEvents visualhoeheb As System.Windows.Forms.Label
    Friend WithEvents visualentfb As System.Windows.Forms.Label
    Friend WithEvents visualbwh As System.Windows.Forms.Label
    Friend WithEvents visualentfh As System.Windows.Forms.Label
    Friend WithEvents visualbreiteh As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents brennweiteh As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents hoeheh As System.Windows.Forms.TextBox
    Friend WithEvents entfernungh As System.Windows.Forms.TextBox
    Friend WithEvents visualhoeheh As System.Windows.Forms.Label
    Friend WithEvents rechnerbw As System.Windows.Forms.TabPage
    Friend WithEvents visualhoehebw As System.Windows.Forms.Label
    Friend WithEvents visualbwbw As System.Windows.Forms.Label
    Friend WithEvents visualentfbw As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents bwbw As System.Windows.Forms.TextBox
    Friend WithEvents parameterbw As System.Windows.Forms.GroupBox
    Friend WithEvents entoderbrbw As System.Windows.Forms.GroupBox
    Friend WithEvents breitebw As System.Windows.Forms.RadioButton
    Friend WithEvents entferungbw As System.Windows.Forms.RadioButton
    Friend WithEvents wertbw As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents textbw As System.Windows.Forms.Label
    Friend WithEvents hoehebw As System.Windows.Forms.RadioButton
    Friend WithEvents but_gotray As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents but_close As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rahmen_web As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents visualbreitebw As System.Windows.Forms.Label
    Friend WithEvents sensorinfobw As System.Windows.Forms.Label
    Friend WithEvents sensorinfob As System.Windows.Forms.Label
    Friend WithEvents sensorinfoh As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sensorb As System.Windows.Forms.GroupBox
    Friend WithEvents zoll_1_6b As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_2_3b As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_2b As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_4b As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_3b As System.Windows.Forms.RadioButton
    Friend WithEvents sensorh As System.Windows.Forms.GroupBox
    Friend WithEvents zoll_1_6h As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_2_3h As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_2h As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_4h As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_3h As System.Windows.Forms.RadioButton
    Friend WithEvents sensorfocal As System.Windows.Forms.GroupBox
    Friend WithEvents zoll_1_6bw As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_2_3bw As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_2bw As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_4bw As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_3bw As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_8b As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_8h As System.Windows.Forms.RadioButton
    Friend WithEvents zoll_1_8bw As System.Windows.Forms.RadioButton

End Class
