Partial Class Elektronica
    Inherits System.Windows.Forms.Form

	'Overschrijvingen waarmee de Dispose-methode van het formulier de
	'componentlijst wordt vrijgemaakt.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Vereist voor de Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Friend WithEvents tabInfo As System.Windows.Forms.TabPage
    Friend WithEvents tabLED As System.Windows.Forms.TabPage
    Friend WithEvents TabTbl As System.Windows.Forms.TabControl
    Friend WithEvents imlLED As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAmpLedPara As System.Windows.Forms.Label
    Friend WithEvents lblVoltLedPara As System.Windows.Forms.Label
    Friend WithEvents lblPara As System.Windows.Forms.Label
    Friend WithEvents lblAmpLedSerie As System.Windows.Forms.Label
    Friend WithEvents lblVoltLedSerie As System.Windows.Forms.Label
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnAantalLEDs As System.Windows.Forms.Button
    Friend WithEvents TabWeerstand As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MnuE12 As System.Windows.Forms.MenuItem
    Friend WithEvents txtVoedingsspanning As System.Windows.Forms.TextBox
    Friend WithEvents txtStroomwens As System.Windows.Forms.TextBox
    Friend WithEvents txtSpanningswens As System.Windows.Forms.TextBox
    Friend WithEvents MnuView As System.Windows.Forms.MenuItem
    Friend WithEvents lblGrpE12 As System.Windows.Forms.Label
    Friend WithEvents e12reeks As System.Windows.Forms.ListBox
    Friend WithEvents grpE12 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents lblE12ingave As System.Windows.Forms.Label
    Friend WithEvents txtE12ingave As System.Windows.Forms.TextBox
    Friend WithEvents btn_E12overdragen As System.Windows.Forms.Button
    Friend WithEvents tabE12 As System.Windows.Forms.TabPage
    Friend WithEvents BtnOverdragen As System.Windows.Forms.Button
    Friend WithEvents txtE12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpResultaten As System.Windows.Forms.GroupBox
    Friend WithEvents grpKeuze As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblBenP As System.Windows.Forms.Label
    Friend WithEvents lblBenR As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnParaOverdracht As System.Windows.Forms.Button
    Friend WithEvents btnSerieOverdracht As System.Windows.Forms.Button

	'HOUD U VAST AAN HET AANDUIDEN VAN DE PROCEDURE MET DE
	'Windows Form Designer . Er kunnen fouten in ontstaan
	'als u het hier toont, gebruik de Windows Form Designer om
	'de procedure te veranderen.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Elektronica))
        Me.TabTbl = New System.Windows.Forms.TabControl
        Me.tabInfo = New System.Windows.Forms.TabPage
        Me.lblInfo = New System.Windows.Forms.Label
        Me.tabLED = New System.Windows.Forms.TabPage
        Me.btnAantalLEDs = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblAmpLedPara = New System.Windows.Forms.Label
        Me.lblVoltLedPara = New System.Windows.Forms.Label
        Me.lblPara = New System.Windows.Forms.Label
        Me.lblAmpLedSerie = New System.Windows.Forms.Label
        Me.lblVoltLedSerie = New System.Windows.Forms.Label
        Me.lblSerie = New System.Windows.Forms.Label
        Me.TabWeerstand = New System.Windows.Forms.TabPage
        Me.grpKeuze = New System.Windows.Forms.GroupBox
        Me.btnParaOverdracht = New System.Windows.Forms.Button
        Me.btnSerieOverdracht = New System.Windows.Forms.Button
        Me.grpResultaten = New System.Windows.Forms.GroupBox
        Me.lblBenP = New System.Windows.Forms.Label
        Me.lblBenR = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtVoedingsspanning = New System.Windows.Forms.TextBox
        Me.txtStroomwens = New System.Windows.Forms.TextBox
        Me.txtSpanningswens = New System.Windows.Forms.TextBox
        Me.BtnOverdragen = New System.Windows.Forms.Button
        Me.tabE12 = New System.Windows.Forms.TabPage
        Me.grpE12 = New System.Windows.Forms.GroupBox
        Me.lblGrpE12 = New System.Windows.Forms.Label
        Me.e12reeks = New System.Windows.Forms.ListBox
        Me.lblE12ingave = New System.Windows.Forms.Label
        Me.txtE12ingave = New System.Windows.Forms.TextBox
        Me.btn_E12overdragen = New System.Windows.Forms.Button
        Me.txtE12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MnuView = New System.Windows.Forms.MenuItem
        Me.MnuE12 = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabTbl.SuspendLayout()
        Me.tabInfo.SuspendLayout()
        Me.tabLED.SuspendLayout()
        Me.TabWeerstand.SuspendLayout()
        Me.grpKeuze.SuspendLayout()
        Me.grpResultaten.SuspendLayout()
        Me.tabE12.SuspendLayout()
        Me.grpE12.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabTbl
        '
        Me.TabTbl.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabInfo, Me.tabLED, Me.TabWeerstand, Me.tabE12})
        Me.TabTbl.Location = New System.Drawing.Point(8, 8)
        Me.TabTbl.Name = "TabTbl"
        Me.TabTbl.SelectedIndex = 0
        Me.TabTbl.Size = New System.Drawing.Size(376, 376)
        Me.TabTbl.TabIndex = 0
        '
        'tabInfo
        '
        Me.tabInfo.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.tabInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInfo})
        Me.tabInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabInfo.Name = "tabInfo"
        Me.tabInfo.Size = New System.Drawing.Size(368, 350)
        Me.tabInfo.TabIndex = 0
        Me.tabInfo.Text = "Informatie"
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(336, 328)
        Me.lblInfo.TabIndex = 0
        '
        'tabLED
        '
        Me.tabLED.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.tabLED.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnAantalLEDs, Me.PictureBox3, Me.PictureBox2, Me.lblAmpLedPara, Me.lblVoltLedPara, Me.lblPara, Me.lblAmpLedSerie, Me.lblVoltLedSerie, Me.lblSerie})
        Me.tabLED.Location = New System.Drawing.Point(4, 22)
        Me.tabLED.Name = "tabLED"
        Me.tabLED.Size = New System.Drawing.Size(368, 350)
        Me.tabLED.TabIndex = 1
        Me.tabLED.Text = "LEDs"
        '
        'btnAantalLEDs
        '
        Me.btnAantalLEDs.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnAantalLEDs.Location = New System.Drawing.Point(248, 8)
        Me.btnAantalLEDs.Name = "btnAantalLEDs"
        Me.btnAantalLEDs.Size = New System.Drawing.Size(104, 24)
        Me.btnAantalLEDs.TabIndex = 16
        Me.btnAantalLEDs.Text = "verander aantal"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-24, 224)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(392, 88)
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(72, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(192, 72)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'lblAmpLedPara
        '
        Me.lblAmpLedPara.Location = New System.Drawing.Point(152, 320)
        Me.lblAmpLedPara.Name = "lblAmpLedPara"
        Me.lblAmpLedPara.Size = New System.Drawing.Size(104, 16)
        Me.lblAmpLedPara.TabIndex = 13
        Me.lblAmpLedPara.Text = "Ampère"
        '
        'lblVoltLedPara
        '
        Me.lblVoltLedPara.Location = New System.Drawing.Point(152, 296)
        Me.lblVoltLedPara.Name = "lblVoltLedPara"
        Me.lblVoltLedPara.Size = New System.Drawing.Size(104, 16)
        Me.lblVoltLedPara.TabIndex = 12
        Me.lblVoltLedPara.Text = "Volt"
        '
        'lblPara
        '
        Me.lblPara.Location = New System.Drawing.Point(112, 208)
        Me.lblPara.Name = "lblPara"
        Me.lblPara.Size = New System.Drawing.Size(136, 16)
        Me.lblPara.TabIndex = 9
        Me.lblPara.Text = "LED's in parallel"
        '
        'lblAmpLedSerie
        '
        Me.lblAmpLedSerie.Location = New System.Drawing.Point(144, 168)
        Me.lblAmpLedSerie.Name = "lblAmpLedSerie"
        Me.lblAmpLedSerie.Size = New System.Drawing.Size(104, 16)
        Me.lblAmpLedSerie.TabIndex = 7
        Me.lblAmpLedSerie.Text = "Ampère"
        '
        'lblVoltLedSerie
        '
        Me.lblVoltLedSerie.Location = New System.Drawing.Point(144, 144)
        Me.lblVoltLedSerie.Name = "lblVoltLedSerie"
        Me.lblVoltLedSerie.Size = New System.Drawing.Size(104, 16)
        Me.lblVoltLedSerie.TabIndex = 6
        Me.lblVoltLedSerie.Text = "Volt"
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(112, 40)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(136, 16)
        Me.lblSerie.TabIndex = 4
        Me.lblSerie.Text = "LED's in serie"
        '
        'TabWeerstand
        '
        Me.TabWeerstand.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabWeerstand.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpKeuze, Me.grpResultaten, Me.Label3, Me.Label2, Me.Label1, Me.txtVoedingsspanning, Me.txtStroomwens, Me.txtSpanningswens, Me.BtnOverdragen})
        Me.TabWeerstand.Location = New System.Drawing.Point(4, 22)
        Me.TabWeerstand.Name = "TabWeerstand"
        Me.TabWeerstand.Size = New System.Drawing.Size(368, 350)
        Me.TabWeerstand.TabIndex = 2
        Me.TabWeerstand.Text = " Voorschakelweerstand"
        '
        'grpKeuze
        '
        Me.grpKeuze.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnParaOverdracht, Me.btnSerieOverdracht})
        Me.grpKeuze.Location = New System.Drawing.Point(256, 56)
        Me.grpKeuze.Name = "grpKeuze"
        Me.grpKeuze.Size = New System.Drawing.Size(88, 88)
        Me.grpKeuze.TabIndex = 25
        Me.grpKeuze.TabStop = False
        Me.grpKeuze.Text = "keuze"
        Me.grpKeuze.Visible = False
        '
        'btnParaOverdracht
        '
        Me.btnParaOverdracht.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnParaOverdracht.Location = New System.Drawing.Point(8, 48)
        Me.btnParaOverdracht.Name = "btnParaOverdracht"
        Me.btnParaOverdracht.Size = New System.Drawing.Size(72, 24)
        Me.btnParaOverdracht.TabIndex = 1
        Me.btnParaOverdracht.Text = "parallel"
        '
        'btnSerieOverdracht
        '
        Me.btnSerieOverdracht.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnSerieOverdracht.Location = New System.Drawing.Point(8, 16)
        Me.btnSerieOverdracht.Name = "btnSerieOverdracht"
        Me.btnSerieOverdracht.Size = New System.Drawing.Size(72, 24)
        Me.btnSerieOverdracht.TabIndex = 0
        Me.btnSerieOverdracht.Text = "serie"
        '
        'grpResultaten
        '
        Me.grpResultaten.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblBenP, Me.lblBenR})
        Me.grpResultaten.Location = New System.Drawing.Point(56, 160)
        Me.grpResultaten.Name = "grpResultaten"
        Me.grpResultaten.Size = New System.Drawing.Size(232, 80)
        Me.grpResultaten.TabIndex = 24
        Me.grpResultaten.TabStop = False
        Me.grpResultaten.Text = "Resultaten"
        '
        'lblBenP
        '
        Me.lblBenP.Location = New System.Drawing.Point(8, 48)
        Me.lblBenP.Name = "lblBenP"
        Me.lblBenP.Size = New System.Drawing.Size(216, 16)
        Me.lblBenP.TabIndex = 1
        Me.lblBenP.Text = "Benodigd vermogen:"
        '
        'lblBenR
        '
        Me.lblBenR.Location = New System.Drawing.Point(8, 24)
        Me.lblBenR.Name = "lblBenR"
        Me.lblBenR.Size = New System.Drawing.Size(216, 16)
        Me.lblBenR.TabIndex = 0
        Me.lblBenR.Text = "Benodigde weerstand:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Gewenste stroom"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Gewenste spanning"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Voedinsspanning"
        '
        'txtVoedingsspanning
        '
        Me.txtVoedingsspanning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVoedingsspanning.Location = New System.Drawing.Point(128, 56)
        Me.txtVoedingsspanning.Name = "txtVoedingsspanning"
        Me.txtVoedingsspanning.Size = New System.Drawing.Size(104, 20)
        Me.txtVoedingsspanning.TabIndex = 20
        Me.txtVoedingsspanning.Text = ""
        '
        'txtStroomwens
        '
        Me.txtStroomwens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStroomwens.Location = New System.Drawing.Point(128, 112)
        Me.txtStroomwens.Name = "txtStroomwens"
        Me.txtStroomwens.Size = New System.Drawing.Size(104, 20)
        Me.txtStroomwens.TabIndex = 19
        Me.txtStroomwens.Text = ""
        '
        'txtSpanningswens
        '
        Me.txtSpanningswens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSpanningswens.Location = New System.Drawing.Point(128, 88)
        Me.txtSpanningswens.Name = "txtSpanningswens"
        Me.txtSpanningswens.Size = New System.Drawing.Size(104, 20)
        Me.txtSpanningswens.TabIndex = 18
        Me.txtSpanningswens.Text = ""
        '
        'BtnOverdragen
        '
        Me.BtnOverdragen.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnOverdragen.Location = New System.Drawing.Point(248, 8)
        Me.BtnOverdragen.Name = "BtnOverdragen"
        Me.BtnOverdragen.Size = New System.Drawing.Size(104, 32)
        Me.BtnOverdragen.TabIndex = 17
        Me.BtnOverdragen.Text = "invullen vanuit LEDs"
        '
        'tabE12
        '
        Me.tabE12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.tabE12.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpE12, Me.lblE12ingave, Me.txtE12ingave, Me.btn_E12overdragen, Me.txtE12, Me.Label7})
        Me.tabE12.Location = New System.Drawing.Point(4, 22)
        Me.tabE12.Name = "tabE12"
        Me.tabE12.Size = New System.Drawing.Size(368, 350)
        Me.tabE12.TabIndex = 3
        Me.tabE12.Text = "E12"
        '
        'grpE12
        '
        Me.grpE12.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGrpE12, Me.e12reeks})
        Me.grpE12.Location = New System.Drawing.Point(80, 224)
        Me.grpE12.Name = "grpE12"
        Me.grpE12.Size = New System.Drawing.Size(208, 104)
        Me.grpE12.TabIndex = 7
        Me.grpE12.TabStop = False
        Me.grpE12.Text = "De E12 reeks..."
        Me.grpE12.Visible = False
        '
        'lblGrpE12
        '
        Me.lblGrpE12.Location = New System.Drawing.Point(16, 24)
        Me.lblGrpE12.Name = "lblGrpE12"
        Me.lblGrpE12.Size = New System.Drawing.Size(88, 64)
        Me.lblGrpE12.TabIndex = 8
        Me.lblGrpE12.Text = "Hier ziet u de waarden binnen de E12 reeks..."
        '
        'e12reeks
        '
        Me.e12reeks.Items.AddRange(New Object() {"0", "10", "12", "15", "18", "22", "27", "33", "39", "47", "56", "68", "82", "100", "120", "150", "180", "220", "270", "330", "390", "470", "560", "680", "820", "1000", "1200", "1500", "1800", "2200", "2700", "3300", "3900", "4700", "5600", "6800", "8200", "10000", "12000", "15000", "18000", "22000", "27000", "33000", "39000", "47000", "56000", "68000", "82000", "100000", "120000", "150000", "180000", "220000", "270000", "330000", "390000", "470000", "560000", "680000", "820000", "1000000"})
        Me.e12reeks.Location = New System.Drawing.Point(128, 24)
        Me.e12reeks.Name = "e12reeks"
        Me.e12reeks.Size = New System.Drawing.Size(72, 69)
        Me.e12reeks.TabIndex = 7
        '
        'lblE12ingave
        '
        Me.lblE12ingave.Location = New System.Drawing.Point(24, 80)
        Me.lblE12ingave.Name = "lblE12ingave"
        Me.lblE12ingave.Size = New System.Drawing.Size(152, 16)
        Me.lblE12ingave.TabIndex = 5
        Me.lblE12ingave.Text = "Te zoeken weerstandwaarde:"
        '
        'txtE12ingave
        '
        Me.txtE12ingave.Location = New System.Drawing.Point(176, 80)
        Me.txtE12ingave.Name = "txtE12ingave"
        Me.txtE12ingave.Size = New System.Drawing.Size(152, 20)
        Me.txtE12ingave.TabIndex = 4
        Me.txtE12ingave.Text = "... Ohm"
        '
        'btn_E12overdragen
        '
        Me.btn_E12overdragen.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.btn_E12overdragen.Location = New System.Drawing.Point(80, 168)
        Me.btn_E12overdragen.Name = "btn_E12overdragen"
        Me.btn_E12overdragen.Size = New System.Drawing.Size(208, 40)
        Me.btn_E12overdragen.TabIndex = 3
        Me.btn_E12overdragen.Text = "Waarde overnemen van voorschakelweerstand?"
        '
        'txtE12
        '
        Me.txtE12.Location = New System.Drawing.Point(40, 128)
        Me.txtE12.Name = "txtE12"
        Me.txtE12.Size = New System.Drawing.Size(304, 16)
        Me.txtE12.TabIndex = 2
        Me.txtE12.Text = "De dichtste E12 waarde is ... Ohm."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(344, 56)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "De meest gebruike weerstandenreeks is E12. Onze berekeningen vormen niet steeds e" & _
        "en bestaande weerstandswaarde. Daarom deze omzetter. Hier kunnen wij berekenen w" & _
        "elke weerstand uit de E12 reeks het dichtste bij onze noden ligt."
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 395)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(392, 22)
        Me.StatusBar.TabIndex = 1
        Me.StatusBar.Text = "StatusBar1"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuView})
        '
        'MnuView
        '
        Me.MnuView.Index = 0
        Me.MnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuE12})
        Me.MnuView.Text = "View"
        '
        'MnuE12
        '
        Me.MnuE12.Index = 0
        Me.MnuE12.Text = "E12reeks"
        '
        'Elektronica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 417)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.StatusBar, Me.TabTbl})
        Me.Menu = Me.MainMenu1
        Me.Name = "Elektronica"
        Me.Text = "Werken met LED's"
        Me.TabTbl.ResumeLayout(False)
        Me.tabInfo.ResumeLayout(False)
        Me.tabLED.ResumeLayout(False)
        Me.TabWeerstand.ResumeLayout(False)
        Me.grpKeuze.ResumeLayout(False)
        Me.grpResultaten.ResumeLayout(False)
        Me.tabE12.ResumeLayout(False)
        Me.grpE12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
