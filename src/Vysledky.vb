''' <summary>
''' A results form that sets a mark for each pair of values, where a pair is an x-prefixed text box
''' and its unprefixed counterpart. A red "&lt;" means the x value is smaller, and a green "≥" means
''' it is not. On load it sets the marks first, then makes all fourteen boxes read-only, then
''' replaces "NaN" with "-" in the Fs, Sigmasd and Sigmatotd pairs. porovnejvysledky gives the same
''' pass/fail answer as one Boolean. Closing the form hides two labels on Hlavni_okno and unchecks
''' its podminky_CheckBox.
''' </summary>
Public Class vysledky
    Private Sub vyslednateplota_TextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub xSigmatotd_TextBox_TextChanged(sender As Object, e As EventArgs) Handles xSigmatotd_TextBox.TextChanged

    End Sub
    Private Sub vysledky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Všechny textboxy nastaví na ReadOnly

        vypisznamenka()

        vyslednateplota_TextBox.ReadOnly = True
        Fm3_TextBox.ReadOnly = True
        Fs_TextBox.ReadOnly = True
        Sigmamd_TextBox.ReadOnly = True
        Sigmasd_TextBox.ReadOnly = True
        Sigmatotd_TextBox.ReadOnly = True
        Frd_TextBox.ReadOnly = True

        xvyslednateplota_TextBox.ReadOnly = True
        xFm3_TextBox.ReadOnly = True
        xFs_TextBox.ReadOnly = True
        xsigmamd_TextBox.ReadOnly = True
        xSigmasd_TextBox.ReadOnly = True
        xSigmatotd_TextBox.ReadOnly = True
        xFrd_TextBox.ReadOnly = True

        ' doplňkové info: Pokud hodnota NaN tak se zapíše -

        If Sigmasd_TextBox.Text = "NaN" Then
            ' After this replacement, a call to porovnejvysledky or vypisznamenka on these boxes
            ' throws instead of comparing, because "-" is not a number.
            Sigmasd_TextBox.Text = "-"
        End If
        If xSigmasd_TextBox.Text = "NaN" Then
            xSigmasd_TextBox.Text = "-"
        End If
        If Sigmatotd_TextBox.Text = "NaN" Then
            Sigmatotd_TextBox.Text = "-"
        End If
        If xSigmatotd_TextBox.Text = "NaN" Then
            xSigmatotd_TextBox.Text = "-"
        End If
        If Fs_TextBox.Text = "NaN" Then
            Fs_TextBox.Text = "-"
        End If
        If xFs_TextBox.Text = "NaN" Then
            xFs_TextBox.Text = "-"
        End If
    End Sub
    ''' <summary>
    ''' Returns False as soon as any one of five x values is strictly below its counterpart. Equal
    ''' values count as passing: x 85 against 85 gives True, and x 80 against 85 gives False. VB's
    ''' Or does not short-circuit, so all ten boxes are parsed every time. The Fs pair is not
    ''' checked here.
    ''' </summary>
    Function porovnejvysledky() As Boolean
        'Porovnávací funkce- kontroluje výsledné teploty, namáhání hlavních, dílčích, celkové a sílu na podpěry
        'Pokud vše ok vrací TRUE

        If (Convert.ToDouble(xvyslednateplota_TextBox.Text) < Convert.ToDouble(vyslednateplota_TextBox.Text)) Or _
           Convert.ToDouble(xsigmamd_TextBox.Text) < Convert.ToDouble(Sigmamd_TextBox.Text) Or _
           Convert.ToDouble(xSigmasd_TextBox.Text) < Convert.ToDouble(Sigmasd_TextBox.Text) Or _
           Convert.ToDouble(xSigmatotd_TextBox.Text) < Convert.ToDouble(Sigmatotd_TextBox.Text) Or _
           Convert.ToDouble(xFrd_TextBox.Text) < Convert.ToDouble(Frd_TextBox.Text) Then
            Return False
        Else
            Return True
        End If
    End Function
    Sub vypisznamenka()
        If Hlavni_okno.n_ComboBox.SelectedIndex = 0 Or Convert.ToDouble(Hlavni_okno.xn_TextBox.Text) = 1 Then
            ' In this branch only three pairs get marks: temperature, Sigmamd and Frd. The two
            ' Sigma labels that have no meaning here are hidden, not cleared. Nothing in this form
            ' makes them visible again.
            Sigmasd_Label.Visible = False
            Sigmatotd_label.Visible = False

            ' For example, x 70 against 65.2 is not less, so the label shows a green "≥".
            If Convert.ToDouble(xvyslednateplota_TextBox.Text) < Convert.ToDouble(vyslednateplota_TextBox.Text) Then
                vyslednateplota_label.Text = "<"
                vyslednateplota_label.ForeColor = Color.Red
            Else
                vyslednateplota_label.Text = "≥"
                vyslednateplota_label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xsigmamd_TextBox.Text) < Convert.ToDouble(Sigmamd_TextBox.Text) Then
                sigmamd_Label.Text = "<"
                sigmamd_Label.ForeColor = Color.Red
            Else
                sigmamd_Label.Text = "≥"
                sigmamd_Label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xFrd_TextBox.Text) < Convert.ToDouble(Frd_TextBox.Text) Then
                Frd_Label.Text = "<"
                Frd_Label.ForeColor = Color.Red
            Else
                Frd_Label.Text = "≥"
                Frd_Label.ForeColor = Color.Green
            End If
        Else
            ' Same three marks as above, plus the Sigmasd and Sigmatotd pairs. The Fs pair never
            ' gets a mark in either branch.
            If Convert.ToDouble(xvyslednateplota_TextBox.Text) < Convert.ToDouble(vyslednateplota_TextBox.Text) Then
                vyslednateplota_label.Text = "<"
                vyslednateplota_label.ForeColor = Color.Red
            Else
                vyslednateplota_label.Text = "≥"
                vyslednateplota_label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xsigmamd_TextBox.Text) < Convert.ToDouble(Sigmamd_TextBox.Text) Then
                sigmamd_Label.Text = "<"
                sigmamd_Label.ForeColor = Color.Red
            Else
                sigmamd_Label.Text = "≥"
                sigmamd_Label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xSigmasd_TextBox.Text) < Convert.ToDouble(Sigmasd_TextBox.Text) Then
                Sigmasd_Label.Text = "<"
                Sigmasd_Label.ForeColor = Color.Red
            Else
                Sigmasd_Label.Text = "≥"
                Sigmasd_Label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xSigmatotd_TextBox.Text) < Convert.ToDouble(Sigmatotd_TextBox.Text) Then
                Sigmatotd_label.Text = "<"
                Sigmatotd_label.ForeColor = Color.Red
            Else
                Sigmatotd_label.Text = "≥"
                Sigmatotd_label.ForeColor = Color.Green
            End If

            If Convert.ToDouble(xFrd_TextBox.Text) < Convert.ToDouble(Frd_TextBox.Text) Then
                Frd_Label.Text = "<"
                Frd_Label.ForeColor = Color.Red
            Else
                Frd_Label.Text = "≥"
                Frd_Label.ForeColor = Color.Green
            End If
        End If
    End Sub
    Private Sub vysledky_close(sender As Object, e As EventArgs) Handles MyBase.Closed
        'Pokud zavřu tak se vymaže cont kontrol vč Rtudu- aby při novém výpočtu chyběl a musel se vypočítat

        Hlavni_okno.vysledek_Label.Visible = False
        ' Together with the line above, this resets the main window's result display when the form
        ' closes. The main window then no longer shows an outcome from this form.
        Hlavni_okno.podrobnosti_Label.Visible = False
        Hlavni_okno.podminky_CheckBox.Checked = False

    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub
End Class
