<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vysledky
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vysledky))
        Me.xFm3_TextBox = New System.Windows.Forms.TextBox()
        Me.xvyslednateplota_TextBox = New System.Windows.Forms.TextBox()
        Me.xFs_TextBox = New System.Windows.Forms.TextBox()
        Me.xsigmamd_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.xSigmatotd_TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.xSigmasd_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xFrd_TextBox = New System.Windows.Forms.TextBox()
        Me.Frd_TextBox = New System.Windows.Forms.TextBox()
        Me.Sigmasd_TextBox = New System.Windows.Forms.TextBox()
        Me.Sigmatotd_TextBox = New System.Windows.Forms.TextBox()
        Me.Sigmamd_TextBox = New System.Windows.Forms.TextBox()
        Me.Fs_TextBox = New System.Windows.Forms.TextBox()
        Me.vyslednateplota_TextBox = New System.Windows.Forms.TextBox()
        Me.Fm3_TextBox = New System.Windows.Forms.TextBox()
        Me.vyslednateplota_label = New System.Windows.Forms.Label()
        Me.sigmamd_Label = New System.Windows.Forms.Label()
        Me.Sigmasd_Label = New System.Windows.Forms.Label()
        Me.Sigmatotd_label = New System.Windows.Forms.Label()
        Me.Frd_Label = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.vysledek_Label = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'xFm3_TextBox
        '
        Me.xFm3_TextBox.Location = New System.Drawing.Point(222, 28)
        Me.xFm3_TextBox.Name = "xFm3_TextBox"
        Me.xFm3_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xFm3_TextBox.TabIndex = 41
        '
        'xvyslednateplota_TextBox
        '
        Me.xvyslednateplota_TextBox.Location = New System.Drawing.Point(223, 29)
        Me.xvyslednateplota_TextBox.Name = "xvyslednateplota_TextBox"
        Me.xvyslednateplota_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xvyslednateplota_TextBox.TabIndex = 42
        '
        'xFs_TextBox
        '
        Me.xFs_TextBox.Location = New System.Drawing.Point(222, 59)
        Me.xFs_TextBox.Name = "xFs_TextBox"
        Me.xFs_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xFs_TextBox.TabIndex = 43
        '
        'xsigmamd_TextBox
        '
        Me.xsigmamd_TextBox.Location = New System.Drawing.Point(223, 58)
        Me.xsigmamd_TextBox.Name = "xsigmamd_TextBox"
        Me.xsigmamd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xsigmamd_TextBox.TabIndex = 44
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Vysledná teplota vodičů (Tk):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Síla na hlavní vodiče (Fm3):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Síla na dílčí vodiče (Fs):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Namáhání hlavních vodičů (σ m,d):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Celkové namáhání (σ tot,d):"
        '
        'xSigmatotd_TextBox
        '
        Me.xSigmatotd_TextBox.Location = New System.Drawing.Point(223, 115)
        Me.xSigmatotd_TextBox.Name = "xSigmatotd_TextBox"
        Me.xSigmatotd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xSigmatotd_TextBox.TabIndex = 49
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 13)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Namáhání dílčích vodičů (σ s,d):"
        '
        'xSigmasd_TextBox
        '
        Me.xSigmasd_TextBox.Location = New System.Drawing.Point(223, 86)
        Me.xSigmasd_TextBox.Name = "xSigmasd_TextBox"
        Me.xSigmasd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xSigmasd_TextBox.TabIndex = 51
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Síla na podpěry (Frd:)"
        '
        'xFrd_TextBox
        '
        Me.xFrd_TextBox.Location = New System.Drawing.Point(223, 145)
        Me.xFrd_TextBox.Name = "xFrd_TextBox"
        Me.xFrd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.xFrd_TextBox.TabIndex = 53
        '
        'Frd_TextBox
        '
        Me.Frd_TextBox.Location = New System.Drawing.Point(428, 145)
        Me.Frd_TextBox.Name = "Frd_TextBox"
        Me.Frd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Frd_TextBox.TabIndex = 61
        '
        'Sigmasd_TextBox
        '
        Me.Sigmasd_TextBox.Location = New System.Drawing.Point(428, 86)
        Me.Sigmasd_TextBox.Name = "Sigmasd_TextBox"
        Me.Sigmasd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Sigmasd_TextBox.TabIndex = 60
        '
        'Sigmatotd_TextBox
        '
        Me.Sigmatotd_TextBox.Location = New System.Drawing.Point(428, 115)
        Me.Sigmatotd_TextBox.Name = "Sigmatotd_TextBox"
        Me.Sigmatotd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Sigmatotd_TextBox.TabIndex = 59
        '
        'Sigmamd_TextBox
        '
        Me.Sigmamd_TextBox.Location = New System.Drawing.Point(428, 58)
        Me.Sigmamd_TextBox.Name = "Sigmamd_TextBox"
        Me.Sigmamd_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Sigmamd_TextBox.TabIndex = 58
        '
        'Fs_TextBox
        '
        Me.Fs_TextBox.Location = New System.Drawing.Point(427, 59)
        Me.Fs_TextBox.Name = "Fs_TextBox"
        Me.Fs_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Fs_TextBox.TabIndex = 57
        '
        'vyslednateplota_TextBox
        '
        Me.vyslednateplota_TextBox.Location = New System.Drawing.Point(428, 29)
        Me.vyslednateplota_TextBox.Name = "vyslednateplota_TextBox"
        Me.vyslednateplota_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.vyslednateplota_TextBox.TabIndex = 56
        '
        'Fm3_TextBox
        '
        Me.Fm3_TextBox.Location = New System.Drawing.Point(427, 28)
        Me.Fm3_TextBox.Name = "Fm3_TextBox"
        Me.Fm3_TextBox.Size = New System.Drawing.Size(56, 20)
        Me.Fm3_TextBox.TabIndex = 55
        '
        'vyslednateplota_label
        '
        Me.vyslednateplota_label.AutoSize = True
        Me.vyslednateplota_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!)
        Me.vyslednateplota_label.Location = New System.Drawing.Point(354, 25)
        Me.vyslednateplota_label.Name = "vyslednateplota_label"
        Me.vyslednateplota_label.Size = New System.Drawing.Size(25, 26)
        Me.vyslednateplota_label.TabIndex = 62
        Me.vyslednateplota_label.Text = "≥"
        '
        'sigmamd_Label
        '
        Me.sigmamd_Label.AutoSize = True
        Me.sigmamd_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!)
        Me.sigmamd_Label.Location = New System.Drawing.Point(354, 54)
        Me.sigmamd_Label.Name = "sigmamd_Label"
        Me.sigmamd_Label.Size = New System.Drawing.Size(25, 26)
        Me.sigmamd_Label.TabIndex = 63
        Me.sigmamd_Label.Text = "≥"
        '
        'Sigmasd_Label
        '
        Me.Sigmasd_Label.AutoSize = True
        Me.Sigmasd_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!)
        Me.Sigmasd_Label.Location = New System.Drawing.Point(354, 82)
        Me.Sigmasd_Label.Name = "Sigmasd_Label"
        Me.Sigmasd_Label.Size = New System.Drawing.Size(25, 26)
        Me.Sigmasd_Label.TabIndex = 64
        Me.Sigmasd_Label.Text = "≥"
        '
        'Sigmatotd_label
        '
        Me.Sigmatotd_label.AutoSize = True
        Me.Sigmatotd_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!)
        Me.Sigmatotd_label.Location = New System.Drawing.Point(354, 111)
        Me.Sigmatotd_label.Name = "Sigmatotd_label"
        Me.Sigmatotd_label.Size = New System.Drawing.Size(25, 26)
        Me.Sigmatotd_label.TabIndex = 65
        Me.Sigmatotd_label.Text = "≥"
        '
        'Frd_Label
        '
        Me.Frd_Label.AutoSize = True
        Me.Frd_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!)
        Me.Frd_Label.Location = New System.Drawing.Point(354, 141)
        Me.Frd_Label.Name = "Frd_Label"
        Me.Frd_Label.Size = New System.Drawing.Size(25, 26)
        Me.Frd_Label.TabIndex = 66
        Me.Frd_Label.Text = "≥"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(161, 21)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(135, 13)
        Me.Label58.TabIndex = 93
        Me.Label58.Text = "Nazkoušená struktura:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.Location = New System.Drawing.Point(373, 21)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 13)
        Me.Label57.TabIndex = 92
        Me.Label57.Text = "Ověřovaná struktura:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(286, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "°C"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(285, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "kN"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(285, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 96
        Me.Label10.Text = "kN"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(286, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "MPa"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(286, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "MPa"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(286, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 99
        Me.Label13.Text = "MPa"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(286, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 13)
        Me.Label14.TabIndex = 100
        Me.Label14.Text = "kN"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(491, 148)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 13)
        Me.Label15.TabIndex = 107
        Me.Label15.Text = "kN"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(491, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "MPa"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(491, 89)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 105
        Me.Label17.Text = "MPa"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(491, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "MPa"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(490, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "kN"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(490, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "kN"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(491, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 13)
        Me.Label21.TabIndex = 101
        Me.Label21.Text = "°C"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Frd_Label)
        Me.GroupBox1.Controls.Add(Me.Sigmatotd_label)
        Me.GroupBox1.Controls.Add(Me.Sigmasd_Label)
        Me.GroupBox1.Controls.Add(Me.sigmamd_Label)
        Me.GroupBox1.Controls.Add(Me.vyslednateplota_label)
        Me.GroupBox1.Controls.Add(Me.Frd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Sigmasd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Sigmatotd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Sigmamd_TextBox)
        Me.GroupBox1.Controls.Add(Me.vyslednateplota_TextBox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.xFrd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.xSigmasd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.xSigmatotd_TextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.xsigmamd_TextBox)
        Me.GroupBox1.Controls.Add(Me.xvyslednateplota_TextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(530, 182)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rozhodující faktory:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Fs_TextBox)
        Me.GroupBox2.Controls.Add(Me.Fm3_TextBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.xFs_TextBox)
        Me.GroupBox2.Controls.Add(Me.xFm3_TextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 239)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(530, 95)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Doplňkové informace:"
        '
        'vysledek_Label
        '
        Me.vysledek_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vysledek_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.vysledek_Label.Location = New System.Drawing.Point(21, 371)
        Me.vysledek_Label.Name = "vysledek_Label"
        Me.vysledek_Label.Size = New System.Drawing.Size(193, 25)
        Me.vysledek_Label.TabIndex = 110
        Me.vysledek_Label.Text = "NEVYHOVUJE ☹"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Location = New System.Drawing.Point(17, 347)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(204, 66)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Výsledné hodnocení:"
        '
        'vysledky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(563, 419)
        Me.Controls.Add(Me.vysledek_Label)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(579, 458)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(579, 458)
        Me.Name = "vysledky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-VERIFIC - výsledky"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents xFm3_TextBox As TextBox
    Friend WithEvents xvyslednateplota_TextBox As TextBox
    Friend WithEvents xFs_TextBox As TextBox
    Friend WithEvents xsigmamd_TextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents xSigmatotd_TextBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents xSigmasd_TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents xFrd_TextBox As TextBox
    Friend WithEvents Frd_TextBox As TextBox
    Friend WithEvents Sigmasd_TextBox As TextBox
    Friend WithEvents Sigmatotd_TextBox As TextBox
    Friend WithEvents Sigmamd_TextBox As TextBox
    Friend WithEvents Fs_TextBox As TextBox
    Friend WithEvents vyslednateplota_TextBox As TextBox
    Friend WithEvents Fm3_TextBox As TextBox
    Friend WithEvents vyslednateplota_label As Label
    Friend WithEvents sigmamd_Label As Label
    Friend WithEvents Sigmasd_Label As Label
    Friend WithEvents Sigmatotd_label As Label
    Friend WithEvents Frd_Label As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents vysledek_Label As Label
    Friend WithEvents GroupBox3 As GroupBox
End Class
