''' <summary>
''' Main input window: it builds one Struktura for the tested structure from the x-prefixed boxes
''' and one for the verified structure from the other boxes. Their computed results go into the
''' default vysledky window, whose porovnejvysledky then decides the verdict shown in both windows.
''' Compute is enabled only while the conditions box is ticked. The details link appears only after
''' a computation, and the remaining buttons just show other default-instance windows.
''' </summary>
Public Class Hlavni_okno

    Private Sub podminky_Button_Click(sender As Object, e As EventArgs) Handles podminky_Button.Click
        Podminky.Show()
    End Sub

    Private Sub podminky_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles podminky_CheckBox.CheckedChanged
        'Výpočet lze spustit jen při potvrzených podmínkách
        vypocitat_Button.Enabled = podminky_CheckBox.Checked
    End Sub

    Private Sub vypocitat_Button_Click(sender As Object, e As EventArgs) Handles vypocitat_Button.Click
        ' The text values are passed straight to the Struktura constructor and are converted at
        ' this call. The verified structure takes its conductor count n from a combo box; the
        ' tested one takes it from a text box.
        Dim nazkousena As New Struktura(xrozmery_TextBox.Text, xIcw_TextBox.Text, xS_TextBox.Text, xbm_TextBox.Text, xcm_TextBox.Text, xa_TextBox.Text, xTkr_TextBox.Text, xl_TextBox.Text, xn_TextBox.Text, xbs_TextBox.Text, xcs_TextBox.Text, xa1s_TextBox.Text, xls_TextBox.Text, xbeta_TextBox.Text, xfy_TextBox.Text, xalfa_TextBox.Text)
        Dim overovana As New Struktura(rozmery_TextBox.Text, Icw_TextBox.Text, S_TextBox.Text, bm_TextBox.Text, cm_TextBox.Text, a_TextBox.Text, Tkr_TextBox.Text, l_TextBox.Text, n_ComboBox.Text, bs_TextBox.Text, cs_TextBox.Text, a1s_TextBox.Text, ls_TextBox.Text, beta_TextBox.Text, fy_TextBox.Text, alfa_TextBox.Text)

        ' Both calls fill the same default vysledky instance, the tested structure into its
        ' x-prefixed boxes, so the comparison below sees both sets. The theta text is converted to
        ' Double at the call.
        vypis(nazkousena, xtheta_TextBox.Text, vysledky.xvyslednateplota_TextBox, vysledky.xFm3_TextBox, vysledky.xFs_TextBox, vysledky.xsigmamd_TextBox, vysledky.xSigmasd_TextBox, vysledky.xSigmatotd_TextBox, vysledky.xFrd_TextBox)
        vypis(overovana, theta_TextBox.Text, vysledky.vyslednateplota_TextBox, vysledky.Fm3_TextBox, vysledky.Fs_TextBox, vysledky.Sigmamd_TextBox, vysledky.Sigmasd_TextBox, vysledky.Sigmatotd_TextBox, vysledky.Frd_TextBox)

        'Porovnává se dřív, než se okno výsledků zobrazí: jeho Load přepíše NaN na "-"
        If vysledky.porovnejvysledky() Then
            vysledek_Label.Text = "VYHOVUJE ☺"
            vysledek_Label.ForeColor = Color.Green
        Else
            vysledek_Label.Text = "NEVYHOVUJE ☹"
            vysledek_Label.ForeColor = Color.Red
        End If
        vysledky.vysledek_Label.Text = vysledek_Label.Text
        vysledky.vysledek_Label.ForeColor = vysledek_Label.ForeColor

        ' These labels are shown only here, so the details link becomes clickable only after a
        ' computation has filled the results.
        vysledek_Label.Visible = True
        podrobnosti_Label.Visible = True
    End Sub

    ''' <summary>
    ''' Writes the results of one structure: temperature in °C, forces in kN, stresses in MPa,
    ''' each rounded to two places.
    ''' </summary>
    Private Sub vypis(struktura As Struktura, theta As Double, teplota As TextBox, Fm3 As TextBox, Fs As TextBox, sigmamd As TextBox, sigmasd As TextBox, sigmatotd As TextBox, Frd As TextBox)
        ' Math.Round with two digits rounds a midpoint to even, so 0.125 becomes 0.12. The Double
        ' is then turned into text using the current culture.
        teplota.Text = Math.Round(struktura.SpoctiOtepleni(theta), 2)
        ' Dividing by 1000 turns N into kN, so 12345.6 N is shown as 12.35.
        Fm3.Text = Math.Round(struktura.SpoctiFm3() / 1000, 2)
        Fs.Text = Math.Round(struktura.SpoctiFs() / 1000, 2)
        ' 10 ^ 6 is a Double power that turns Pa into MPa, so 2.5e7 Pa is shown as 25.
        sigmamd.Text = Math.Round(struktura.Spoctisigmamd() / 10 ^ 6, 2)
        sigmasd.Text = Math.Round(struktura.Spoctisigmasd() / 10 ^ 6, 2)
        sigmatotd.Text = Math.Round(struktura.Spoctisigmatotd() / 10 ^ 6, 2)
        Frd.Text = Math.Round(struktura.SpoctiFrd() / 1000, 2)
    End Sub

    Private Sub podrobnosti_Label_Click(sender As Object, e As EventArgs) Handles podrobnosti_Label.Click
        ' This shows the same default instance that vypis filled.
        vysledky.Show()
    End Sub

    Private Sub obrazek_Button_Click(sender As Object, e As EventArgs) Handles obrazek_Button.Click
        Obrazek.Show()
    End Sub

    Private Sub napoveda_Button_Click(sender As Object, e As EventArgs) Handles napoveda_Button.Click
        napoveda_obrazek.Show()
    End Sub
End Class
