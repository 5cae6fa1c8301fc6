<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hlavni_okno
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hlavni_okno))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xrozmery_TextBox = New System.Windows.Forms.TextBox()
        Me.rozmery_TextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.xIcw_TextBox = New System.Windows.Forms.TextBox()
        Me.Icw_TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.xS_TextBox = New System.Windows.Forms.TextBox()
        Me.S_TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.xbm_TextBox = New System.Windows.Forms.TextBox()
        Me.bm_TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.xcm_TextBox = New System.Windows.Forms.TextBox()
        Me.cm_TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.xa_TextBox = New System.Windows.Forms.TextBox()
        Me.a_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xTkr_TextBox = New System.Windows.Forms.TextBox()
        Me.Tkr_TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.xl_TextBox = New System.Windows.Forms.TextBox()
        Me.l_TextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.xn_TextBox = New System.Windows.Forms.TextBox()
        Me.n_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.xbs_TextBox = New System.Windows.Forms.TextBox()
        Me.bs_TextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.xcs_TextBox = New System.Windows.Forms.TextBox()
        Me.cs_TextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.xa1s_TextBox = New System.Windows.Forms.TextBox()
        Me.a1s_TextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.xls_TextBox = New System.Windows.Forms.TextBox()
        Me.ls_TextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.xbeta_TextBox = New System.Windows.Forms.TextBox()
        Me.beta_TextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.xfy_TextBox = New System.Windows.Forms.TextBox()
        Me.fy_TextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.xalfa_TextBox = New System.Windows.Forms.TextBox()
        Me.alfa_TextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.xtheta_TextBox = New System.Windows.Forms.TextBox()
        Me.theta_TextBox = New System.Windows.Forms.TextBox()
        Me.podminky_Button = New System.Windows.Forms.Button()
        Me.podminky_CheckBox = New System.Windows.Forms.CheckBox()
        Me.vypocitat_Button = New System.Windows.Forms.Button()
        Me.obrazek_Button = New System.Windows.Forms.Button()
        Me.napoveda_Button = New System.Windows.Forms.Button()
        Me.vysledek_Label = New System.Windows.Forms.Label()
        Me.podrobnosti_Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(250, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Nazkoušená struktura:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(395, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Ověřovaná struktura:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Rozměry:"
        '
        'xrozmery_TextBox
        '
        Me.xrozmery_TextBox.Location = New System.Drawing.Point(265, 40)
        Me.xrozmery_TextBox.Name = "xrozmery_TextBox"
        Me.xrozmery_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xrozmery_TextBox.TabIndex = 0
        '
        'rozmery_TextBox
        '
        Me.rozmery_TextBox.Location = New System.Drawing.Point(410, 40)
        Me.rozmery_TextBox.Name = "rozmery_TextBox"
        Me.rozmery_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.rozmery_TextBox.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Proud ve tvaru Icw [kA]:"
        '
        'xIcw_TextBox
        '
        Me.xIcw_TextBox.Location = New System.Drawing.Point(265, 66)
        Me.xIcw_TextBox.Name = "xIcw_TextBox"
        Me.xIcw_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xIcw_TextBox.TabIndex = 1
        '
        'Icw_TextBox
        '
        Me.Icw_TextBox.Location = New System.Drawing.Point(410, 66)
        Me.Icw_TextBox.Name = "Icw_TextBox"
        Me.Icw_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Icw_TextBox.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Průřez S [mm²]:"
        '
        'xS_TextBox
        '
        Me.xS_TextBox.Location = New System.Drawing.Point(265, 92)
        Me.xS_TextBox.Name = "xS_TextBox"
        Me.xS_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xS_TextBox.TabIndex = 2
        '
        'S_TextBox
        '
        Me.S_TextBox.Location = New System.Drawing.Point(410, 92)
        Me.S_TextBox.Name = "S_TextBox"
        Me.S_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_TextBox.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Šířka v IPE bm [mm]:"
        '
        'xbm_TextBox
        '
        Me.xbm_TextBox.Location = New System.Drawing.Point(265, 118)
        Me.xbm_TextBox.Name = "xbm_TextBox"
        Me.xbm_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xbm_TextBox.TabIndex = 3
        '
        'bm_TextBox
        '
        Me.bm_TextBox.Location = New System.Drawing.Point(410, 118)
        Me.bm_TextBox.Name = "bm_TextBox"
        Me.bm_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.bm_TextBox.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Výška v IPE cm [mm]:"
        '
        'xcm_TextBox
        '
        Me.xcm_TextBox.Location = New System.Drawing.Point(265, 144)
        Me.xcm_TextBox.Name = "xcm_TextBox"
        Me.xcm_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xcm_TextBox.TabIndex = 4
        '
        'cm_TextBox
        '
        Me.cm_TextBox.Location = New System.Drawing.Point(410, 144)
        Me.cm_TextBox.Name = "cm_TextBox"
        Me.cm_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.cm_TextBox.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Vzdálenost vodičů a [mm]:"
        '
        'xa_TextBox
        '
        Me.xa_TextBox.Location = New System.Drawing.Point(265, 170)
        Me.xa_TextBox.Name = "xa_TextBox"
        Me.xa_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xa_TextBox.TabIndex = 5
        '
        'a_TextBox
        '
        Me.a_TextBox.Location = New System.Drawing.Point(410, 170)
        Me.a_TextBox.Name = "a_TextBox"
        Me.a_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.a_TextBox.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Trvání zkratu Tkr [s]:"
        '
        'xTkr_TextBox
        '
        Me.xTkr_TextBox.Location = New System.Drawing.Point(265, 196)
        Me.xTkr_TextBox.Name = "xTkr_TextBox"
        Me.xTkr_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xTkr_TextBox.TabIndex = 6
        '
        'Tkr_TextBox
        '
        Me.Tkr_TextBox.Location = New System.Drawing.Point(410, 196)
        Me.Tkr_TextBox.Name = "Tkr_TextBox"
        Me.Tkr_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tkr_TextBox.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Délka úseku l [mm]:"
        '
        'xl_TextBox
        '
        Me.xl_TextBox.Location = New System.Drawing.Point(265, 222)
        Me.xl_TextBox.Name = "xl_TextBox"
        Me.xl_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xl_TextBox.TabIndex = 7
        '
        'l_TextBox
        '
        Me.l_TextBox.Location = New System.Drawing.Point(410, 222)
        Me.l_TextBox.Name = "l_TextBox"
        Me.l_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.l_TextBox.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 251)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(165, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Počet vodících dílčích celků n:"
        '
        'xn_TextBox
        '
        Me.xn_TextBox.Location = New System.Drawing.Point(265, 248)
        Me.xn_TextBox.Name = "xn_TextBox"
        Me.xn_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xn_TextBox.TabIndex = 8
        '
        'n_ComboBox
        '
        Me.n_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_ComboBox.FormattingEnabled = True
        Me.n_ComboBox.Items.AddRange(New Object() {"1", "2"})
        Me.n_ComboBox.Location = New System.Drawing.Point(410, 248)
        Me.n_ComboBox.Name = "n_ComboBox"
        Me.n_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.n_ComboBox.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Šířka plného vodiče bs [mm]:"
        '
        'xbs_TextBox
        '
        Me.xbs_TextBox.Location = New System.Drawing.Point(265, 274)
        Me.xbs_TextBox.Name = "xbs_TextBox"
        Me.xbs_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xbs_TextBox.TabIndex = 9
        '
        'bs_TextBox
        '
        Me.bs_TextBox.Location = New System.Drawing.Point(410, 274)
        Me.bs_TextBox.Name = "bs_TextBox"
        Me.bs_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.bs_TextBox.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Výška plného vodiče cs [mm]:"
        '
        'xcs_TextBox
        '
        Me.xcs_TextBox.Location = New System.Drawing.Point(265, 300)
        Me.xcs_TextBox.Name = "xcs_TextBox"
        Me.xcs_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xcs_TextBox.TabIndex = 10
        '
        'cs_TextBox
        '
        Me.cs_TextBox.Location = New System.Drawing.Point(410, 300)
        Me.cs_TextBox.Name = "cs_TextBox"
        Me.cs_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.cs_TextBox.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 329)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 13)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Dist. nor. dílčího vodiče z ohybu a1s [mm]:"
        '
        'xa1s_TextBox
        '
        Me.xa1s_TextBox.Location = New System.Drawing.Point(265, 326)
        Me.xa1s_TextBox.Name = "xa1s_TextBox"
        Me.xa1s_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xa1s_TextBox.TabIndex = 11
        '
        'a1s_TextBox
        '
        Me.a1s_TextBox.Location = New System.Drawing.Point(410, 326)
        Me.a1s_TextBox.Name = "a1s_TextBox"
        Me.a1s_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.a1s_TextBox.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 355)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(185, 13)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Vzdálenost od pevného bodu ls [mm]:"
        '
        'xls_TextBox
        '
        Me.xls_TextBox.Location = New System.Drawing.Point(265, 352)
        Me.xls_TextBox.Name = "xls_TextBox"
        Me.xls_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xls_TextBox.TabIndex = 12
        '
        'ls_TextBox
        '
        Me.ls_TextBox.Location = New System.Drawing.Point(410, 352)
        Me.ls_TextBox.Name = "ls_TextBox"
        Me.ls_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ls_TextBox.TabIndex = 29
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 381)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Součinitel β [-]:"
        '
        'xbeta_TextBox
        '
        Me.xbeta_TextBox.Location = New System.Drawing.Point(265, 378)
        Me.xbeta_TextBox.Name = "xbeta_TextBox"
        Me.xbeta_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xbeta_TextBox.TabIndex = 13
        '
        'beta_TextBox
        '
        Me.beta_TextBox.Location = New System.Drawing.Point(410, 378)
        Me.beta_TextBox.Name = "beta_TextBox"
        Me.beta_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.beta_TextBox.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 407)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(235, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Fyzikální charakteristiky materiálu fy [MPa]:"
        '
        'xfy_TextBox
        '
        Me.xfy_TextBox.Location = New System.Drawing.Point(265, 404)
        Me.xfy_TextBox.Name = "xfy_TextBox"
        Me.xfy_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xfy_TextBox.TabIndex = 14
        '
        'fy_TextBox
        '
        Me.fy_TextBox.Location = New System.Drawing.Point(410, 404)
        Me.fy_TextBox.Name = "fy_TextBox"
        Me.fy_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.fy_TextBox.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 433)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(175, 13)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "Redukční pomůcka k výpočtu α [-]:"
        '
        'xalfa_TextBox
        '
        Me.xalfa_TextBox.Location = New System.Drawing.Point(265, 430)
        Me.xalfa_TextBox.Name = "xalfa_TextBox"
        Me.xalfa_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xalfa_TextBox.TabIndex = 15
        '
        'alfa_TextBox
        '
        Me.alfa_TextBox.Location = New System.Drawing.Point(410, 430)
        Me.alfa_TextBox.Name = "alfa_TextBox"
        Me.alfa_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.alfa_TextBox.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 459)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Počáteční teplota θ [°C]:"
        '
        'xtheta_TextBox
        '
        Me.xtheta_TextBox.Location = New System.Drawing.Point(265, 456)
        Me.xtheta_TextBox.Name = "xtheta_TextBox"
        Me.xtheta_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.xtheta_TextBox.TabIndex = 16
        '
        'theta_TextBox
        '
        Me.theta_TextBox.Location = New System.Drawing.Point(410, 456)
        Me.theta_TextBox.Name = "theta_TextBox"
        Me.theta_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.theta_TextBox.TabIndex = 33
        '
        'podminky_Button
        '
        Me.podminky_Button.Location = New System.Drawing.Point(12, 492)
        Me.podminky_Button.Name = "podminky_Button"
        Me.podminky_Button.Size = New System.Drawing.Size(120, 23)
        Me.podminky_Button.TabIndex = 53
        Me.podminky_Button.Text = "Podmínky"
        Me.podminky_Button.UseVisualStyleBackColor = True
        '
        'podminky_CheckBox
        '
        Me.podminky_CheckBox.AutoSize = True
        Me.podminky_CheckBox.Location = New System.Drawing.Point(145, 496)
        Me.podminky_CheckBox.Name = "podminky_CheckBox"
        Me.podminky_CheckBox.Size = New System.Drawing.Size(140, 17)
        Me.podminky_CheckBox.TabIndex = 54
        Me.podminky_CheckBox.Text = "Podmínky jsou splněny"
        Me.podminky_CheckBox.UseVisualStyleBackColor = True
        '
        'vypocitat_Button
        '
        Me.vypocitat_Button.Enabled = False
        Me.vypocitat_Button.Location = New System.Drawing.Point(410, 492)
        Me.vypocitat_Button.Name = "vypocitat_Button"
        Me.vypocitat_Button.Size = New System.Drawing.Size(100, 23)
        Me.vypocitat_Button.TabIndex = 55
        Me.vypocitat_Button.Text = "Vypočítat"
        Me.vypocitat_Button.UseVisualStyleBackColor = True
        '
        'obrazek_Button
        '
        Me.obrazek_Button.Location = New System.Drawing.Point(12, 524)
        Me.obrazek_Button.Name = "obrazek_Button"
        Me.obrazek_Button.Size = New System.Drawing.Size(120, 23)
        Me.obrazek_Button.TabIndex = 56
        Me.obrazek_Button.Text = "Ilustrační schéma"
        Me.obrazek_Button.UseVisualStyleBackColor = True
        '
        'napoveda_Button
        '
        Me.napoveda_Button.Location = New System.Drawing.Point(145, 524)
        Me.napoveda_Button.Name = "napoveda_Button"
        Me.napoveda_Button.Size = New System.Drawing.Size(120, 23)
        Me.napoveda_Button.TabIndex = 57
        Me.napoveda_Button.Text = "Nápověda"
        Me.napoveda_Button.UseVisualStyleBackColor = True
        '
        'vysledek_Label
        '
        Me.vysledek_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vysledek_Label.Location = New System.Drawing.Point(12, 564)
        Me.vysledek_Label.Name = "vysledek_Label"
        Me.vysledek_Label.Size = New System.Drawing.Size(193, 25)
        Me.vysledek_Label.TabIndex = 58
        Me.vysledek_Label.Text = "NEVYHOVUJE ☹"
        Me.vysledek_Label.Visible = False
        '
        'podrobnosti_Label
        '
        Me.podrobnosti_Label.AutoSize = True
        Me.podrobnosti_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.podrobnosti_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.podrobnosti_Label.ForeColor = System.Drawing.Color.Blue
        Me.podrobnosti_Label.Location = New System.Drawing.Point(410, 570)
        Me.podrobnosti_Label.Name = "podrobnosti_Label"
        Me.podrobnosti_Label.Size = New System.Drawing.Size(62, 13)
        Me.podrobnosti_Label.TabIndex = 59
        Me.podrobnosti_Label.Text = "Podrobnosti"
        Me.podrobnosti_Label.Visible = False
        '
        'Hlavni_okno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(530, 604)
        Me.Controls.Add(Me.podrobnosti_Label)
        Me.Controls.Add(Me.vysledek_Label)
        Me.Controls.Add(Me.napoveda_Button)
        Me.Controls.Add(Me.obrazek_Button)
        Me.Controls.Add(Me.vypocitat_Button)
        Me.Controls.Add(Me.podminky_CheckBox)
        Me.Controls.Add(Me.podminky_Button)
        Me.Controls.Add(Me.theta_TextBox)
        Me.Controls.Add(Me.xtheta_TextBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.alfa_TextBox)
        Me.Controls.Add(Me.xalfa_TextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.fy_TextBox)
        Me.Controls.Add(Me.xfy_TextBox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.beta_TextBox)
        Me.Controls.Add(Me.xbeta_TextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ls_TextBox)
        Me.Controls.Add(Me.xls_TextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.a1s_TextBox)
        Me.Controls.Add(Me.xa1s_TextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cs_TextBox)
        Me.Controls.Add(Me.xcs_TextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.bs_TextBox)
        Me.Controls.Add(Me.xbs_TextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.n_ComboBox)
        Me.Controls.Add(Me.xn_TextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.l_TextBox)
        Me.Controls.Add(Me.xl_TextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Tkr_TextBox)
        Me.Controls.Add(Me.xTkr_TextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.a_TextBox)
        Me.Controls.Add(Me.xa_TextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cm_TextBox)
        Me.Controls.Add(Me.xcm_TextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bm_TextBox)
        Me.Controls.Add(Me.xbm_TextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.S_TextBox)
        Me.Controls.Add(Me.xS_TextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Icw_TextBox)
        Me.Controls.Add(Me.xIcw_TextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rozmery_TextBox)
        Me.Controls.Add(Me.xrozmery_TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Hlavni_okno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-VERIFIC - ověření zkratové odolnosti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents xrozmery_TextBox As TextBox
    Friend WithEvents rozmery_TextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents xIcw_TextBox As TextBox
    Friend WithEvents Icw_TextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents xS_TextBox As TextBox
    Friend WithEvents S_TextBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents xbm_TextBox As TextBox
    Friend WithEvents bm_TextBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents xcm_TextBox As TextBox
    Friend WithEvents cm_TextBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents xa_TextBox As TextBox
    Friend WithEvents a_TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents xTkr_TextBox As TextBox
    Friend WithEvents Tkr_TextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents xl_TextBox As TextBox
    Friend WithEvents l_TextBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents xn_TextBox As TextBox
    Friend WithEvents n_ComboBox As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents xbs_TextBox As TextBox
    Friend WithEvents bs_TextBox As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents xcs_TextBox As TextBox
    Friend WithEvents cs_TextBox As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents xa1s_TextBox As TextBox
    Friend WithEvents a1s_TextBox As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents xls_TextBox As TextBox
    Friend WithEvents ls_TextBox As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents xbeta_TextBox As TextBox
    Friend WithEvents beta_TextBox As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents xfy_TextBox As TextBox
    Friend WithEvents fy_TextBox As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents xalfa_TextBox As TextBox
    Friend WithEvents alfa_TextBox As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents xtheta_TextBox As TextBox
    Friend WithEvents theta_TextBox As TextBox
    Friend WithEvents podminky_Button As Button
    Friend WithEvents podminky_CheckBox As CheckBox
    Friend WithEvents vypocitat_Button As Button
    Friend WithEvents obrazek_Button As Button
    Friend WithEvents napoveda_Button As Button
    Friend WithEvents vysledek_Label As Label
    Friend WithEvents podrobnosti_Label As Label
End Class
