<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'画面の操作を通して各計算を確かめる
Public Class elecalcTests

    '波長タブに入力してボタンを押す
    Private Shared Sub Wavelength(ByVal f As elecalc, ByVal freq As String, ByVal freqUnit As String, ByVal partition As String, ByVal reduction As Boolean, ByVal unit As String)
        ' Selecting the tab first brings its page on screen, because PerformClick only raises
        ' Click when the button can be selected, and a button on a hidden page cannot be.
        f.eletab.SelectedTab = f.wavelenght_tab
        f.wavelenghtfreq_t.Text = freq
        f.wavelenghtfreqselect_lb.SelectedItem = freqUnit
        f.wavelenghtpartition_lb.SelectedItem = partition
        f.reduction_c.Checked = reduction
        f.antunit_lb.SelectedItem = unit
        f.wavelenghtans_b.PerformClick()
    End Sub

    'リアクタンスタブに入力してボタンを押す
    Private Shared Sub Reactance(ByVal f As elecalc, ByVal volt As String, ByVal hz As String, ByVal uf As String)
        f.eletab.SelectedTab = f.CapacitiveReactance_tab
        f.crpv_t.Text = volt : f.crhz_t.Text = hz : f.crc_t.Text = uf
        f.ra_b.PerformClick()
    End Sub

    <Fact>
    Public Sub Start_ShowsTabsAndFillsWavelengthLists()
        Using f As New elecalc
            ' Show creates and displays the controls, which the button clicks in the later tests
            ' also depend on.
            f.Show()
            Assert.Equal("電子計算集", f.Text)
            ' The expected tab titles are checked in order, so reordering the tabs breaks this
            ' test.
            Assert.Equal({"LED", "波長（アンテナ長）", "容量性リアクタンス"}, f.eletab.TabPages.Cast(Of System.Windows.Forms.TabPage).Select(Function(t) t.Text))
            Assert.Equal({"THz", "GHz", "MHz", "kHz", "Hz"}, f.wavelenghtfreqselect_lb.Items.Cast(Of String))
            Assert.Equal({"1/1", "1/2", "1/4", "1/8"}, f.wavelenghtpartition_lb.Items.Cast(Of String))
            Assert.Equal({"m", "cm", "mm"}, f.antunit_lb.Items.Cast(Of String))
            ' These defaults are what a calculation uses when the caller changes nothing.
            Assert.Equal("MHz", f.wavelenghtfreqselect_lb.SelectedItem)
            Assert.Equal("1/1", f.wavelenghtpartition_lb.SelectedItem)
            Assert.Equal("m", f.antunit_lb.SelectedItem)
            Assert.True(f.reduction_c.Checked)
            ' The answer label must be at least one text line tall, or the result would be
            ' clipped.
            Assert.True(f.antans_l.Height >= f.antans_l.Font.Height)
        End Using
    End Sub

    <Fact>
    Public Sub Led_GivesSeriesResistor_AndKeepsItWhenAFieldIsEmptyNotANumberOrTheCurrentIsZero()
        Using f As New elecalc
            f.Show()
            f.ledpv_t.Text = "5" : f.ledvf_t.Text = "2" : f.ledma_t.Text = "20"
            f.led_b.PerformClick()
            ' (5 − 2) V across the resistor at 20 mA gives 3 / 0.02 = 150 Ω.
            Assert.Equal("150Ω", f.ledans_l.Text)
            ' The cases are an empty forward voltage, a value with a unit suffix, and zero
            ' current; each must leave the earlier 150Ω in place.
            For Each input As String() In {({"", "20"}), ({"2V", "20"}), ({"2", "0"})}
                f.ledvf_t.Text = input(0) : f.ledma_t.Text = input(1)
                f.led_b.PerformClick()
                Assert.Equal("150Ω", f.ledans_l.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Wavelength_GivesAntennaLength_AndKeepsItWhenFrequencyIsEmptyOrNotANumber()
        Using f As New elecalc
            f.Show()
            Wavelength(f, "2.4", "GHz", "1/2", True, "mm")
            ' At 2.4 GHz one wavelength is 124.9135 mm, so the half is 62.4568 mm; times 0.95 with
            ' reduction that is 59.3339 mm.
            Assert.Equal("59.3339239791667", f.antans_l.Text)
            ' The list and unit settings change here, but an empty frequency must not recompute
            ' with them.
            Wavelength(f, "", "MHz", "1/1", False, "m")
            Assert.Equal("59.3339239791667", f.antans_l.Text)
            Wavelength(f, "2.4GHz", "GHz", "1/2", True, "mm")
            Assert.Equal("59.3339239791667", f.antans_l.Text)
        End Using
    End Sub

    ''' <summary>
    ''' 100 MHz gives 299792458 / 1e8 = 2.99792458 m. 145000 kHz gives 206.753 cm, so a quarter is
    ''' 51.688 cm and times 0.95 is 49.104 cm.
    ''' </summary>
    <Theory>
    <InlineData("100", "MHz", "1/1", False, "m", "2.99792458")>
    <InlineData("145000", "kHz", "1/4", True, "cm", "49.1039370862069")>
    Public Sub Wavelength_ScalesByEachUnitAndPartition(ByVal freq As String, ByVal freqUnit As String, ByVal partition As String, ByVal reduction As Boolean, ByVal unit As String, ByVal expected As String)
        Using f As New elecalc
            f.Show()
            Wavelength(f, freq, freqUnit, partition, reduction, unit)
            Assert.Equal(expected, f.antans_l.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Reactance_GivesOhmsAndCurrent_AndKeepsThemWhenAFieldIsEmptyNotANumberOrFrequencyIsZero()
        Using f As New elecalc
            f.Show()
            Reactance(f, "100", "50", "10")
            ' The expected figures match π taken as 3.14: 1 / (2 × 3.14 × 50 × 10e-6) = 318.47,
            ' shown as 318Ω.
            Assert.Equal("318Ω", f.crans_l.Text)
            ' 100 V × 2 × 3.14 × 50 × 10e-6 = 0.314 A, shown in mA with two decimals.
            Assert.Equal("314.00mA", f.ampans_l.Text)
            Reactance(f, "100", "", "10")
            Reactance(f, "100", "60", "")
            Reactance(f, "100", "60Hz", "10")
            Reactance(f, "100V", "60", "10")
            Reactance(f, "100", "0", "10")
            ' All five bad inputs run before this single check, so any one of them overwriting the
            ' labels fails it.
            Assert.Equal("318Ω", f.crans_l.Text)
            Assert.Equal("314.00mA", f.ampans_l.Text)
        End Using
    End Sub

    ''' <summary>
    ''' At 60 Hz and 1 µF the reactance is 2653.9 Ω, shown as 2.654KΩ. At 31.4 A the current is
    ''' shown in A. With no voltage the ohms are still given, but the current is 0.00mA.
    ''' </summary>
    <Theory>
    <InlineData("200", "60", "1", "2.654KΩ", "75.36mA")>
    <InlineData("1000", "50", "100", "32Ω", "31.40A")>
    <InlineData("", "50", "10", "318Ω", "0.00mA")>
    Public Sub Reactance_ShowsKiloOhmsForFourDigits_AmpsFromOneAmp_AndNoCurrentWithoutVoltage(ByVal volt As String, ByVal hz As String, ByVal uf As String, ByVal ohms As String, ByVal amps As String)
        Using f As New elecalc
            f.Show()
            Reactance(f, volt, hz, uf)
            Assert.Equal(ohms, f.crans_l.Text)
            Assert.Equal(amps, f.ampans_l.Text)
        End Using
    End Sub

End Class
