''' <summary>
''' Form code for three electronics calculators: antenna element length from frequency, LED series
''' resistance, and capacitive reactance with its current. The load handler fills the three unit
''' list boxes and preselects MHz, 1/1 and m, and the antenna calculation depends on those exact
''' strings in its Select Case blocks. Each calculation exits silently on non-numeric input and
''' writes its result to a label.
''' </summary>
Public Class elecalc
    'アンテナ計算の関数
    Private Sub WaveLenghtAns()
        If Not IsNumeric(wavelenghtfreq_t.Text) Then Exit Sub
        Dim anstemp As Double
        Dim freqtemp As Double = Nothing
        '選ばれた周波数単位を依存
        Select Case wavelenghtfreqselect_lb.SelectedItem
            Case "THz"
                ' Every unit is scaled to MHz so that 299.792458 divided by it gives metres. For
                ' example, 145 MHz gives 2.0675 m, 1/4 gives 0.5169 m, and the 0.95 factor then
                ' gives 0.491 m, or 49.1 in cm.
                freqtemp = CDbl(wavelenghtfreq_t.Text) * 1000000
            Case "GHz"
                freqtemp = CDbl(wavelenghtfreq_t.Text) * 1000
            Case "MHz"
                freqtemp = CDbl(wavelenghtfreq_t.Text)
            Case "kHz"
                freqtemp = CDbl(wavelenghtfreq_t.Text) / 1000
            Case "Hz"
                freqtemp = CDbl(wavelenghtfreq_t.Text) / 1000000

        End Select
        '計算ができるようにMHｚ換算
        anstemp = 299.792458 / freqtemp
        '利用者の選んだ分割を表す
        Select Case wavelenghtpartition_lb.SelectedItem
            Case "1/1"
            Case "1/2"
                anstemp /= 2
            Case "1/4"
                anstemp /= 4
            Case "1/8"
                anstemp /= 8
        End Select
        '短縮率を含めるかどうか
        If reduction_c.Checked = True Then
            anstemp *= 0.95
        End If
        '長さの測り方を依存
        Select Case antunit_lb.SelectedItem
            Case "m"
            Case "cm"
                anstemp *= 100
            Case "mm"
                anstemp *= 1000
        End Select
        ' A zero frequency is not rejected, so the Double division shows Infinity here.
        antans_l.Text = anstemp
    End Sub

    Private Sub led_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles led_b.Click
        'LEDの抵抗の大きさを計算する
        If Not IsNumeric(ledpv_t.Text) Then Exit Sub
        If Not IsNumeric(ledvf_t.Text) Then Exit Sub
        If Not IsNumeric(ledma_t.Text) Then Exit Sub
        If CDbl(ledma_t.Text) = 0 Then Exit Sub
        Dim lansnum As Long
        Dim voltdiff As Double
        voltdiff = CDbl(ledpv_t.Text) - CDbl(ledvf_t.Text)
        ' Milliamps become amps, and assigning to Long rounds the result. For example, 5 V minus 2
        ' V at 20 mA gives 3 / 0.02 = 150Ω.
        lansnum = voltdiff / (CDbl(ledma_t.Text) / 1000)
        ledans_l.Text = lansnum & "Ω"
    End Sub

    Private Sub wavelenghtans_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wavelenghtans_b.Click
        Call WaveLenghtAns()
    End Sub

    Private Sub elecalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '周波数の選択アイテム
        Dim antFreqSelectitem As String() = {"THz", "GHz", "MHz", "kHz", "Hz"}
        '分割の選択アイテム
        Dim antPartItem As String() = {"1/1", "1/2", "1/4", "1/8"}
        'アンテナの単位アイテム
        Dim antunititem As String() = {"m", "cm", "mm"}
        wavelenghtfreqselect_lb.Items.AddRange(antFreqSelectitem)
        wavelenghtpartition_lb.Items.AddRange(antPartItem)
        antunit_lb.Items.AddRange(antunititem)
        wavelenghtfreqselect_lb.SelectedIndex = 2
        wavelenghtpartition_lb.SelectedIndex = 0
        antunit_lb.SelectedIndex = 0
    End Sub

    Private Sub ra_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ra_b.Click
        If Not IsNumeric(crhz_t.Text) Then Exit Sub
        If Not IsNumeric(crc_t.Text) Then Exit Sub
        If CDbl(crhz_t.Text) = 0 Or CDbl(crc_t.Text) = 0 Then Exit Sub
        If crpv_t.Text <> "" And Not IsNumeric(crpv_t.Text) Then Exit Sub
        '容量性リアクタンス
        Dim crans As Long
        ' This is Xc = 1/(2πfC) with C entered in µF, and the Long rounds it. For example, 50 Hz
        ' and 10 µF give 318.47, which shows as 318.
        crans = 1 / (6.28 * CDbl(crhz_t.Text) * (CDbl(crc_t.Text) / 1000000))
        '容量性リアクタンスに流れる電流
        Dim cransam As Double
        If crpv_t.Text <> "" Then
            ' This is I = V·2πfC. It stays 0 when no voltage is entered.
            cransam = CDbl(crpv_t.Text) * 2 * 3.14 * CDbl(crhz_t.Text) * (CDbl(crc_t.Text) / 1000000)
        End If
        '結果をkΩに換算する
        Dim trytmp As String
        trytmp = crans
        ' Only a four-digit value is shown in kΩ, so 3185 becomes 3.185KΩ, while five or more
        ' digits stay in Ω.
        If trytmp.Length = 4 Then
            crans_l.Text = crans / 1000 & "KΩ"
        Else
            crans_l.Text = crans & "Ω"
        End If
        '文字数が多いと表示がずれるので対策
        trytmp = Format(cransam, "F10")
        ' A leading "0" means under 1 A, so the value is shown in mA. For example, 100 V at 50 Hz
        ' and 10 µF gives 314.00mA.
        If trytmp.First <> "0" Then
            ampans_l.Text = Format(cransam, "0.00") & "A"
        Else
            '電流を換算
            cransam *= 1000
            ampans_l.Text = Format(cransam, "0.00") & "mA"
        End If
    End Sub

End Class
