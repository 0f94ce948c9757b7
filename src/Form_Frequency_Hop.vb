''' <summary>
''' Steps a device between two entered frequencies. Validation handlers keep the text boxes in
''' range, and the Start button toggles a timer and locks the inputs while it runs. Each timer tick
''' computes divider values for the first frequency, writes them to the integer and fractional
''' registers, waits the dwell time, then does the same for the second frequency.
''' </summary>
Public Class Form_Frequency_Hop

    Private Sub Freq1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Freq1.Validating
        Dim value As Double
        e.Cancel = Not GetDouble_from_TxtBox(value, Freq1, 0, 100000, False)
    End Sub


    Private Sub Freq2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Freq2.Validating
        Dim value As Double
        e.Cancel = Not GetDouble_from_TxtBox(value, Freq2, 0, 100000, False)
    End Sub

    Private Sub Dwell_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Dwell.Validating
        Dim value As Double
        ' Dwell is passed to Thread.Sleep as milliseconds, so its lower bound is 1 rather than 0.
        e.Cancel = Not GetDouble_from_TxtBox(value, Dwell, 1, 100000, False)
    End Sub

    Private Sub StartButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        On Error GoTo ErrorControl
        Dim Freq_1 As Double
        Dim Freq_2 As Double

        ' The caption is the only record of whether hopping is running, so changing these strings
        ' would break the toggle.
        If StartButton.Text = "Start" Then
            Dim Freq2_OK As Boolean
            Dim Freq1_OK As Boolean = GetDouble_from_TxtBox(Freq_1, Freq1, 0, 0, False)
            Freq2_OK = GetDouble_from_TxtBox(Freq_2, Freq2, 0, 0, False)
            ' And does not short-circuit, so both boxes are parsed before this check; if either
            ' fails, the timer stays off.
            If Not (Freq1_OK And Freq2_OK) Then Exit Sub

            tmr_freq_hop.Enabled = True
            StartButton.Text = "Running..."
            StartButton.BackColor = Color.LightGreen
            Freq1.Enabled = False
            Freq2.Enabled = False
            ' Inputs are locked while running because the tick handler rereads their text on every
            ' tick.
            Dwell.Enabled = False
        ElseIf StartButton.Text = "Running..." Then
            tmr_freq_hop.Enabled = False
            StartButton.Text = "Start"
            StartButton.BackColor = Color.LightGray
            Freq1.Enabled = True
            Freq2.Enabled = True
            Dwell.Enabled = True
        End If
        Exit Sub

ErrorControl:
        OnErrorEvent()
    End Sub

    Private Sub tmr_freq_hop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_freq_hop.Tick

        ' toggle between the two frequencies on each tick of the timer.

        Dim vco_div, ref_div As Long
        Dim fvco As Double
        Dim Freq_1 As Double
        Dim Freq_2 As Double

        ' Convert the text to double
        Freq_1 = Freq1.Text
        Freq_2 = Freq2.Text

        ' Calculate the new value of the registers
        Calculate_fdiv_idiv(Freq_1, True, vco_div, ref_div, fvco, 0, 0, 0)
        Mod_REGSET_BELNODEX.set_intg_register(ref_div)
        Mod_REGSET_BELNODEX.set_frac_register(vco_div)

        ' Sleep runs on the UI thread, so each tick holds the form for two dwell periods; a dwell
        ' of 500 blocks it for about one second.
        System.Threading.Thread.Sleep(Dwell.Text)

        Calculate_fdiv_idiv(Freq_2, True, vco_div, ref_div, fvco, 0, 0, 0)
        Mod_REGSET_BELNODEX.set_intg_register(ref_div)
        Mod_REGSET_BELNODEX.set_frac_register(vco_div)

        System.Threading.Thread.Sleep(Dwell.Text)

    End Sub

End Class
