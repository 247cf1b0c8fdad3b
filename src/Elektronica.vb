Imports System.Math


''' <summary>
''' Form with four tabs: LED totals, series resistor, E12 lookup and info. Each text box is parsed
''' when it loses focus, and results go straight into labels.
''' </summary>
Public Class Elektronica

    Public Sub New()
        MyBase.New()
        'Dit voorwerp is vereist voor de Windows Form Designer.
        InitializeComponent()

        'U mag eventuele aanroepen voor een nieuwe consultent toevoegen aan
        'de instantie van het InitializeComponent aanroept .
    End Sub

    'Declaraties
    Private aantal As Integer
    ''' <summary>
    ''' Volts, volts and amperes. Each Leave handler keeps the last value that parsed, so bad input
    ''' leaves the old value.
    ''' </summary>
    Private voedingsspanning As Double
    Private gewenstespanning As Double
    Private gewenstestroom As Double
    Private E12ingave As Double
    ''' <summary>
    ''' Ohms. 0 means no resistor has been computed yet, and it blocks the transfer to the E12 tab.
    ''' </summary>
    Private benodigdeweerstand As Double

    Private Sub BerekenLED()

        'Berekent de waarden voor het verbruik van LED's

        ' Every LED is taken as 2 V at 0.02 A.
        Dim voltled As Object = 2
        Dim ampled As Object = 0.02

        lblPara.Text = aantal & " LED's in parallel"
        lblSerie.Text = aantal & " LED's in serie"

        ' In parallel the currents add and in series the voltages add. With 3 LEDs that is 0.06 A
        ' at 2 V, or 0.02 A at 6 V.
        lblAmpLedPara.Text = aantal * ampled & " Ampère"
        lblVoltLedPara.Text = voltled & " Volt"
        lblAmpLedSerie.Text = ampled & " Ampère"
        lblVoltLedSerie.Text = aantal * voltled & " Volt"

    End Sub

    Private Sub btnAantalLEDs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAantalLEDs.Click

        'Vraag het aantal LED's aan de gebruiker
        Dim invoer As String = InputBox("Hoeveel LED's worden gebruikt?", "Ingave aantal LED's")
        ' A cancelled or non-numeric answer keeps the old count, since InputBox gives "" on
        ' cancel. CInt rounds "2.5" to 2.
        If IsNumeric(invoer) Then
            aantal = CInt(invoer)
        End If
        'Laat waarden herberekenen
        BerekenLED()

    End Sub

    Private Sub Elektronica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'De startwaarden

        StatusBar.Text = "Informatie..."
        aantal = 3
        BerekenLED()
        txtVoedingsspanning.Text = 12.5
        ' Leave does not fire at load, so the handler is called directly to parse and suffix the
        ' start value.
        txtVoedingsspanning_Leave(sender, e)
        ' The call above computed with zero current and stored an infinite resistance. Resetting
        ' it keeps the E12 transfer from taking that value.
        benodigdeweerstand = 0

        lblInfo.Text = vbCrLf & "Electronicarekenmachine" & vbCrLf & vbCrLf & vbCrLf & "Dit kleine programma helpt je bij het werken met LEDs..." & vbCrLf & vbCrLf & vbCrLf & "Pieter Janssens"

    End Sub

    'Declaraties voor txtVoedingsspanning_Leave 
    Private Sub txtVoedingsspanning_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVoedingsspanning.Leave

        'Vraagt de voedingsspanning een format op

        Try
            'Eventuele ingave van 'Volt' erkennen
            If IsNumeric(txtVoedingsspanning.Text) Then
                voedingsspanning = CDbl(txtVoedingsspanning.Text)
                txtVoedingsspanning.Text = CStr(voedingsspanning) & " Volt"
            ElseIf IsNumeric(Strings.Left(txtVoedingsspanning.Text, Len(txtVoedingsspanning.Text) - 4)) Then
                ' Drops the 4 characters of "Volt". The space stays and IsNumeric accepts it, so
                ' "12.5 Volt" becomes "12.5 ". Text shorter than 4 characters makes Left throw,
                ' and the Catch keeps the old value.
                voedingsspanning = CDbl(Strings.Left(txtVoedingsspanning.Text, Len(txtVoedingsspanning.Text) - 4))
                txtVoedingsspanning.Text = CStr(voedingsspanning) & " Volt"
            End If


        Catch ex As Exception
            'Fout afhandelen...
        End Try

        BerekenRnI()

    End Sub

    'Declaraties voor txtSpanningswens_Leave
    Private Sub txtSpanningswens_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpanningswens.Leave

        'Geef formaat aan de spanningswens 
        Try
            'Eventuele ingave van 'Volt' erkennen
            If IsNumeric(txtSpanningswens.Text) Then
                gewenstespanning = CDbl(txtSpanningswens.Text)
                txtSpanningswens.Text = CStr(gewenstespanning) & " Volt"
            ElseIf IsNumeric(Strings.Left(txtSpanningswens.Text, Len(txtSpanningswens.Text) - 4)) Then
                gewenstespanning = CDbl(Strings.Left(txtSpanningswens.Text, Len(txtSpanningswens.Text) - 4))
                txtSpanningswens.Text = CStr(gewenstespanning) & " Volt"
            End If

        Catch ex As Exception
        End Try

        BerekenRnI()

    End Sub

    'Declaraties voor txtStroomwens_Leave
    Private Sub txtStroomwens_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStroomwens.Leave

        'Geef formaat aan de stroomwens
        Try
            'Eventuele ingave van 'Ampère' erkennen
            If IsNumeric(txtStroomwens.Text) Then
                gewenstestroom = CDbl(txtStroomwens.Text)
                txtStroomwens.Text = CStr(gewenstestroom) & " Ampère"
            ElseIf IsNumeric(Strings.Left(txtStroomwens.Text, Len(txtStroomwens.Text) - 6)) Then
                ' 6 is the length of "Ampère", with the same stripping rule as for volts.
                gewenstestroom = CDbl(Strings.Left(txtStroomwens.Text, Len(txtStroomwens.Text) - 6))
                txtStroomwens.Text = CStr(gewenstestroom) & " Ampère"
            End If

        Catch ex As Exception
        End Try

        BerekenRnI()

    End Sub

    Private Sub BerekenRnI()
        'Controleert of er iets is ingevuld
        'Berekent dan Ri en Pi (weerstand en vermogen in de weerstand)
        If CStr(voedingsspanning) & CStr(gewenstespanning) & CStr(gewenstestroom) <> "" Then

            'Declaraties
            Dim spanningsverschil As Double
            Dim weerstand As Double
            Dim vermogen As Double

            spanningsverschil = voedingsspanning - gewenstespanning

            ' Double division does not throw. Zero current gives an infinite or NaN resistance,
            ' which is shown as is.
            weerstand = spanningsverschil / gewenstestroom
            lblBenR.Text = "Benodigde weerstand: " & CStr(weerstand) & " Ohm"
            benodigdeweerstand = weerstand

            ' Equals current times voltage drop. Example: 12.5 V supply, 6 V target and 0.02 A
            ' give 6.5 V, 325 Ohm and 0.13 W.
            vermogen = gewenstestroom * spanningsverschil
            lblBenP.Text = "Benodigd vermogen: " & CStr(vermogen) & " Watt"

        End If


    End Sub

    Private Sub BtnOverdragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOverdragen.Click

        'Toon de keuze voor overdracht

        If grpKeuze.Visible = False Then
            grpKeuze.Visible = True
        Else
            grpKeuze.Visible = False
        End If

    End Sub

    Private Sub btnSerieOverdracht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerieOverdracht.Click

        'Gaat het vertoonde veld in de serieopstelling overnemen voor verdere berekeningen...

        txtSpanningswens.Text = lblVoltLedSerie.Text
        txtStroomwens.Text = lblAmpLedSerie.Text

        ' This first pass uses the old field values. The Leave calls below parse the copied label
        ' text, such as "6 Volt", and each recomputes, so the last call sets the shown result.
        BerekenRnI()
        txtVoedingsspanning_Leave(sender, e)
        txtSpanningswens_Leave(sender, e)
        txtStroomwens_Leave(sender, e)

    End Sub

    Private Sub btnParaOverdracht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaOverdracht.Click

        'Gaat het vertoonde veld in de paraleloperstelling overnemen voor verdere berekeningen...

        txtSpanningswens.Text = lblVoltLedPara.Text
        txtStroomwens.Text = lblAmpLedPara.Text

        BerekenRnI()
        txtVoedingsspanning_Leave(sender, e)
        txtSpanningswens_Leave(sender, e)
        txtStroomwens_Leave(sender, e)

    End Sub

    Function BerekenE12(ByVal r)

        ' De array bevat alle waarden binnen de E12 reeks
        Dim e12 As Long()
        ' Index 0 holds 0 so values under 10 have a lower neighbour. The 62 entries run to index
        ' 61.
        e12 = {0, 10, 12, 15, 18, 22, 27, 33, 39, 47, 56, 68, 82, 100, 120, 150, 180, 220, 270, 330, 390, 470, 560, 680, 820, 1000, 1200, 1500, 1800, 2200, 2700, 3300, 3900, 4700, 5600, 6800, 8200, 10000, 12000, 15000, 18000, 22000, 27000, 33000, 39000, 47000, 56000, 68000, 82000, 100000, 120000, 150000, 180000, 220000, 270000, 330000, 390000, 470000, 560000, 680000, 820000, 1000000}

        ' Any r under 1000000 is below e12(61), so Exit For is hit by i = 61 at the latest and
        ' index 62 is never read.
        If r < 1000000 Then
            'Maak vanaf een for toe... als de waarde kleiner is dan 1 000 000 begin te vergelijken
            'tussen de waarden. Onderlinge verschillen worden berekend, de E12 waarde met het
            ' kleinste verchilt wordt weergegeven.
            Dim i As Integer
            For i = 1 To 62
                Dim hoger As Long = e12(i)
                Dim lager As Long = e12(i - 1)

                If r < hoger Then

                    ' The Long differences round to whole ohms and a tie picks the higher value.
                    ' Example: 13.6 Ohm gives 1 to 15 and 2 to 12, so 15.
                    Dim verschilHoger As Long = hoger - r
                    Dim verschilLager As Long = r - lager
                    Dim waarde As Double

                    If verschilHoger <= verschilLager Then
                        waarde = hoger
                    Else
                        waarde = lager
                    End If
                    ' The result goes only to txtE12.
                    txtE12.Text = "De dichtste E12 waarde is " & CStr(waarde) & " Ohm."
                    Exit For

                End If

            Next
        Else
            txtE12.Text = "Te hoge waarde voor de E12 reeks."
        End If

    End Function

    Private Sub btn_E12overdragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_E12overdragen.Click

        'Neemt een weerstandswaarde over van voorschakelweerstand

        If benodigdeweerstand <> 0 Then
            ' Calling the Leave handler runs the parse and the lookup without a focus change.
            txtE12ingave.Text = CStr(benodigdeweerstand)
            txtE12ingave_Leave(sender, e)
        End If


    End Sub

    Private Sub txtE12ingave_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtE12ingave.Leave

        'Geef formaat aan het ingevoerde 
        Try
            'Eventuele ingave van 'Ohm' erkennen
            If IsNumeric(txtE12ingave.Text) Then
                E12ingave = CDbl(txtE12ingave.Text)
                txtE12ingave.Text = CStr(E12ingave) & " Ohm"
            ElseIf IsNumeric(Strings.Left(txtE12ingave.Text, Len(txtE12ingave.Text) - 3)) Then
                ' 3 is the length of "Ohm".
                E12ingave = CDbl(Strings.Left(txtE12ingave.Text, Len(txtE12ingave.Text) - 3))
                txtE12ingave.Text = CStr(E12ingave) & " Ohm"
            End If


        Catch ex As Exception
            'Fout afhandelen...
        End Try

        ' If parsing failed, the previous E12ingave, 0 at start, is looked up again.
        BerekenE12(E12ingave)

    End Sub

    Private Sub MnuE12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuE12.Click

        'Maakt de optie onder E12 groep zichtbaar of onzichtbaar
        TabTbl.SelectedIndex = 3
        If grpE12.Visible = False Then
            grpE12.Visible = True
            MnuE12.Checked = True
        Else
            grpE12.Visible = False
            MnuE12.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Paint fires whenever the page redraws, including when it is selected, so the status text
    ''' follows the visible tab.
    ''' </summary>
    Private Sub tabE12_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tabE12.Paint

        'Statusbar beschrijving sturen...
        StatusBar.Text = "Weerstand omzetten naar de E12-reeks..."

    End Sub

    Private Sub tabInfo_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tabInfo.Paint

        'Statusbar beschrijving sturen...
        StatusBar.Text = "Informatie..."

    End Sub

    Private Sub TabWeerstand_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabWeerstand.Paint

        'Statusbar beschrijving sturen...
        StatusBar.Text = "Voorschakelweerstanden berekenen..."

    End Sub

    Private Sub tabLED_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tabLED.Paint

        'Statusbar beschrijving sturen...
        StatusBar.Text = "Rekenen met LED's..."

    End Sub

    Private Sub lblInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInfo.Click

    End Sub

End Class
