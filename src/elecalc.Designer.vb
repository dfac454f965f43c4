<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class elecalc
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(elecalc))
        Me.eletab = New System.Windows.Forms.TabControl()
        Me.Led_tab = New System.Windows.Forms.TabPage()
        Me.led_b = New System.Windows.Forms.Button()
        Me.ledans_l = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l1 = New System.Windows.Forms.Label()
        Me.ledma_t = New System.Windows.Forms.TextBox()
        Me.ledvf_t = New System.Windows.Forms.TextBox()
        Me.ledpv_t = New System.Windows.Forms.TextBox()
        Me.led_p = New System.Windows.Forms.PictureBox()
        Me.wavelenght_tab = New System.Windows.Forms.TabPage()
        Me.reduction_c = New System.Windows.Forms.CheckBox()
        Me.l6 = New System.Windows.Forms.Label()
        Me.antunit_lb = New System.Windows.Forms.ComboBox()
        Me.wavelenghtans_b = New System.Windows.Forms.Button()
        Me.l5 = New System.Windows.Forms.Label()
        Me.antans_l = New System.Windows.Forms.Label()
        Me.wavelenghtpartition_lb = New System.Windows.Forms.ComboBox()
        Me.wavelenghtfreqselect_lb = New System.Windows.Forms.ComboBox()
        Me.wavelenghtfreq_t = New System.Windows.Forms.TextBox()
        Me.l4 = New System.Windows.Forms.Label()
        Me.ant_p = New System.Windows.Forms.PictureBox()
        Me.CapacitiveReactance_tab = New System.Windows.Forms.TabPage()
        Me.ra_b = New System.Windows.Forms.Button()
        Me.l9 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.crc_t = New System.Windows.Forms.TextBox()
        Me.crhz_t = New System.Windows.Forms.TextBox()
        Me.crpv_t = New System.Windows.Forms.TextBox()
        Me.cr_p = New System.Windows.Forms.PictureBox()
        Me.crans_l = New System.Windows.Forms.Label()
        Me.ampans_l = New System.Windows.Forms.Label()
        Me.eletab.SuspendLayout()
        Me.Led_tab.SuspendLayout()
        CType(Me.led_p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wavelenght_tab.SuspendLayout()
        CType(Me.ant_p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CapacitiveReactance_tab.SuspendLayout()
        CType(Me.cr_p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eletab
        '
        Me.eletab.Controls.Add(Me.Led_tab)
        Me.eletab.Controls.Add(Me.wavelenght_tab)
        Me.eletab.Controls.Add(Me.CapacitiveReactance_tab)
        Me.eletab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eletab.Location = New System.Drawing.Point(0, 0)
        Me.eletab.Name = "eletab"
        Me.eletab.SelectedIndex = 0
        Me.eletab.Size = New System.Drawing.Size(358, 262)
        Me.eletab.TabIndex = 0
        '
        'Led_tab
        '
        Me.Led_tab.Controls.Add(Me.led_b)
        Me.Led_tab.Controls.Add(Me.ledans_l)
        Me.Led_tab.Controls.Add(Me.l3)
        Me.Led_tab.Controls.Add(Me.l2)
        Me.Led_tab.Controls.Add(Me.l1)
        Me.Led_tab.Controls.Add(Me.ledma_t)
        Me.Led_tab.Controls.Add(Me.ledvf_t)
        Me.Led_tab.Controls.Add(Me.ledpv_t)
        Me.Led_tab.Controls.Add(Me.led_p)
        Me.Led_tab.Location = New System.Drawing.Point(4, 22)
        Me.Led_tab.Name = "Led_tab"
        Me.Led_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Led_tab.Size = New System.Drawing.Size(350, 236)
        Me.Led_tab.TabIndex = 0
        Me.Led_tab.Text = "LED"
        Me.Led_tab.UseVisualStyleBackColor = True
        '
        'led_b
        '
        Me.led_b.Location = New System.Drawing.Point(35, 67)
        Me.led_b.Name = "led_b"
        Me.led_b.Size = New System.Drawing.Size(271, 30)
        Me.led_b.TabIndex = 8
        Me.led_b.Text = "抵抗計算"
        Me.led_b.UseVisualStyleBackColor = True
        '
        'ledans_l
        '
        Me.ledans_l.AutoSize = True
        Me.ledans_l.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ledans_l.Location = New System.Drawing.Point(85, 181)
        Me.ledans_l.Name = "ledans_l"
        Me.ledans_l.Size = New System.Drawing.Size(20, 13)
        Me.ledans_l.TabIndex = 7
        Me.ledans_l.Text = "Ω"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.Location = New System.Drawing.Point(241, 17)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(75, 12)
        Me.l3.TabIndex = 5
        Me.l3.Text = "LED電流(mA)"
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Location = New System.Drawing.Point(121, 17)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(102, 12)
        Me.l2.TabIndex = 4
        Me.l2.Text = "LED順方向電圧(V)"
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(36, 17)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(69, 12)
        Me.l1.TabIndex = 3
        Me.l1.Text = "電源電圧(V)"
        '
        'ledma_t
        '
        Me.ledma_t.Location = New System.Drawing.Point(243, 34)
        Me.ledma_t.Name = "ledma_t"
        Me.ledma_t.Size = New System.Drawing.Size(64, 19)
        Me.ledma_t.TabIndex = 2
        Me.ledma_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ledvf_t
        '
        Me.ledvf_t.Location = New System.Drawing.Point(134, 34)
        Me.ledvf_t.Name = "ledvf_t"
        Me.ledvf_t.Size = New System.Drawing.Size(64, 19)
        Me.ledvf_t.TabIndex = 1
        Me.ledvf_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ledpv_t
        '
        Me.ledpv_t.Location = New System.Drawing.Point(35, 34)
        Me.ledpv_t.Name = "ledpv_t"
        Me.ledpv_t.Size = New System.Drawing.Size(64, 19)
        Me.ledpv_t.TabIndex = 0
        Me.ledpv_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'led_p
        '
        Me.led_p.Image = CType(resources.GetObject("led_p.Image"), System.Drawing.Image)
        Me.led_p.Location = New System.Drawing.Point(24, 156)
        Me.led_p.Name = "led_p"
        Me.led_p.Size = New System.Drawing.Size(301, 72)
        Me.led_p.TabIndex = 9
        Me.led_p.TabStop = False
        '
        'wavelenght_tab
        '
        Me.wavelenght_tab.Controls.Add(Me.reduction_c)
        Me.wavelenght_tab.Controls.Add(Me.l6)
        Me.wavelenght_tab.Controls.Add(Me.antunit_lb)
        Me.wavelenght_tab.Controls.Add(Me.wavelenghtans_b)
        Me.wavelenght_tab.Controls.Add(Me.l5)
        Me.wavelenght_tab.Controls.Add(Me.antans_l)
        Me.wavelenght_tab.Controls.Add(Me.wavelenghtpartition_lb)
        Me.wavelenght_tab.Controls.Add(Me.wavelenghtfreqselect_lb)
        Me.wavelenght_tab.Controls.Add(Me.wavelenghtfreq_t)
        Me.wavelenght_tab.Controls.Add(Me.l4)
        Me.wavelenght_tab.Controls.Add(Me.ant_p)
        Me.wavelenght_tab.Location = New System.Drawing.Point(4, 22)
        Me.wavelenght_tab.Name = "wavelenght_tab"
        Me.wavelenght_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.wavelenght_tab.Size = New System.Drawing.Size(350, 236)
        Me.wavelenght_tab.TabIndex = 1
        Me.wavelenght_tab.Text = "波長（アンテナ長）"
        Me.wavelenght_tab.UseVisualStyleBackColor = True
        '
        'reduction_c
        '
        Me.reduction_c.AutoSize = True
        Me.reduction_c.Checked = True
        Me.reduction_c.CheckState = System.Windows.Forms.CheckState.Checked
        Me.reduction_c.Location = New System.Drawing.Point(42, 105)
        Me.reduction_c.Name = "reduction_c"
        Me.reduction_c.Size = New System.Drawing.Size(128, 16)
        Me.reduction_c.TabIndex = 15
        Me.reduction_c.Text = "短縮率(0.95)を含める"
        Me.reduction_c.UseVisualStyleBackColor = True
        '
        'l6
        '
        Me.l6.AutoSize = True
        Me.l6.Location = New System.Drawing.Point(217, 161)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(46, 12)
        Me.l6.TabIndex = 14
        Me.l6.Text = "単位(m)"
        '
        'antunit_lb
        '
        Me.antunit_lb.AutoCompleteCustomSource.AddRange(New String() {"1/1", "1/2", "1/4", "1/8"})
        Me.antunit_lb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.antunit_lb.FormattingEnabled = True
        Me.antunit_lb.Location = New System.Drawing.Point(202, 176)
        Me.antunit_lb.Name = "antunit_lb"
        Me.antunit_lb.Size = New System.Drawing.Size(71, 20)
        Me.antunit_lb.TabIndex = 13
        '
        'wavelenghtans_b
        '
        Me.wavelenghtans_b.Location = New System.Drawing.Point(42, 69)
        Me.wavelenghtans_b.Name = "wavelenghtans_b"
        Me.wavelenghtans_b.Size = New System.Drawing.Size(174, 30)
        Me.wavelenghtans_b.TabIndex = 12
        Me.wavelenghtans_b.Text = "波長（アンテナ長）計算"
        Me.wavelenghtans_b.UseVisualStyleBackColor = True
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.Location = New System.Drawing.Point(243, 16)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(61, 12)
        Me.l5.TabIndex = 11
        Me.l5.Text = "分割(1/λ)"
        '
        'antans_l
        '
        Me.antans_l.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.antans_l.Location = New System.Drawing.Point(39, 183)
        Me.antans_l.Name = "antans_l"
        Me.antans_l.Size = New System.Drawing.Size(157, 16)
        Me.antans_l.TabIndex = 10
        Me.antans_l.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'wavelenghtpartition_lb
        '
        Me.wavelenghtpartition_lb.AutoCompleteCustomSource.AddRange(New String() {"1/1", "1/2", "1/4", "1/8"})
        Me.wavelenghtpartition_lb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.wavelenghtpartition_lb.FormattingEnabled = True
        Me.wavelenghtpartition_lb.Location = New System.Drawing.Point(232, 31)
        Me.wavelenghtpartition_lb.Name = "wavelenghtpartition_lb"
        Me.wavelenghtpartition_lb.Size = New System.Drawing.Size(71, 20)
        Me.wavelenghtpartition_lb.TabIndex = 9
        '
        'wavelenghtfreqselect_lb
        '
        Me.wavelenghtfreqselect_lb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.wavelenghtfreqselect_lb.FormattingEnabled = True
        Me.wavelenghtfreqselect_lb.Location = New System.Drawing.Point(125, 31)
        Me.wavelenghtfreqselect_lb.Name = "wavelenghtfreqselect_lb"
        Me.wavelenghtfreqselect_lb.Size = New System.Drawing.Size(71, 20)
        Me.wavelenghtfreqselect_lb.TabIndex = 7
        '
        'wavelenghtfreq_t
        '
        Me.wavelenghtfreq_t.Location = New System.Drawing.Point(42, 31)
        Me.wavelenghtfreq_t.Name = "wavelenghtfreq_t"
        Me.wavelenghtfreq_t.Size = New System.Drawing.Size(77, 19)
        Me.wavelenghtfreq_t.TabIndex = 5
        Me.wavelenghtfreq_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.Location = New System.Drawing.Point(40, 15)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(66, 12)
        Me.l4.TabIndex = 4
        Me.l4.Text = "周波数（Hz）"
        '
        'ant_p
        '
        Me.ant_p.Image = CType(resources.GetObject("ant_p.Image"), System.Drawing.Image)
        Me.ant_p.InitialImage = Nothing
        Me.ant_p.Location = New System.Drawing.Point(269, 88)
        Me.ant_p.Name = "ant_p"
        Me.ant_p.Size = New System.Drawing.Size(56, 129)
        Me.ant_p.TabIndex = 16
        Me.ant_p.TabStop = False
        '
        'CapacitiveReactance_tab
        '
        Me.CapacitiveReactance_tab.Controls.Add(Me.ampans_l)
        Me.CapacitiveReactance_tab.Controls.Add(Me.crans_l)
        Me.CapacitiveReactance_tab.Controls.Add(Me.cr_p)
        Me.CapacitiveReactance_tab.Controls.Add(Me.ra_b)
        Me.CapacitiveReactance_tab.Controls.Add(Me.l9)
        Me.CapacitiveReactance_tab.Controls.Add(Me.l8)
        Me.CapacitiveReactance_tab.Controls.Add(Me.l7)
        Me.CapacitiveReactance_tab.Controls.Add(Me.crc_t)
        Me.CapacitiveReactance_tab.Controls.Add(Me.crhz_t)
        Me.CapacitiveReactance_tab.Controls.Add(Me.crpv_t)
        Me.CapacitiveReactance_tab.Location = New System.Drawing.Point(4, 22)
        Me.CapacitiveReactance_tab.Name = "CapacitiveReactance_tab"
        Me.CapacitiveReactance_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.CapacitiveReactance_tab.Size = New System.Drawing.Size(350, 236)
        Me.CapacitiveReactance_tab.TabIndex = 2
        Me.CapacitiveReactance_tab.Text = "容量性リアクタンス"
        Me.CapacitiveReactance_tab.UseVisualStyleBackColor = True
        '
        'ra_b
        '
        Me.ra_b.Location = New System.Drawing.Point(35, 67)
        Me.ra_b.Name = "ra_b"
        Me.ra_b.Size = New System.Drawing.Size(271, 30)
        Me.ra_b.TabIndex = 15
        Me.ra_b.Text = "リアクタンス＆電流値計算"
        Me.ra_b.UseVisualStyleBackColor = True
        '
        'l9
        '
        Me.l9.AutoSize = True
        Me.l9.Location = New System.Drawing.Point(232, 17)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(96, 12)
        Me.l9.TabIndex = 14
        Me.l9.Text = "コンデンサ容量(uF)"
        '
        'l8
        '
        Me.l8.AutoSize = True
        Me.l8.Location = New System.Drawing.Point(136, 17)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(62, 12)
        Me.l8.TabIndex = 13
        Me.l8.Text = "周波数(Hz)"
        '
        'l7
        '
        Me.l7.AutoSize = True
        Me.l7.Location = New System.Drawing.Point(36, 17)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(69, 12)
        Me.l7.TabIndex = 12
        Me.l7.Text = "電源電圧(V)"
        '
        'crc_t
        '
        Me.crc_t.Location = New System.Drawing.Point(243, 34)
        Me.crc_t.Name = "crc_t"
        Me.crc_t.Size = New System.Drawing.Size(64, 19)
        Me.crc_t.TabIndex = 11
        Me.crc_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'crhz_t
        '
        Me.crhz_t.Location = New System.Drawing.Point(134, 34)
        Me.crhz_t.Name = "crhz_t"
        Me.crhz_t.Size = New System.Drawing.Size(64, 19)
        Me.crhz_t.TabIndex = 10
        Me.crhz_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'crpv_t
        '
        Me.crpv_t.Location = New System.Drawing.Point(35, 34)
        Me.crpv_t.Name = "crpv_t"
        Me.crpv_t.Size = New System.Drawing.Size(64, 19)
        Me.crpv_t.TabIndex = 9
        Me.crpv_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cr_p
        '
        Me.cr_p.Image = CType(resources.GetObject("cr_p.Image"), System.Drawing.Image)
        Me.cr_p.Location = New System.Drawing.Point(21, 156)
        Me.cr_p.Name = "cr_p"
        Me.cr_p.Size = New System.Drawing.Size(301, 72)
        Me.cr_p.TabIndex = 16
        Me.cr_p.TabStop = False
        '
        'crans_l
        '
        Me.crans_l.AutoSize = True
        Me.crans_l.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.crans_l.Location = New System.Drawing.Point(240, 168)
        Me.crans_l.Name = "crans_l"
        Me.crans_l.Size = New System.Drawing.Size(20, 13)
        Me.crans_l.TabIndex = 17
        Me.crans_l.Text = "Ω"
        '
        'ampans_l
        '
        Me.ampans_l.AutoSize = True
        Me.ampans_l.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ampans_l.Location = New System.Drawing.Point(45, 190)
        Me.ampans_l.Name = "ampans_l"
        Me.ampans_l.Size = New System.Drawing.Size(15, 13)
        Me.ampans_l.TabIndex = 18
        Me.ampans_l.Text = "A"
        '
        'elecalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 262)
        Me.Controls.Add(Me.eletab)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "elecalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "電子計算集"
        Me.eletab.ResumeLayout(False)
        Me.Led_tab.ResumeLayout(False)
        Me.Led_tab.PerformLayout()
        CType(Me.led_p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wavelenght_tab.ResumeLayout(False)
        Me.wavelenght_tab.PerformLayout()
        CType(Me.ant_p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CapacitiveReactance_tab.ResumeLayout(False)
        Me.CapacitiveReactance_tab.PerformLayout()
        CType(Me.cr_p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eletab As System.Windows.Forms.TabControl
    Friend WithEvents Led_tab As System.Windows.Forms.TabPage
    Friend WithEvents wavelenght_tab As System.Windows.Forms.TabPage
    Friend WithEvents ledma_t As System.Windows.Forms.TextBox
    Friend WithEvents ledvf_t As System.Windows.Forms.TextBox
    Friend WithEvents ledpv_t As System.Windows.Forms.TextBox
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents ledans_l As System.Windows.Forms.Label
    Friend WithEvents led_b As System.Windows.Forms.Button
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents wavelenghtfreq_t As System.Windows.Forms.TextBox
    Friend WithEvents wavelenghtfreqselect_lb As System.Windows.Forms.ComboBox
    Friend WithEvents wavelenghtpartition_lb As System.Windows.Forms.ComboBox
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents antans_l As System.Windows.Forms.Label
    Friend WithEvents wavelenghtans_b As System.Windows.Forms.Button
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents antunit_lb As System.Windows.Forms.ComboBox
    Friend WithEvents reduction_c As System.Windows.Forms.CheckBox
    Friend WithEvents led_p As System.Windows.Forms.PictureBox
    Friend WithEvents ant_p As System.Windows.Forms.PictureBox
    Friend WithEvents CapacitiveReactance_tab As System.Windows.Forms.TabPage
    Friend WithEvents ra_b As System.Windows.Forms.Button
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents crc_t As System.Windows.Forms.TextBox
    Friend WithEvents crhz_t As System.Windows.Forms.TextBox
    Friend WithEvents crpv_t As System.Windows.Forms.TextBox
    Friend WithEvents crans_l As System.Windows.Forms.Label
    Friend WithEvents cr_p As System.Windows.Forms.PictureBox
    Friend WithEvents ampans_l As System.Windows.Forms.Label

End Class
