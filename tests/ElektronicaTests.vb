''' <summary>
''' Drives the shown form through its controls and handlers, one test a job of the program and
''' then the parsing and lookup rules those jobs rest on.
''' </summary>
Public Class ElektronicaTests
    Implements IDisposable

    ''' <summary>
    ''' A new form is built for every test, because xUnit creates a fresh instance of the class per
    ''' test and disposes it afterwards, so no state is carried from one test into the next.
    ''' </summary>
    Private ReadOnly form As New Elektronica()

    Public Sub New()
        ' The form is shown and messages are pumped so that its controls exist and its startup
        ' code has run before any assertion reads a label.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Sub KiesTab(index As Integer)
        ' Setting the index raises the tab control's change event, and DoEvents processes the
        ' messages that follow before the caller asserts.
        form.TabTbl.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>Types the text and leaves the field, as a user moving on does.</summary>
    Private Shared Sub Typ(veld As TextBox, tekst As String)
        veld.Text = tekst
        ' OnLeave is protected in Control, so reflection calls it to raise Leave without moving
        ' focus; the field's handler then parses and reformats the text, for example "6" becomes
        ' "6 Volt".
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(veld, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks "verander aantal" and answers the InputBox with the text, or cancels it.</summary>
    Private Sub BeantwoordAantal(antwoord As String)
        KiesTab(1)
        ' The timer starts before the click because the InputBox blocks until it closes. The
        ' Windows Forms timer keeps ticking on the dialog's message loop, so the handler can
        ' answer it.
        Dim klok As New Timer With {.Interval = 100}
        AddHandler klok.Tick,
            Sub()
                ' Any open form other than the tested one is taken to be the dialog. The timer is
                ' stopped first so that a later tick cannot answer a second time; Nothing means
                ' cancel.
                For Each venster As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If venster IsNot form Then
                        klok.Stop()
                        If antwoord Is Nothing Then
                            venster.CancelButton.PerformClick()
                        Else
                            venster.Controls.OfType(Of TextBox)().Single().Text = antwoord
                            venster.AcceptButton.PerformClick()
                        End If
                    End If
                Next
            End Sub
        klok.Start()
        form.btnAantalLEDs.PerformClick()
        klok.Dispose()
    End Sub

    <Fact>
    Public Sub Start()
        Assert.Equal(0, form.TabTbl.SelectedIndex)
        Assert.Contains("Electronicarekenmachine", form.lblInfo.Text)
        Assert.Equal("Informatie...", form.StatusBar.Text)
        Assert.Equal("12.5 Volt", form.txtVoedingsspanning.Text)
        Assert.Equal("3 LED's in serie", form.lblSerie.Text)
        Assert.Equal("6 Volt", form.lblVoltLedSerie.Text)
        ' At 3 LEDs the expected values work out to 2 V and 0.02 A per LED: 3 × 2 = 6 Volt in
        ' series and 3 × 0.02 = 0.06 Ampère in parallel.
        Assert.Equal("0.06 Ampère", form.lblAmpLedPara.Text)
    End Sub

    <Fact>
    Public Sub LedTotals()
        BeantwoordAantal("5")
        Assert.Equal("5 LED's in serie", form.lblSerie.Text)
        ' Series adds the voltages, 5 × 2 = 10 V, and keeps 0.02 A. Parallel keeps 2 V and adds
        ' the currents, 5 × 0.02 = 0.1 A.
        Assert.Equal("10 Volt", form.lblVoltLedSerie.Text)
        Assert.Equal("0.02 Ampère", form.lblAmpLedSerie.Text)
        Assert.Equal("5 LED's in parallel", form.lblPara.Text)
        Assert.Equal("2 Volt", form.lblVoltLedPara.Text)
        Assert.Equal("0.1 Ampère", form.lblAmpLedPara.Text)
    End Sub

    <Fact>
    Public Sub LedCountKeptOnCancelOrNonNumber()
        BeantwoordAantal(Nothing)
        Assert.Equal("3 LED's in serie", form.lblSerie.Text)
        BeantwoordAantal("veel")
        Assert.Equal("3 LED's in serie", form.lblSerie.Text)
        Assert.Equal("0.06 Ampère", form.lblAmpLedPara.Text)
    End Sub

    <Fact>
    Public Sub SeriesResistor()
        KiesTab(2)
        Typ(form.txtSpanningswens, "6")
        Typ(form.txtStroomwens, "0.02")
        Assert.Equal("6 Volt", form.txtSpanningswens.Text)
        Assert.Equal("0.02 Ampère", form.txtStroomwens.Text)
        ' With the 12.5 V supply, (12.5 − 6) / 0.02 = 325 Ohm and 6.5 × 0.02 = 0.13 Watt.
        Assert.Equal("Benodigde weerstand: 325 Ohm", form.lblBenR.Text)
        Assert.Equal("Benodigd vermogen: 0.13 Watt", form.lblBenP.Text)
    End Sub

    <Fact>
    Public Sub FieldsParseUnitsAndKeepLastGoodValue()
        KiesTab(2)
        Typ(form.txtVoedingsspanning, "10.5 Volt")
        Typ(form.txtSpanningswens, "6 Volt")
        Typ(form.txtStroomwens, "0.5 Ampère")
        ' (10.5 − 6) / 0.5 = 9 Ohm, and the power is 4.5 × 0.5 = 2.25 Watt.
        Assert.Equal("Benodigde weerstand: 9 Ohm", form.lblBenR.Text)
        Typ(form.txtVoedingsspanning, "veel Volt")
        Typ(form.txtSpanningswens, "zes")
        Typ(form.txtStroomwens, "A")
        ' Unparsable text is left as typed and not reformatted, while the results still use the
        ' previous numbers.
        Assert.Equal("zes", form.txtSpanningswens.Text)
        Assert.Equal("Benodigde weerstand: 9 Ohm", form.lblBenR.Text)
        Assert.Equal("Benodigd vermogen: 2.25 Watt", form.lblBenP.Text)
    End Sub

    <Fact>
    Public Sub FillInFromLeds()
        KiesTab(2)
        form.BtnOverdragen.PerformClick()
        Assert.True(form.grpKeuze.Visible)
        form.btnParaOverdracht.PerformClick()
        Assert.Equal("2 Volt", form.txtSpanningswens.Text)
        Assert.Equal("0.06 Ampère", form.txtStroomwens.Text)
        ' The parallel values give (12.5 − 2) / 0.06 = 175 Ohm. The series values that follow give
        ' 325 Ohm only if the current also changes to 0.02 A.
        Assert.Equal("Benodigde weerstand: 175 Ohm", form.lblBenR.Text)
        Assert.Equal("Benodigd vermogen: 0.63 Watt", form.lblBenP.Text)
        form.btnSerieOverdracht.PerformClick()
        Assert.Equal("6 Volt", form.txtSpanningswens.Text)
        Assert.Equal("Benodigde weerstand: 325 Ohm", form.lblBenR.Text)
        form.BtnOverdragen.PerformClick()
        Assert.False(form.grpKeuze.Visible)
    End Sub

    <Fact>
    Public Sub E12Lookup()
        KiesTab(3)
        Typ(form.txtE12ingave, "13.6")
        Assert.Equal("13.6 Ohm", form.txtE12ingave.Text)
        Assert.Equal("De dichtste E12 waarde is 15 Ohm.", form.txtE12.Text)
    End Sub

    <Fact>
    Public Sub E12RulesForUnitTieLowerAndTooHigh()
        KiesTab(3)
        Typ(form.txtE12ingave, "175 Ohm")
        Assert.Equal("De dichtste E12 waarde is 180 Ohm.", form.txtE12.Text)
        Typ(form.txtE12ingave, "11")
        ' 11 lies 1 Ohm from both 10 and 12, and the expected result is the higher value. 160 is
        ' nearer 150 than 180.
        Assert.Equal("De dichtste E12 waarde is 12 Ohm.", form.txtE12.Text)
        Typ(form.txtE12ingave, "160")
        Assert.Equal("De dichtste E12 waarde is 150 Ohm.", form.txtE12.Text)
        Typ(form.txtE12ingave, "1000000")
        Assert.Equal("Te hoge waarde voor de E12 reeks.", form.txtE12.Text)
    End Sub

    <Fact>
    Public Sub E12FromResistor()
        KiesTab(3)
        form.btn_E12overdragen.PerformClick()
        ' Until a resistor has been computed, the transfer puts placeholder dots in the field
        ' instead of a number.
        Assert.Equal("... Ohm", form.txtE12ingave.Text)
        Assert.Equal("De dichtste E12 waarde is ... Ohm.", form.txtE12.Text)
        KiesTab(2)
        form.BtnOverdragen.PerformClick()
        form.btnParaOverdracht.PerformClick()
        KiesTab(3)
        form.btn_E12overdragen.PerformClick()
        Assert.Equal("175 Ohm", form.txtE12ingave.Text)
        Assert.Equal("De dichtste E12 waarde is 180 Ohm.", form.txtE12.Text)
    End Sub

    <Fact>
    Public Sub ViewE12Series()
        form.MnuE12.PerformClick()
        Assert.Equal(3, form.TabTbl.SelectedIndex)
        Assert.True(form.grpE12.Visible)
        Assert.True(form.MnuE12.Checked)
        form.MnuE12.PerformClick()
        Assert.False(form.grpE12.Visible)
        Assert.False(form.MnuE12.Checked)
    End Sub

    <Fact>
    Public Sub StatusFollowsTab()
        Dim teksten = {"Informatie...", "Rekenen met LED's...", "Voorschakelweerstanden berekenen...", "Weerstand omzetten naar de E12-reeks..."}
        ' Tab 0 is checked last, because selecting the tab that is already active would not change
        ' the index.
        For Each index In {1, 2, 3, 0}
            KiesTab(index)
            form.TabTbl.SelectedTab.Refresh()
            Assert.Equal(teksten(index), form.StatusBar.Text)
        Next
    End Sub

End Class
