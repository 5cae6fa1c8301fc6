''' <summary>
''' Drives the main window as the program's default instance, so Obrazek and Vysledky read the same
''' window. The tests of this class run one after another, each on one thread.
''' </summary>
Public Class HlavniOknoTests

    ''' <summary>
    ''' Control names without their prefix, in the same order as the value arrays below. The last
    ''' one, theta, is read only by the form and is not passed to Struktura.
    ''' </summary>
    Private Shared ReadOnly parametry As String() = {"rozmery", "Icw", "S", "bm", "cm", "a", "Tkr", "l", "n", "bs", "cs", "a1s", "ls", "beta", "fy", "alfa", "theta"}
    Private Shared ReadOnly nazkousena As String() = {"A", "50", "1000", "20", "100", "150", "1", "500", "2", "10", "100", "20", "200", "1", "200", "1", "20"}
    ''' <summary>
    ''' This matches the tested structure except for its name and an Icw of 40 instead of 50, so the
    ''' verified structure carries less load and should pass.
    ''' </summary>
    Private Shared ReadOnly overovana As String() = {"B", "40", "1000", "20", "100", "150", "1", "500", "2", "10", "100", "20", "200", "1", "200", "1", "20"}
    ''' <summary>
    ''' A single conductor, with the sub-conductor dimensions bs, cs, a1s and ls all set to zero.
    ''' </summary>
    Private Shared ReadOnly jeden_vodic As String() = {"B", "40", "1000", "20", "100", "150", "1", "500", "1", "0", "0", "0", "0", "1", "200", "1", "20"}

    Private Shared Function otevri(overovane As String()) As Hlavni_okno
        Dim okno As Hlavni_okno = WindowsApp1.My.MyProject.Forms.Hlavni_okno
        okno.Show()
        vypln(okno, "x", nazkousena)
        vypln(okno, "", overovane)
        Return okno
    End Function

    Private Shared Sub vypln(okno As Hlavni_okno, predpona As String, hodnoty As String())
        For i = 0 To parametry.Length - 1
            ' For the verified structure n is a combo box, so it is set through SelectedItem. The
            ' tested structure's xn is an ordinary text box.
            If predpona & parametry(i) = "n" Then
                okno.n_ComboBox.SelectedItem = hodnoty(i)
            Else
                ' Controls(name) searches only the form's direct children, so each of these boxes
                ' must sit directly on the form.
                okno.Controls(predpona & parametry(i) & "_TextBox").Text = hodnoty(i)
            End If
        Next
    End Sub

    Private Shared Function vypocitej(okno As Hlavni_okno) As vysledky
        ' Ticking the box enables the button through its CheckedChanged handler. This must come
        ' first, because PerformClick does nothing on a disabled button.
        okno.podminky_CheckBox.Checked = True
        okno.vypocitat_Button.PerformClick()
        ' Label has no PerformClick, so the protected Control.OnClick is invoked through
        ' reflection to raise Click, which shows the results window.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(okno.podrobnosti_Label, {EventArgs.Empty})
        Return WindowsApp1.My.MyProject.Forms.vysledky
    End Function

    Private Shared Sub zavri()
        ' ToArray takes a snapshot because closing a form removes it from OpenForms during the
        ' loop. The reversed order closes the most recently listed windows first.
        For Each okno As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            okno.Close()
        Next
    End Sub

    <Fact>
    Public Sub Vypocet_porovna_obe_struktury()
        Try
            Dim okno = otevri(overovana)
            Dim okno_vysledku = vypocitej(okno)

            Assert.Equal("VYHOVUJE ☺", okno.vysledek_Label.Text)
            Assert.Equal("VYHOVUJE ☺", okno_vysledku.vysledek_Label.Text)
            Assert.True(okno.podrobnosti_Label.Visible)
            For Each znamenko In {okno_vysledku.vyslednateplota_label, okno_vysledku.sigmamd_Label, okno_vysledku.Sigmasd_Label, okno_vysledku.Sigmatotd_label, okno_vysledku.Frd_Label}
                Assert.Equal("≥", znamenko.Text)
            Next
            ' 40 kA na 1000 mm² po 1 s: exponent = (4e7)² · 0.0039 / (56e6 · 390 · 8900) = 0.03210,
            ' (e^exponent - 1) / 0.0039 + 20 = 28.37 °C
            Assert.Equal(28.37, CDbl(okno_vysledku.vyslednateplota_TextBox.Text))

            ' The results window is closed before recomputing so that the next click shows a new
            ' one.
            okno_vysledku.Close()
            ' Only the verified structure's starting temperature rises, from 20 to 100 °C, so its
            ' final temperature now exceeds the tested structure's 33.2 °C. Frd does not depend on
            ' theta, so its sign stays ≥.
            okno.theta_TextBox.Text = "100"
            okno_vysledku = vypocitej(okno)
            Assert.Equal("NEVYHOVUJE ☹", okno.vysledek_Label.Text)
            Assert.Equal("<", okno_vysledku.vyslednateplota_label.Text)
            Assert.Equal("≥", okno_vysledku.Frd_Label.Text)
        Finally
            zavri()
        End Try
    End Sub

    <Fact>
    Public Sub Jeden_dilci_vodic_nema_namahani_dilcich_vodicu()
        Try
            Dim okno = otevri(jeden_vodic)
            Dim okno_vysledku = vypocitej(okno)

            ' Item "1" is the first entry of the combo box.
            Assert.Equal(0, okno.n_ComboBox.SelectedIndex)
            For Each hodnota In {okno_vysledku.Fs_TextBox, okno_vysledku.Sigmasd_TextBox, okno_vysledku.Sigmatotd_TextBox}
                Assert.Equal("-", hodnota.Text)
            Next
            Assert.False(okno_vysledku.Sigmasd_Label.Visible)
            Assert.False(okno_vysledku.Sigmatotd_label.Visible)
            Assert.Equal("VYHOVUJE ☺", okno.vysledek_Label.Text)
        Finally
            zavri()
        End Try
    End Sub

    <Fact>
    Public Sub Zavreni_vysledku_vyzaduje_novy_vypocet()
        Try
            Dim okno = otevri(overovana)
            Assert.False(okno.vypocitat_Button.Enabled)
            Dim prvni = vypocitej(okno)
            Dim Fm3 = prvni.Fm3_TextBox.Text

            ' Closing the results window is expected to reset the main window: the verdict and
            ' link are hidden, the box is unticked and the button is disabled.
            prvni.Close()
            Assert.False(okno.vysledek_Label.Visible)
            Assert.False(okno.podrobnosti_Label.Visible)
            Assert.False(okno.podminky_CheckBox.Checked)
            Assert.False(okno.vypocitat_Button.Enabled)

            okno.Icw_TextBox.Text = "45"
            Dim druhe = vypocitej(okno)
            ' A closed default form is disposed, so My.Forms supplies a new instance on the next
            ' access.
            Assert.NotSame(prvni, druhe)
            Assert.True(druhe.Visible)
            ' Fm3 scales with the square of Icw, as doubling Icw quadruples it, so moving from 40
            ' to 45 must change the shown value.
            Assert.NotEqual(Fm3, druhe.Fm3_TextBox.Text)
        Finally
            zavri()
        End Try
    End Sub

    <Fact>
    Public Sub Podminky_schema_a_napoveda_se_otevrou()
        Try
            Dim okno = otevri(overovana)
            okno.podminky_Button.PerformClick()
            Assert.True(WindowsApp1.My.MyProject.Forms.Podminky.Visible)
            Assert.Contains("zkouškou", WindowsApp1.My.MyProject.Forms.Podminky.Label6.Text)

            ' The diagram follows the tested structure's n text, and values 1 and 2 give images of
            ' different sizes.
            okno.xn_TextBox.Text = "1"
            okno.obrazek_Button.PerformClick()
            Assert.Equal(New Size(160, 120), WindowsApp1.My.MyProject.Forms.Obrazek.ObrazekVelky_PictureBox.Image.Size)
            ' The diagram window is closed first, so the next click opens a new default instance.
            WindowsApp1.My.MyProject.Forms.Obrazek.Close()
            okno.xn_TextBox.Text = "2"
            okno.obrazek_Button.PerformClick()
            Assert.Equal(New Size(200, 100), WindowsApp1.My.MyProject.Forms.Obrazek.ObrazekVelky_PictureBox.Image.Size)

            okno.napoveda_Button.PerformClick()
            Assert.Equal(New Size(240, 150), WindowsApp1.My.MyProject.Forms.napoveda_obrazek.obrazek_PictureBox.Image.Size)
        Finally
            zavri()
        End Try
    End Sub
End Class
