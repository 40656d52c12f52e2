<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'POZOR: Následující procedura je požadována Návrhářem formulářů systému Windows
    'Může být upravována pomocí Návrháře formulářů systému Windows.  
    'K jejím úpravám nepoužívejte editor kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.vyberp_6 = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.vyberp_5 = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.vyberp_4 = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.vyberp_3 = New System.Windows.Forms.ComboBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.vyberp_1 = New System.Windows.Forms.ComboBox()
        Me.vyberp_2 = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.vyberc_7 = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.vyberc_6 = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.vyberc_5 = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.vyberc_4 = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.vyberc_3 = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.vyberc_1 = New System.Windows.Forms.ComboBox()
        Me.vyberc_2 = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.vyber_8 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.vyber_7 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.vyber_6 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vyber_5 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.vyber_4 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.vyber_3 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vyber_1 = New System.Windows.Forms.ComboBox()
        Me.vyber_2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.LinkLabel3)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(791, 570)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Informace"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(473, 180)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(238, 13)
        Me.LinkLabel3.TabIndex = 90
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Návrhy a výpočty osvětlení - Lumex s.r.o."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(88, 235)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(158, 13)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Zpracováno dle ČSN EN 13201"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(88, 206)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 13)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Verze: 2019.9"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(88, 193)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(171, 13)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Naprogramoval: Jan Novák"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(88, 180)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(214, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Aplikace od společnosti Lumex s.r.o."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApp2.My.Resources.Resources.logo_2015_600px
        Me.PictureBox1.Location = New System.Drawing.Point(91, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(620, 157)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.LinkLabel4)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.vyberp_6)
        Me.TabPage5.Controls.Add(Me.Label59)
        Me.TabPage5.Controls.Add(Me.vyberp_5)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Controls.Add(Me.vyberp_4)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.vyberp_3)
        Me.TabPage5.Controls.Add(Me.Label75)
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.Label78)
        Me.TabPage5.Controls.Add(Me.Label79)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.vyberp_1)
        Me.TabPage5.Controls.Add(Me.vyberp_2)
        Me.TabPage5.Controls.Add(Me.Label81)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(791, 570)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "(P) Volba třídy osvětlení pro chodníky a cyklo"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 523)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(238, 13)
        Me.LinkLabel4.TabIndex = 89
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Návrhy a výpočty osvětlení - Lumex s.r.o."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(337, 259)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 13)
        Me.Label41.TabIndex = 88
        Me.Label41.Text = " "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(649, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 16)
        Me.Label42.TabIndex = 75
        Me.Label42.Text = "Váhová hodnota"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(337, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 16)
        Me.Label43.TabIndex = 74
        Me.Label43.Text = "Popis"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(416, 514)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(247, 25)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "Výsledná třída osvětlení:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(666, 508)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 31)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "P"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(699, 322)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 13)
        Me.Label47.TabIndex = 70
        Me.Label47.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(699, 259)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 69
        Me.Label48.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(698, 195)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 13)
        Me.Label49.TabIndex = 67
        Me.Label49.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(698, 137)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 66
        Me.Label50.Text = "0"
        '
        'vyberp_6
        '
        Me.vyberp_6.FormattingEnabled = True
        Me.vyberp_6.Items.AddRange(New Object() {"Nutné", "Není nutné"})
        Me.vyberp_6.Location = New System.Drawing.Point(11, 314)
        Me.vyberp_6.Name = "vyberp_6"
        Me.vyberp_6.Size = New System.Drawing.Size(261, 21)
        Me.vyberp_6.TabIndex = 62
        Me.vyberp_6.Text = "Vyberte..."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(8, 298)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(110, 13)
        Me.Label59.TabIndex = 63
        Me.Label59.Text = "Rozeznávání obličejů"
        '
        'vyberp_5
        '
        Me.vyberp_5.FormattingEnabled = True
        Me.vyberp_5.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyberp_5.Location = New System.Drawing.Point(11, 251)
        Me.vyberp_5.Name = "vyberp_5"
        Me.vyberp_5.Size = New System.Drawing.Size(261, 21)
        Me.vyberp_5.TabIndex = 60
        Me.vyberp_5.Text = "Vyberte..."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(8, 235)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(70, 13)
        Me.Label65.TabIndex = 61
        Me.Label65.Text = "Jasnost okolí"
        '
        'vyberp_4
        '
        Me.vyberp_4.FormattingEnabled = True
        Me.vyberp_4.Items.AddRange(New Object() {"Přítomna", "Nepřítomna"})
        Me.vyberp_4.Location = New System.Drawing.Point(10, 195)
        Me.vyberp_4.Name = "vyberp_4"
        Me.vyberp_4.Size = New System.Drawing.Size(261, 21)
        Me.vyberp_4.TabIndex = 56
        Me.vyberp_4.Text = "Vyberte..."
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(7, 179)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(87, 13)
        Me.Label74.TabIndex = 57
        Me.Label74.Text = "Parkující vozidla"
        '
        'vyberp_3
        '
        Me.vyberp_3.FormattingEnabled = True
        Me.vyberp_3.Items.AddRange(New Object() {"Chodci, cyklisté a motorová doprava", "Chodci a motorová doprava", "Chodci a cyklisté", "Pouze chodci", "Pouze cyklisté"})
        Me.vyberp_3.Location = New System.Drawing.Point(10, 137)
        Me.vyberp_3.Name = "vyberp_3"
        Me.vyberp_3.Size = New System.Drawing.Size(261, 21)
        Me.vyberp_3.TabIndex = 54
        Me.vyberp_3.Text = "Vyberte..."
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(7, 121)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(87, 13)
        Me.Label75.TabIndex = 55
        Me.Label75.Text = "Skladba dopravy"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(7, 3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(206, 13)
        Me.Label76.TabIndex = 51
        Me.Label76.Text = "Návrhová rychlost nebo dovolená rychlost"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.Location = New System.Drawing.Point(698, 508)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 31)
        Me.Label77.TabIndex = 50
        Me.Label77.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(337, 22)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(0, 13)
        Me.Label78.TabIndex = 53
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(698, 78)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(13, 13)
        Me.Label79.TabIndex = 49
        Me.Label79.Text = "0"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(698, 22)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(13, 13)
        Me.Label80.TabIndex = 47
        Me.Label80.Text = "0"
        '
        'vyberp_1
        '
        Me.vyberp_1.FormattingEnabled = True
        Me.vyberp_1.Items.AddRange(New Object() {"Nízká", "Velmi nízká"})
        Me.vyberp_1.Location = New System.Drawing.Point(11, 19)
        Me.vyberp_1.Name = "vyberp_1"
        Me.vyberp_1.Size = New System.Drawing.Size(260, 21)
        Me.vyberp_1.TabIndex = 46
        Me.vyberp_1.Text = "Vyberte..."
        '
        'vyberp_2
        '
        Me.vyberp_2.FormattingEnabled = True
        Me.vyberp_2.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyberp_2.Location = New System.Drawing.Point(10, 75)
        Me.vyberp_2.Name = "vyberp_2"
        Me.vyberp_2.Size = New System.Drawing.Size(261, 21)
        Me.vyberp_2.TabIndex = 48
        Me.vyberp_2.Text = "Vyberte..."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(7, 59)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(88, 13)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "Intenzita dopravy"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.vyberc_7)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.vyberc_6)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.vyberc_5)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.vyberc_4)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.vyberc_3)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.vyberc_1)
        Me.TabPage2.Controls.Add(Me.vyberc_2)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(791, 570)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "(C) Volba třídy osvětlení pro oblast ve městech"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 523)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(238, 13)
        Me.LinkLabel2.TabIndex = 89
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Návrhy a výpočty osvětlení - Lumex s.r.o."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(338, 317)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 13)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = " "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(649, 1)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(121, 16)
        Me.Label52.TabIndex = 75
        Me.Label52.Text = "Váhová hodnota"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(337, 1)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 16)
        Me.Label53.TabIndex = 74
        Me.Label53.Text = "Popis"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(416, 514)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(247, 25)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "Výsledná třída osvětlení:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(666, 508)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(34, 31)
        Me.Label55.TabIndex = 72
        Me.Label55.Text = "C"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(700, 386)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 71
        Me.Label56.Text = "0"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(699, 322)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 70
        Me.Label57.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(699, 259)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 69
        Me.Label58.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(698, 195)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 13)
        Me.Label60.TabIndex = 67
        Me.Label60.Text = "0"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(698, 137)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 13)
        Me.Label61.TabIndex = 66
        Me.Label61.Text = "0"
        '
        'vyberc_7
        '
        Me.vyberc_7.FormattingEnabled = True
        Me.vyberc_7.Items.AddRange(New Object() {"Velmi obtížná", "Obtížná", "Snadná"})
        Me.vyberc_7.Location = New System.Drawing.Point(11, 378)
        Me.vyberc_7.Name = "vyberc_7"
        Me.vyberc_7.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_7.TabIndex = 64
        Me.vyberc_7.Text = "Vyberte..."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 362)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(103, 13)
        Me.Label62.TabIndex = 65
        Me.Label62.Text = "Náročnost navigace"
        '
        'vyberc_6
        '
        Me.vyberc_6.FormattingEnabled = True
        Me.vyberc_6.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyberc_6.Location = New System.Drawing.Point(11, 314)
        Me.vyberc_6.Name = "vyberc_6"
        Me.vyberc_6.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_6.TabIndex = 62
        Me.vyberc_6.Text = "Vyberte..."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 298)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(70, 13)
        Me.Label63.TabIndex = 63
        Me.Label63.Text = "Jasnost okolí"
        '
        'vyberc_5
        '
        Me.vyberc_5.FormattingEnabled = True
        Me.vyberc_5.Items.AddRange(New Object() {"Přítomna", "Nepřítomna"})
        Me.vyberc_5.Location = New System.Drawing.Point(11, 251)
        Me.vyberc_5.Name = "vyberc_5"
        Me.vyberc_5.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_5.TabIndex = 60
        Me.vyberc_5.Text = "Vyberte..."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 235)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(87, 13)
        Me.Label64.TabIndex = 61
        Me.Label64.Text = "Parkující vozidla"
        '
        'vyberc_4
        '
        Me.vyberc_4.FormattingEnabled = True
        Me.vyberc_4.Items.AddRange(New Object() {"Ne", "Ano"})
        Me.vyberc_4.Location = New System.Drawing.Point(10, 195)
        Me.vyberc_4.Name = "vyberc_4"
        Me.vyberc_4.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_4.TabIndex = 56
        Me.vyberc_4.Text = "Vyberte..."
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(7, 179)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(159, 13)
        Me.Label66.TabIndex = 57
        Me.Label66.Text = "Směrově rozdělená komunikace"
        '
        'vyberc_3
        '
        Me.vyberc_3.FormattingEnabled = True
        Me.vyberc_3.Items.AddRange(New Object() {"Smíšená s vysokým podílem nemotorové dopravy", "Smíšená", "Pouze motorová"})
        Me.vyberc_3.Location = New System.Drawing.Point(10, 137)
        Me.vyberc_3.Name = "vyberc_3"
        Me.vyberc_3.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_3.TabIndex = 54
        Me.vyberc_3.Text = "Vyberte..."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 121)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(87, 13)
        Me.Label67.TabIndex = 55
        Me.Label67.Text = "Skladba dopravy"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(7, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(206, 13)
        Me.Label68.TabIndex = 51
        Me.Label68.Text = "Návrhová rychlost nebo dovolená rychlost"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Silver
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(698, 508)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 31)
        Me.Label69.TabIndex = 50
        Me.Label69.Text = "0"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(337, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(0, 13)
        Me.Label70.TabIndex = 53
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(698, 78)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(13, 13)
        Me.Label71.TabIndex = 49
        Me.Label71.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(698, 22)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(13, 13)
        Me.Label72.TabIndex = 47
        Me.Label72.Text = "0"
        '
        'vyberc_1
        '
        Me.vyberc_1.FormattingEnabled = True
        Me.vyberc_1.Items.AddRange(New Object() {"Velmi vysoká", "Vysoká", "Střední", "Nízká"})
        Me.vyberc_1.Location = New System.Drawing.Point(11, 19)
        Me.vyberc_1.Name = "vyberc_1"
        Me.vyberc_1.Size = New System.Drawing.Size(260, 21)
        Me.vyberc_1.TabIndex = 46
        Me.vyberc_1.Text = "Vyberte..."
        '
        'vyberc_2
        '
        Me.vyberc_2.FormattingEnabled = True
        Me.vyberc_2.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyberc_2.Location = New System.Drawing.Point(10, 75)
        Me.vyberc_2.Name = "vyberc_2"
        Me.vyberc_2.Size = New System.Drawing.Size(261, 21)
        Me.vyberc_2.TabIndex = 48
        Me.vyberc_2.Text = "Vyberte..."
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(7, 59)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 13)
        Me.Label73.TabIndex = 52
        Me.Label73.Text = "Intenzita dopravy"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.vyber_8)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.vyber_7)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.vyber_6)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.vyber_5)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.vyber_4)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.vyber_3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.vyber_1)
        Me.TabPage1.Controls.Add(Me.vyber_2)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(791, 570)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "(M) Volba třídy osvětlení pro oblast mimo obec"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 523)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(238, 13)
        Me.LinkLabel1.TabIndex = 45
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Návrhy a výpočty osvětlení - Lumex s.r.o."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(337, 392)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = " "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(489, 262)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = " "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(337, 262)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = " "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(489, 243)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(107, 13)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "nost mezi mosty, (km)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(489, 230)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(133, 13)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "Mimoúrovňová kř., vzdále-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(337, 243)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(59, 13)
        Me.Label31.TabIndex = 39
        Me.Label31.Text = "(počet/km)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(337, 230)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 13)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "Úrovňové křižovatky "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(489, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = " "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(337, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 13)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = " "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(489, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 13)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "jízdními pruhy"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(489, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 13)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Komunikace se dvěma "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(337, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(109, 13)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "pozemní komunikace"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(337, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(119, 13)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Dálnice a vícepruhové "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(649, 1)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 16)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "Váhová hodnota"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(337, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 16)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Popis"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(416, 514)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(247, 25)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Výsledná třída osvětlení:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(666, 508)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 31)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "M"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(699, 461)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(698, 397)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(698, 334)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(698, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(698, 195)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(698, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "0"
        '
        'vyber_8
        '
        Me.vyber_8.FormattingEnabled = True
        Me.vyber_8.Items.AddRange(New Object() {"Velmi obtížná", "Obtížná", "Snadná"})
        Me.vyber_8.Location = New System.Drawing.Point(10, 453)
        Me.vyber_8.Name = "vyber_8"
        Me.vyber_8.Size = New System.Drawing.Size(261, 21)
        Me.vyber_8.TabIndex = 20
        Me.vyber_8.Text = "Vyberte..."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 437)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Náročnost navigace"
        '
        'vyber_7
        '
        Me.vyber_7.FormattingEnabled = True
        Me.vyber_7.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyber_7.Location = New System.Drawing.Point(10, 389)
        Me.vyber_7.Name = "vyber_7"
        Me.vyber_7.Size = New System.Drawing.Size(261, 21)
        Me.vyber_7.TabIndex = 18
        Me.vyber_7.Text = "Vyberte..."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 373)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Jasnost okolí"
        '
        'vyber_6
        '
        Me.vyber_6.FormattingEnabled = True
        Me.vyber_6.Items.AddRange(New Object() {"Přítomna", "Nepřítomna"})
        Me.vyber_6.Location = New System.Drawing.Point(10, 326)
        Me.vyber_6.Name = "vyber_6"
        Me.vyber_6.Size = New System.Drawing.Size(261, 21)
        Me.vyber_6.TabIndex = 16
        Me.vyber_6.Text = "Vyberte..."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Parkující vozidla"
        '
        'vyber_5
        '
        Me.vyber_5.FormattingEnabled = True
        Me.vyber_5.Items.AddRange(New Object() {"Vysoká", "Střední"})
        Me.vyber_5.Location = New System.Drawing.Point(10, 259)
        Me.vyber_5.Name = "vyber_5"
        Me.vyber_5.Size = New System.Drawing.Size(261, 21)
        Me.vyber_5.TabIndex = 14
        Me.vyber_5.Text = "Vyberte..."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Hustota křižovatek"
        '
        'vyber_4
        '
        Me.vyber_4.FormattingEnabled = True
        Me.vyber_4.Items.AddRange(New Object() {"Ne", "Ano"})
        Me.vyber_4.Location = New System.Drawing.Point(10, 195)
        Me.vyber_4.Name = "vyber_4"
        Me.vyber_4.Size = New System.Drawing.Size(261, 21)
        Me.vyber_4.TabIndex = 10
        Me.vyber_4.Text = "Vyberte..."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Směrově rozdělená komunikace"
        '
        'vyber_3
        '
        Me.vyber_3.FormattingEnabled = True
        Me.vyber_3.Items.AddRange(New Object() {"Smíšená s vysokým podílem nemotorové dopravy", "Smíšená", "Pouze motorová"})
        Me.vyber_3.Location = New System.Drawing.Point(10, 137)
        Me.vyber_3.Name = "vyber_3"
        Me.vyber_3.Size = New System.Drawing.Size(261, 21)
        Me.vyber_3.TabIndex = 8
        Me.vyber_3.Text = "Vyberte..."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Skladba dopravy"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Návrhová rychlost nebo dovolená rychlost"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(698, 508)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 31)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(337, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(698, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(698, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0"
        '
        'vyber_1
        '
        Me.vyber_1.FormattingEnabled = True
        Me.vyber_1.Items.AddRange(New Object() {"Velmi vysoká", "Vysoká", "Střední", "Nízká"})
        Me.vyber_1.Location = New System.Drawing.Point(11, 19)
        Me.vyber_1.Name = "vyber_1"
        Me.vyber_1.Size = New System.Drawing.Size(260, 21)
        Me.vyber_1.TabIndex = 0
        Me.vyber_1.Text = "Vyberte..."
        '
        'vyber_2
        '
        Me.vyber_2.FormattingEnabled = True
        Me.vyber_2.Items.AddRange(New Object() {"Vysoká", "Střední", "Nízká"})
        Me.vyber_2.Location = New System.Drawing.Point(10, 75)
        Me.vyber_2.Name = "vyber_2"
        Me.vyber_2.Size = New System.Drawing.Size(261, 21)
        Me.vyber_2.TabIndex = 2
        Me.vyber_2.Text = "Vyberte..."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Intenzita dopravy"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(799, 596)
        Me.TabControl1.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(599, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 91
        Me.Button1.Text = "Ověřit aktualizace"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(596, 253)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(0, 13)
        Me.Label46.TabIndex = 92
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 597)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Osvětlení veřejných komunikací v2019.9 - Lumex s.r.o."
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
