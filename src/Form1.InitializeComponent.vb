Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.MatVorder = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.RWertVorder = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.WandVorder = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TempVorder = New System.Windows.Forms.TextBox
        Me.MatHinten = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.RWertHinten = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.WandHinten = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TempHinten = New System.Windows.Forms.TextBox
        Me.MatBreite = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.RWertBreite = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.WandBreite = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TempBreite = New System.Windows.Forms.TextBox
        Me.MatDecke = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RWertDecke = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.WandDecke = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AlleRWert = New System.Windows.Forms.Button
        Me.AlleWand = New System.Windows.Forms.Button
        Me.AlleMat = New System.Windows.Forms.Button
        Me.AlleTemp = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TempDecke = New System.Windows.Forms.TextBox
        Me.MatLinks = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Höhe = New System.Windows.Forms.TextBox
        Me.Breite = New System.Windows.Forms.TextBox
        Me.Länge = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RWertLinks = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.WandLinks = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TempLinks = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.RWertUnten = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.WandUnten = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TempUnten = New System.Windows.Forms.TextBox
        Me.MatUnten = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Stunden = New System.Windows.Forms.TextBox
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Leistungszuschlag = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.SonstigeLasten = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Türöffnungen = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Abtauheizung = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Beleuchtung = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Personenanzahl = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Volumen = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Nutzfläche = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.EingabeMasse = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Packungsdichte = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Füllung = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.VolumenEinheit = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.temp = New System.Windows.Forms.Label
        Me.FeuchteBis = New System.Windows.Forms.Label
        Me.Lagerfeuchte = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Lagertemperatur = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Lagerzeit = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.WKnG = New System.Windows.Forms.TextBox
        Me.WKG = New System.Windows.Forms.TextBox
        Me.WKvG = New System.Windows.Forms.TextBox
        Me.Gefrierpunkt = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Einbringtemperatur = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Ausgabe22 = New System.Windows.Forms.Label
        Me.Ausgabe2 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Ausgabe33 = New System.Windows.Forms.Label
        Me.Ausgabe3 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Ausgabe11 = New System.Windows.Forms.Label
        Me.Ausgabe1 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Ausgabe44 = New System.Windows.Forms.Label
        Me.Ausgabe4 = New System.Windows.Forms.Label
        Me.BrideBex = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Volumen.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(632, 440)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MatVorder)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.RWertVorder)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.WandVorder)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.MatHinten)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.RWertHinten)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.WandHinten)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.MatBreite)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.RWertBreite)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.WandBreite)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.MatDecke)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.RWertDecke)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.WandDecke)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.MatLinks)
        Me.TabPage1.Controls.Add(Me.Label62)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.RWertLinks)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.WandLinks)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.RWertUnten)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.WandUnten)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.ComboBox13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(624, 414)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Transmissionsverluste"
        '
        'MatVorder
        '
        Me.MatVorder.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatVorder.Location = New System.Drawing.Point(520, 320)
        Me.MatVorder.Name = "MatVorder"
        Me.MatVorder.Size = New System.Drawing.Size(80, 21)
        Me.MatVorder.TabIndex = 70
        Me.MatVorder.Text = "Polystyrol"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(432, 320)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 24)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "Material"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(432, 296)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 24)
        Me.Label29.TabIndex = 65
        Me.Label29.Text = "Umgeb.-Tempertur"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(432, 368)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 24)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "R-Wert"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertVorder
        '
        Me.RWertVorder.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertVorder.Location = New System.Drawing.Point(520, 368)
        Me.RWertVorder.Name = "RWertVorder"
        Me.RWertVorder.Size = New System.Drawing.Size(48, 21)
        Me.RWertVorder.TabIndex = 68
        Me.RWertVorder.Text = "025"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(432, 344)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 24)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "Wandstärke"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandVorder
        '
        Me.WandVorder.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandVorder.Location = New System.Drawing.Point(520, 344)
        Me.WandVorder.Name = "WandVorder"
        Me.WandVorder.Size = New System.Drawing.Size(48, 21)
        Me.WandVorder.TabIndex = 67
        Me.WandVorder.Text = "60"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.TempVorder)
        Me.GroupBox5.Location = New System.Drawing.Point(424, 272)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox5.TabIndex = 66
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Vordere Wand (Länge)"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(144, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 23)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "W/mK"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(144, 72)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 23)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "mm"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(144, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 23)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "°C"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempVorder
        '
        Me.TempVorder.Location = New System.Drawing.Point(120, 24)
        Me.TempVorder.Name = "TempVorder"
        Me.TempVorder.Size = New System.Drawing.Size(24, 20)
        Me.TempVorder.TabIndex = 0
        Me.TempVorder.Text = "32"
        Me.TempVorder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatHinten
        '
        Me.MatHinten.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatHinten.Location = New System.Drawing.Point(112, 320)
        Me.MatHinten.Name = "MatHinten"
        Me.MatHinten.Size = New System.Drawing.Size(80, 21)
        Me.MatHinten.TabIndex = 62
        Me.MatHinten.Text = "Polystyrol"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(24, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 24)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Material"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(24, 296)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 24)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Umgeb.-Tempertur"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(24, 368)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "R-Wert"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertHinten
        '
        Me.RWertHinten.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertHinten.Location = New System.Drawing.Point(112, 368)
        Me.RWertHinten.Name = "RWertHinten"
        Me.RWertHinten.Size = New System.Drawing.Size(48, 21)
        Me.RWertHinten.TabIndex = 60
        Me.RWertHinten.Text = "025"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(24, 344)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 24)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "Wandstärke"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandHinten
        '
        Me.WandHinten.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandHinten.Location = New System.Drawing.Point(112, 344)
        Me.WandHinten.Name = "WandHinten"
        Me.WandHinten.Size = New System.Drawing.Size(48, 21)
        Me.WandHinten.TabIndex = 59
        Me.WandHinten.Text = "60"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.TempHinten)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 272)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox4.TabIndex = 58
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Hintere Wand (Länge)"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(144, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 23)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "W/mK"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(144, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 23)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "mm"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(144, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "°C"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempHinten
        '
        Me.TempHinten.Location = New System.Drawing.Point(120, 24)
        Me.TempHinten.Name = "TempHinten"
        Me.TempHinten.Size = New System.Drawing.Size(24, 20)
        Me.TempHinten.TabIndex = 0
        Me.TempHinten.Text = "32"
        Me.TempHinten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatBreite
        '
        Me.MatBreite.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatBreite.Location = New System.Drawing.Point(520, 184)
        Me.MatBreite.Name = "MatBreite"
        Me.MatBreite.Size = New System.Drawing.Size(80, 21)
        Me.MatBreite.TabIndex = 54
        Me.MatBreite.Text = "Polystyrol"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(432, 184)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Material"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(432, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 24)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Umgeb.-Tempertur"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(432, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 24)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "R-Wert"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertBreite
        '
        Me.RWertBreite.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertBreite.Location = New System.Drawing.Point(520, 232)
        Me.RWertBreite.Name = "RWertBreite"
        Me.RWertBreite.Size = New System.Drawing.Size(48, 21)
        Me.RWertBreite.TabIndex = 52
        Me.RWertBreite.Text = "025"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(432, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 24)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "Wandstärke"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandBreite
        '
        Me.WandBreite.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandBreite.Location = New System.Drawing.Point(520, 208)
        Me.WandBreite.Name = "WandBreite"
        Me.WandBreite.Size = New System.Drawing.Size(48, 21)
        Me.WandBreite.TabIndex = 51
        Me.WandBreite.Text = "60"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TempBreite)
        Me.GroupBox3.Location = New System.Drawing.Point(424, 136)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rechte Wand (Breite)"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(144, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 23)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "W/mK"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(144, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 23)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "mm"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(144, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 23)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "°C"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempBreite
        '
        Me.TempBreite.Location = New System.Drawing.Point(120, 24)
        Me.TempBreite.Name = "TempBreite"
        Me.TempBreite.Size = New System.Drawing.Size(24, 20)
        Me.TempBreite.TabIndex = 0
        Me.TempBreite.Text = "32"
        Me.TempBreite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatDecke
        '
        Me.MatDecke.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatDecke.Location = New System.Drawing.Point(320, 48)
        Me.MatDecke.Name = "MatDecke"
        Me.MatDecke.Size = New System.Drawing.Size(80, 21)
        Me.MatDecke.TabIndex = 46
        Me.MatDecke.Text = "Polystyrol"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(232, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Material"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(232, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Umgeb.-Tempertur"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(232, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "R-Wert"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertDecke
        '
        Me.RWertDecke.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertDecke.Location = New System.Drawing.Point(320, 96)
        Me.RWertDecke.Name = "RWertDecke"
        Me.RWertDecke.Size = New System.Drawing.Size(48, 21)
        Me.RWertDecke.TabIndex = 44
        Me.RWertDecke.Text = "025"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(232, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Wandstärke"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandDecke
        '
        Me.WandDecke.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandDecke.Location = New System.Drawing.Point(320, 72)
        Me.WandDecke.Name = "WandDecke"
        Me.WandDecke.Size = New System.Drawing.Size(48, 21)
        Me.WandDecke.TabIndex = 43
        Me.WandDecke.Text = "60"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AlleRWert)
        Me.GroupBox2.Controls.Add(Me.AlleWand)
        Me.GroupBox2.Controls.Add(Me.AlleMat)
        Me.GroupBox2.Controls.Add(Me.AlleTemp)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TempDecke)
        Me.GroupBox2.Location = New System.Drawing.Point(224, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 128)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Decke (Länge  x  Breite)"
        '
        'AlleRWert
        '
        Me.AlleRWert.Location = New System.Drawing.Point(192, 96)
        Me.AlleRWert.Name = "AlleRWert"
        Me.AlleRWert.Size = New System.Drawing.Size(184, 23)
        Me.AlleRWert.TabIndex = 7
        Me.AlleRWert.Text = "R-Wert auf alle Felder übernehmen"
        '
        'AlleWand
        '
        Me.AlleWand.Location = New System.Drawing.Point(192, 72)
        Me.AlleWand.Name = "AlleWand"
        Me.AlleWand.Size = New System.Drawing.Size(184, 23)
        Me.AlleWand.TabIndex = 6
        Me.AlleWand.Text = "Wandst. auf alle Felder übernehmen"
        '
        'AlleMat
        '
        Me.AlleMat.Location = New System.Drawing.Point(192, 48)
        Me.AlleMat.Name = "AlleMat"
        Me.AlleMat.Size = New System.Drawing.Size(184, 23)
        Me.AlleMat.TabIndex = 5
        Me.AlleMat.Text = "Material auf alle Felder übernehmen"
        '
        'AlleTemp
        '
        Me.AlleTemp.Location = New System.Drawing.Point(192, 24)
        Me.AlleTemp.Name = "AlleTemp"
        Me.AlleTemp.Size = New System.Drawing.Size(184, 23)
        Me.AlleTemp.TabIndex = 4
        Me.AlleTemp.Text = "Temp. auf alle Felder übernehmen"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(144, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 23)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "W/mK"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(144, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 23)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "mm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(144, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 23)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "°C"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempDecke
        '
        Me.TempDecke.Location = New System.Drawing.Point(120, 24)
        Me.TempDecke.Name = "TempDecke"
        Me.TempDecke.Size = New System.Drawing.Size(24, 20)
        Me.TempDecke.TabIndex = 0
        Me.TempDecke.Text = "32"
        Me.TempDecke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatLinks
        '
        Me.MatLinks.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatLinks.Location = New System.Drawing.Point(112, 184)
        Me.MatLinks.Name = "MatLinks"
        Me.MatLinks.Size = New System.Drawing.Size(80, 21)
        Me.MatLinks.TabIndex = 38
        Me.MatLinks.Text = "Polystyrol"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(24, 184)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 24)
        Me.Label62.TabIndex = 37
        Me.Label62.Text = "Material"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Höhe)
        Me.GroupBox7.Controls.Add(Me.Breite)
        Me.GroupBox7.Controls.Add(Me.Länge)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Abmessungen"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 16)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Außen-Höhe:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 16)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "Außen-Breite:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(144, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 16)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "m"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(144, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 16)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "m"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(144, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 16)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "m"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Höhe
        '
        Me.Höhe.Location = New System.Drawing.Point(96, 96)
        Me.Höhe.Name = "Höhe"
        Me.Höhe.Size = New System.Drawing.Size(40, 20)
        Me.Höhe.TabIndex = 2
        Me.Höhe.Text = "2,5"
        Me.Höhe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Breite
        '
        Me.Breite.Location = New System.Drawing.Point(96, 64)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(40, 20)
        Me.Breite.TabIndex = 1
        Me.Breite.Text = "2,2"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Länge
        '
        Me.Länge.Location = New System.Drawing.Point(96, 32)
        Me.Länge.Name = "Länge"
        Me.Länge.Size = New System.Drawing.Size(40, 20)
        Me.Länge.TabIndex = 0
        Me.Länge.Text = "3,0"
        Me.Länge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Außen-Länge:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Umgeb.-Tempertur"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "R-Wert"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertLinks
        '
        Me.RWertLinks.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertLinks.Location = New System.Drawing.Point(112, 232)
        Me.RWertLinks.Name = "RWertLinks"
        Me.RWertLinks.Size = New System.Drawing.Size(48, 21)
        Me.RWertLinks.TabIndex = 12
        Me.RWertLinks.Text = "025"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Wandstärke"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandLinks
        '
        Me.WandLinks.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandLinks.Location = New System.Drawing.Point(112, 208)
        Me.WandLinks.Name = "WandLinks"
        Me.WandLinks.Size = New System.Drawing.Size(48, 21)
        Me.WandLinks.TabIndex = 11
        Me.WandLinks.Text = "60"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TempLinks)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Linke Wand (Breite)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(144, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 23)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "W/mK"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(144, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 23)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(144, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 23)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "°C"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempLinks
        '
        Me.TempLinks.Location = New System.Drawing.Point(120, 24)
        Me.TempLinks.Name = "TempLinks"
        Me.TempLinks.Size = New System.Drawing.Size(24, 20)
        Me.TempLinks.TabIndex = 0
        Me.TempLinks.Text = "32"
        Me.TempLinks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(216, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(232, 320)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 24)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "Material"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(232, 296)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(112, 24)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Umgeb.-Tempertur"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(232, 368)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 24)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "R-Wert"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RWertUnten
        '
        Me.RWertUnten.Items.AddRange(New Object() {"025", "030", "035", "040", "045"})
        Me.RWertUnten.Location = New System.Drawing.Point(320, 368)
        Me.RWertUnten.Name = "RWertUnten"
        Me.RWertUnten.Size = New System.Drawing.Size(48, 21)
        Me.RWertUnten.TabIndex = 52
        Me.RWertUnten.Text = "025"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(232, 344)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 24)
        Me.Label44.TabIndex = 47
        Me.Label44.Text = "Wandstärke"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WandUnten
        '
        Me.WandUnten.Items.AddRange(New Object() {"40", "60", "80", "100", "120", "150", "200"})
        Me.WandUnten.Location = New System.Drawing.Point(320, 344)
        Me.WandUnten.Name = "WandUnten"
        Me.WandUnten.Size = New System.Drawing.Size(48, 21)
        Me.WandUnten.TabIndex = 51
        Me.WandUnten.Text = "60"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.TempUnten)
        Me.GroupBox6.Controls.Add(Me.MatUnten)
        Me.GroupBox6.Location = New System.Drawing.Point(224, 272)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox6.TabIndex = 50
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Boden (Länge  x  Breite)"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(144, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(36, 23)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "W/mK"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(144, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 23)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "mm"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(144, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 23)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "°C"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TempUnten
        '
        Me.TempUnten.Location = New System.Drawing.Point(120, 24)
        Me.TempUnten.Name = "TempUnten"
        Me.TempUnten.Size = New System.Drawing.Size(24, 20)
        Me.TempUnten.TabIndex = 0
        Me.TempUnten.Text = "32"
        Me.TempUnten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatUnten
        '
        Me.MatUnten.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.MatUnten.Location = New System.Drawing.Point(96, 48)
        Me.MatUnten.Name = "MatUnten"
        Me.MatUnten.Size = New System.Drawing.Size(80, 21)
        Me.MatUnten.TabIndex = 71
        Me.MatUnten.Text = "Polystyrol"
        '
        'ComboBox13
        '
        Me.ComboBox13.Items.AddRange(New Object() {"Polyuretan", "Ploystyrol", "Phenolharz", "Minerldämmstof", "Kork", "Holzwolle"})
        Me.ComboBox13.Location = New System.Drawing.Point(320, 320)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox13.TabIndex = 54
        Me.ComboBox13.Text = "Polystyrol"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.Volumen)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(624, 414)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Einbringung"
        Me.TabPage2.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox15)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.SonstigeLasten)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.Türöffnungen)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.Abtauheizung)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Beleuchtung)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.Personenanzahl)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Location = New System.Drawing.Point(456, 16)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(160, 376)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Sonstiges"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Controls.Add(Me.Label78)
        Me.GroupBox15.Controls.Add(Me.Stunden)
        Me.GroupBox15.Controls.Add(Me.HScrollBar1)
        Me.GroupBox15.Controls.Add(Me.Label75)
        Me.GroupBox15.Controls.Add(Me.Label85)
        Me.GroupBox15.Controls.Add(Me.Leistungszuschlag)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(144, 184)
        Me.GroupBox15.TabIndex = 47
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Motorenlaufzeit"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(8, 84)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(56, 28)
        Me.Label79.TabIndex = 52
        Me.Label79.Text = "Motoren-Laufzeit"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(96, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 16)
        Me.Label78.TabIndex = 51
        Me.Label78.Text = "h / day"
        '
        'Stunden
        '
        Me.Stunden.Location = New System.Drawing.Point(64, 88)
        Me.Stunden.Name = "Stunden"
        Me.Stunden.Size = New System.Drawing.Size(24, 20)
        Me.Stunden.TabIndex = 50
        Me.Stunden.Text = "20"
        Me.Stunden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(8, 48)
        Me.HScrollBar1.Maximum = 33
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(128, 16)
        Me.HScrollBar1.TabIndex = 49
        Me.HScrollBar1.Value = 20
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(16, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(112, 16)
        Me.Label75.TabIndex = 48
        Me.Label75.Text = "Betriebszeit pro Tag"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(8, 136)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(80, 32)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Zuschlag auf Kälteleistung :"
        '
        'Leistungszuschlag
        '
        Me.Leistungszuschlag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Leistungszuschlag.Location = New System.Drawing.Point(88, 136)
        Me.Leistungszuschlag.Name = "Leistungszuschlag"
        Me.Leistungszuschlag.Size = New System.Drawing.Size(48, 24)
        Me.Leistungszuschlag.TabIndex = 46
        Me.Leistungszuschlag.Tag = ""
        Me.Leistungszuschlag.Text = "120 %"
        Me.Leistungszuschlag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(122, 154)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(32, 16)
        Me.Label82.TabIndex = 44
        Me.Label82.Text = "W / h"
        '
        'SonstigeLasten
        '
        Me.SonstigeLasten.Location = New System.Drawing.Point(90, 152)
        Me.SonstigeLasten.Name = "SonstigeLasten"
        Me.SonstigeLasten.Size = New System.Drawing.Size(24, 20)
        Me.SonstigeLasten.TabIndex = 43
        Me.SonstigeLasten.Text = "10"
        Me.SonstigeLasten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(6, 152)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 24)
        Me.Label83.TabIndex = 42
        Me.Label83.Text = "Sons. Lasen"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(112, 122)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 16)
        Me.Label80.TabIndex = 41
        Me.Label80.Text = "Stk./d"
        '
        'Türöffnungen
        '
        Me.Türöffnungen.Location = New System.Drawing.Point(88, 120)
        Me.Türöffnungen.Name = "Türöffnungen"
        Me.Türöffnungen.Size = New System.Drawing.Size(24, 20)
        Me.Türöffnungen.TabIndex = 40
        Me.Türöffnungen.Text = "20"
        Me.Türöffnungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(6, 120)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 24)
        Me.Label81.TabIndex = 39
        Me.Label81.Text = "Tür-Öffnungen"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(122, 90)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 16)
        Me.Label76.TabIndex = 34
        Me.Label76.Text = "%"
        '
        'Abtauheizung
        '
        Me.Abtauheizung.Location = New System.Drawing.Point(88, 88)
        Me.Abtauheizung.Name = "Abtauheizung"
        Me.Abtauheizung.Size = New System.Drawing.Size(24, 20)
        Me.Abtauheizung.TabIndex = 33
        Me.Abtauheizung.Text = "15"
        Me.Abtauheizung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(6, 88)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(82, 24)
        Me.Label77.TabIndex = 32
        Me.Label77.Text = "Abtauheizung"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(120, 58)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 16)
        Me.Label74.TabIndex = 30
        Me.Label74.Text = "Watt"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(120, 26)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 16)
        Me.Label73.TabIndex = 29
        Me.Label73.Text = "Stück"
        '
        'Beleuchtung
        '
        Me.Beleuchtung.Location = New System.Drawing.Point(88, 56)
        Me.Beleuchtung.Name = "Beleuchtung"
        Me.Beleuchtung.Size = New System.Drawing.Size(24, 20)
        Me.Beleuchtung.TabIndex = 28
        Me.Beleuchtung.Text = "100"
        Me.Beleuchtung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(4, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 24)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "Beleuchtung"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Personenanzahl
        '
        Me.Personenanzahl.Location = New System.Drawing.Point(88, 24)
        Me.Personenanzahl.Name = "Personenanzahl"
        Me.Personenanzahl.Size = New System.Drawing.Size(24, 20)
        Me.Personenanzahl.TabIndex = 26
        Me.Personenanzahl.Text = "1"
        Me.Personenanzahl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(4, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(84, 24)
        Me.Label71.TabIndex = 25
        Me.Label71.Text = "Anz. Personen"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Volumen
        '
        Me.Volumen.Controls.Add(Me.Label66)
        Me.Volumen.Controls.Add(Me.Nutzfläche)
        Me.Volumen.Controls.Add(Me.Label67)
        Me.Volumen.Controls.Add(Me.GroupBox8)
        Me.Volumen.Controls.Add(Me.Label64)
        Me.Volumen.Controls.Add(Me.Packungsdichte)
        Me.Volumen.Controls.Add(Me.Label65)
        Me.Volumen.Controls.Add(Me.Label63)
        Me.Volumen.Controls.Add(Me.Füllung)
        Me.Volumen.Controls.Add(Me.Label61)
        Me.Volumen.Controls.Add(Me.VolumenEinheit)
        Me.Volumen.Location = New System.Drawing.Point(248, 16)
        Me.Volumen.Name = "Volumen"
        Me.Volumen.Size = New System.Drawing.Size(200, 376)
        Me.Volumen.TabIndex = 1
        Me.Volumen.TabStop = False
        Me.Volumen.Text = "Masse"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(152, 120)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 16)
        Me.Label66.TabIndex = 32
        Me.Label66.Text = "m²"
        '
        'Nutzfläche
        '
        Me.Nutzfläche.Location = New System.Drawing.Point(112, 120)
        Me.Nutzfläche.Name = "Nutzfläche"
        Me.Nutzfläche.Size = New System.Drawing.Size(40, 20)
        Me.Nutzfläche.TabIndex = 31
        Me.Nutzfläche.Text = ""
        Me.Nutzfläche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(104, 24)
        Me.Label67.TabIndex = 30
        Me.Label67.Text = "Netto-Nutzfläche:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.RadioButton3)
        Me.GroupBox8.Controls.Add(Me.RadioButton2)
        Me.GroupBox8.Controls.Add(Me.RadioButton1)
        Me.GroupBox8.Controls.Add(Me.EingabeMasse)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(168, 192)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Einbring-Frequenz"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(16, 160)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 16)
        Me.Label88.TabIndex = 35
        Me.Label88.Text = "Masse:"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(16, 128)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(144, 16)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "Einbringmasse in 24 h"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(16, 80)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "1/7 pro Tag"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "1/6 pro Tag"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1/5 pro Tag"
        '
        'EingabeMasse
        '
        Me.EingabeMasse.Location = New System.Drawing.Point(72, 158)
        Me.EingabeMasse.Name = "EingabeMasse"
        Me.EingabeMasse.Size = New System.Drawing.Size(40, 20)
        Me.EingabeMasse.TabIndex = 33
        Me.EingabeMasse.Text = ""
        Me.EingabeMasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(120, 160)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(32, 16)
        Me.Label87.TabIndex = 34
        Me.Label87.Text = "kg/d"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(152, 90)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 16)
        Me.Label64.TabIndex = 28
        Me.Label64.Text = "m³/m³"
        '
        'Packungsdichte
        '
        Me.Packungsdichte.Location = New System.Drawing.Point(112, 88)
        Me.Packungsdichte.Name = "Packungsdichte"
        Me.Packungsdichte.Size = New System.Drawing.Size(40, 20)
        Me.Packungsdichte.TabIndex = 27
        Me.Packungsdichte.Text = "0,5"
        Me.Packungsdichte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(104, 24)
        Me.Label65.TabIndex = 26
        Me.Label65.Text = "Packungsdichte"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(152, 58)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 16)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "kg/m³"
        '
        'Füllung
        '
        Me.Füllung.Location = New System.Drawing.Point(112, 56)
        Me.Füllung.Name = "Füllung"
        Me.Füllung.Size = New System.Drawing.Size(40, 20)
        Me.Füllung.TabIndex = 24
        Me.Füllung.Text = "300"
        Me.Füllung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 56)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(104, 24)
        Me.Label61.TabIndex = 23
        Me.Label61.Text = "Füllvolumen"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VolumenEinheit
        '
        Me.VolumenEinheit.Items.AddRange(New Object() {"Fleisch 300 kg/m³", "Fisch 350 kg/m³", "Obst 250 kg/m³", "Flüssig / Zermalen 670 kg/m³", "in Schalen/Behält. 155 kg/m³", "Fertiggerichte 315 kg/m³"})
        Me.VolumenEinheit.Location = New System.Drawing.Point(8, 24)
        Me.VolumenEinheit.Name = "VolumenEinheit"
        Me.VolumenEinheit.Size = New System.Drawing.Size(176, 21)
        Me.VolumenEinheit.TabIndex = 0
        Me.VolumenEinheit.Text = "Fleisch 300 kg/m³"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.temp)
        Me.GroupBox9.Controls.Add(Me.FeuchteBis)
        Me.GroupBox9.Controls.Add(Me.Lagerfeuchte)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Lagertemperatur)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Lagerzeit)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.ComboBox15)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.WKnG)
        Me.GroupBox9.Controls.Add(Me.WKG)
        Me.GroupBox9.Controls.Add(Me.WKvG)
        Me.GroupBox9.Controls.Add(Me.Gefrierpunkt)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.Einbringtemperatur)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.ComboBox14)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(232, 376)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Einbring-Gut"
        '
        'temp
        '
        Me.temp.Location = New System.Drawing.Point(160, 82)
        Me.temp.Name = "temp"
        Me.temp.Size = New System.Drawing.Size(64, 16)
        Me.temp.TabIndex = 27
        Me.temp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FeuchteBis
        '
        Me.FeuchteBis.Location = New System.Drawing.Point(160, 106)
        Me.FeuchteBis.Name = "FeuchteBis"
        Me.FeuchteBis.Size = New System.Drawing.Size(64, 16)
        Me.FeuchteBis.TabIndex = 26
        Me.FeuchteBis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lagerfeuchte
        '
        Me.Lagerfeuchte.Location = New System.Drawing.Point(112, 104)
        Me.Lagerfeuchte.Name = "Lagerfeuchte"
        Me.Lagerfeuchte.Size = New System.Drawing.Size(40, 20)
        Me.Lagerfeuchte.TabIndex = 25
        Me.Lagerfeuchte.Text = ""
        Me.Lagerfeuchte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 104)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 24)
        Me.Label70.TabIndex = 24
        Me.Label70.Text = "Lagerfeuchte"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lagertemperatur
        '
        Me.Lagertemperatur.Location = New System.Drawing.Point(112, 80)
        Me.Lagertemperatur.Name = "Lagertemperatur"
        Me.Lagertemperatur.Size = New System.Drawing.Size(40, 20)
        Me.Lagertemperatur.TabIndex = 22
        Me.Lagertemperatur.Text = ""
        Me.Lagertemperatur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(8, 80)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(104, 24)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "Lagertemperatur"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lagerzeit
        '
        Me.Lagerzeit.Location = New System.Drawing.Point(112, 285)
        Me.Lagerzeit.Name = "Lagerzeit"
        Me.Lagerzeit.Size = New System.Drawing.Size(72, 23)
        Me.Lagerzeit.TabIndex = 20
        Me.Lagerzeit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 280)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(72, 32)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Lagerzeit :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox15
        '
        Me.ComboBox15.Location = New System.Drawing.Point(8, 48)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox15.TabIndex = 17
        Me.ComboBox15.Text = " - Eingabe erforderlich -"
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Location = New System.Drawing.Point(8, 328)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(208, 32)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "Eventuelle Verdampfung wird nicht berücksichtigt !"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(160, 256)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 23)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "kJ/kg*K"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(160, 224)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 23)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "kJ/kg"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(160, 192)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 23)
        Me.Label56.TabIndex = 13
        Me.Label56.Text = "kJ/kg*K"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(160, 160)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 23)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "°C"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WKnG
        '
        Me.WKnG.Location = New System.Drawing.Point(112, 256)
        Me.WKnG.Name = "WKnG"
        Me.WKnG.Size = New System.Drawing.Size(40, 20)
        Me.WKnG.TabIndex = 11
        Me.WKnG.Text = ""
        Me.WKnG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WKG
        '
        Me.WKG.Location = New System.Drawing.Point(112, 224)
        Me.WKG.Name = "WKG"
        Me.WKG.Size = New System.Drawing.Size(40, 20)
        Me.WKG.TabIndex = 10
        Me.WKG.Text = ""
        Me.WKG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WKvG
        '
        Me.WKvG.Location = New System.Drawing.Point(112, 192)
        Me.WKvG.Name = "WKvG"
        Me.WKvG.Size = New System.Drawing.Size(40, 20)
        Me.WKvG.TabIndex = 9
        Me.WKvG.Text = ""
        Me.WKvG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gefrierpunkt
        '
        Me.Gefrierpunkt.Location = New System.Drawing.Point(112, 160)
        Me.Gefrierpunkt.Name = "Gefrierpunkt"
        Me.Gefrierpunkt.Size = New System.Drawing.Size(40, 20)
        Me.Gefrierpunkt.TabIndex = 8
        Me.Gefrierpunkt.Text = ""
        Me.Gefrierpunkt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 248)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(104, 32)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "Wärmekap. nach Gefrierpunkt"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 216)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(104, 32)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Wärmekap. Gefrierpunkt"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 184)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 32)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Wärmekap. bis Gefrierpunkt"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 160)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 24)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "Gefrierpunkt"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(160, 136)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 23)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "°C"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Einbringtemperatur
        '
        Me.Einbringtemperatur.Location = New System.Drawing.Point(112, 136)
        Me.Einbringtemperatur.Name = "Einbringtemperatur"
        Me.Einbringtemperatur.Size = New System.Drawing.Size(40, 20)
        Me.Einbringtemperatur.TabIndex = 2
        Me.Einbringtemperatur.Text = "20"
        Me.Einbringtemperatur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 136)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(104, 24)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Einbringtemperatur"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox14
        '
        Me.ComboBox14.Items.AddRange(New Object() {"1 Fleisch", "2 Wurst", "3 Fisch", "4 Gemüse", "5 Obst", "6 Molkereiprodukte", "7 Verschiedenes"})
        Me.ComboBox14.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox14.TabIndex = 0
        Me.ComboBox14.Text = " - Eingabe erforderlich -"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.GroupBox13)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(624, 414)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Berechnung"
        Me.TabPage3.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(480, 384)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Textdatei ausgeben"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(280, 384)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(192, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "In Excel-Liste ausgeben Ver. 2003"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Ausgabe22)
        Me.GroupBox13.Controls.Add(Me.Ausgabe2)
        Me.GroupBox13.Location = New System.Drawing.Point(280, 40)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(312, 128)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Leistung Einbringgut"
        '
        'Ausgabe22
        '
        Me.Ausgabe22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe22.Location = New System.Drawing.Point(224, 16)
        Me.Ausgabe22.Name = "Ausgabe22"
        Me.Ausgabe22.Size = New System.Drawing.Size(80, 104)
        Me.Ausgabe22.TabIndex = 1
        Me.Ausgabe22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ausgabe2
        '
        Me.Ausgabe2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe2.Location = New System.Drawing.Point(8, 16)
        Me.Ausgabe2.Name = "Ausgabe2"
        Me.Ausgabe2.Size = New System.Drawing.Size(216, 104)
        Me.Ausgabe2.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Ausgabe33)
        Me.GroupBox12.Controls.Add(Me.Ausgabe3)
        Me.GroupBox12.Location = New System.Drawing.Point(24, 208)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(232, 160)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Sonder-Leistung"
        '
        'Ausgabe33
        '
        Me.Ausgabe33.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe33.Location = New System.Drawing.Point(144, 16)
        Me.Ausgabe33.Name = "Ausgabe33"
        Me.Ausgabe33.Size = New System.Drawing.Size(80, 136)
        Me.Ausgabe33.TabIndex = 1
        Me.Ausgabe33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ausgabe3
        '
        Me.Ausgabe3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe3.Location = New System.Drawing.Point(8, 16)
        Me.Ausgabe3.Name = "Ausgabe3"
        Me.Ausgabe3.Size = New System.Drawing.Size(136, 136)
        Me.Ausgabe3.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Ausgabe11)
        Me.GroupBox11.Controls.Add(Me.Ausgabe1)
        Me.GroupBox11.Location = New System.Drawing.Point(24, 40)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(232, 128)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Transmissionsverluste"
        '
        'Ausgabe11
        '
        Me.Ausgabe11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe11.Location = New System.Drawing.Point(144, 24)
        Me.Ausgabe11.Name = "Ausgabe11"
        Me.Ausgabe11.Size = New System.Drawing.Size(80, 96)
        Me.Ausgabe11.TabIndex = 1
        Me.Ausgabe11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ausgabe1
        '
        Me.Ausgabe1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe1.Location = New System.Drawing.Point(16, 24)
        Me.Ausgabe1.Name = "Ausgabe1"
        Me.Ausgabe1.Size = New System.Drawing.Size(128, 96)
        Me.Ausgabe1.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Ausgabe44)
        Me.GroupBox14.Controls.Add(Me.Ausgabe4)
        Me.GroupBox14.Location = New System.Drawing.Point(280, 208)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(312, 160)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Zusammenstellung"
        '
        'Ausgabe44
        '
        Me.Ausgabe44.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausgabe44.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Ausgabe44.Location = New System.Drawing.Point(232, 16)
        Me.Ausgabe44.Name = "Ausgabe44"
        Me.Ausgabe44.Size = New System.Drawing.Size(72, 136)
        Me.Ausgabe44.TabIndex = 1
        Me.Ausgabe44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ausgabe4
        '
        Me.Ausgabe4.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.Ausgabe4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Ausgabe4.Location = New System.Drawing.Point(8, 16)
        Me.Ausgabe4.Name = "Ausgabe4"
        Me.Ausgabe4.Size = New System.Drawing.Size(224, 136)
        Me.Ausgabe4.TabIndex = 0
        '
        'BrideBex
        '
        Me.BrideBex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrideBex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrideBex.Image = CType(resources.GetObject("BrideBex.Image"), System.Drawing.Image)
        Me.BrideBex.Location = New System.Drawing.Point(664, 40)
        Me.BrideBex.Name = "BrideBex"
        Me.BrideBex.Size = New System.Drawing.Size(112, 56)
        Me.BrideBex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BrideBex.TabIndex = 6
        Me.BrideBex.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(664, 112)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 56)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(680, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 24)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Schließen"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(672, 320)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 32)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Copyright (C) 2004 By: J. Obvodex"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(680, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 24)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Info"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(680, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 24)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Berechnung"
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(664, 184)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(112, 48)
        Me.Label84.TabIndex = 12
        Me.Label84.Text = "Ihre Werbung mit Link"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(664, 248)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(112, 48)
        Me.Label86.TabIndex = 13
        Me.Label86.Text = "Ihre Werbung mit Link"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 469)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BrideBex)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Kühlzellenberechnung"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.Volumen.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
