''' <summary>
''' Keeps the three exact-frequency modes in step with shared global flags: each CheckedChanged
''' handler copies its button into its flag and sets EXACT_FREQ_INITIATED. The register 12 window is
''' shown only by a click on manual mode and is closed on load or when channel spacing or absolute
''' mode is active. A click on channel spacing also prompts for the step and moves focus to the main
''' interface's step box.
''' </summary>
Public Class Form_Exact_Frequency_Menu
    '--------------------------------------------------------{ @Form_Exact_Frequency_Menu_Load }---------------------------------------------------------
    ' load function 

    '*******************************************************************************************************************************************************

    Private Sub Form_Exact_Frequency_Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting Checked from the flags can raise the CheckedChanged handlers below, which write
        ' the flags back and set EXACT_FREQ_INITIATED.
        RadioButton_Manual_Mode.Checked = Exact_Freq_Manual_Mode
        RadioButton_Ch_Spacing_Mode.Checked = Exact_Freq_Ch_Spacing_Mode
        RadioButton_Abs_Freq_Mode.Checked = Exact_Freq_Abs_Freq_Mode

        'Close form that contains the Register 0ch hex window 
        FormAuxReg0CHex.Close()

    End Sub

    Private Sub RadioButton_Manual_Mode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Manual_Mode.CheckedChanged
        Exact_Freq_Manual_Mode = RadioButton_Manual_Mode.Checked
        EXACT_FREQ_INITIATED = True

        ' The same test runs in all three handlers, because either of the two buttons in a switch
        ' may be the last to update its flag.
        If (Exact_Freq_Manual_Mode = False And Exact_Freq_Ch_Spacing_Mode = True) Or Exact_Freq_Abs_Freq_Mode Then
            FormAuxReg0CHex.Close()
        End If

    End Sub
    Private Sub RadioButton_Ch_Spacing_Mode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Ch_Spacing_Mode.CheckedChanged
        Exact_Freq_Ch_Spacing_Mode = RadioButton_Ch_Spacing_Mode.Checked
        EXACT_FREQ_INITIATED = True

        If (Exact_Freq_Manual_Mode = False And Exact_Freq_Ch_Spacing_Mode = True) Or Exact_Freq_Abs_Freq_Mode Then
            FormAuxReg0CHex.Close()
        End If

    End Sub

    Private Sub RadioButton_Abs_Freq_Mode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Abs_Freq_Mode.CheckedChanged
        Exact_Freq_Abs_Freq_Mode = RadioButton_Abs_Freq_Mode.Checked
        EXACT_FREQ_INITIATED = True

        If (Exact_Freq_Manual_Mode = False And Exact_Freq_Ch_Spacing_Mode = True) Or Exact_Freq_Abs_Freq_Mode Then
            FormAuxReg0CHex.Close()
        End If

        ' Runs on both checking and unchecking absolute mode.
        Frm_BelnoDex_Interface.BringToFront()

    End Sub

    Private Sub RadioButton_Manual_Mode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_Manual_Mode.Click

        ' Click, not CheckedChanged, opens the window, so it reopens even when manual mode is
        ' already selected.
        FormAuxReg0CHex.Show()
        FormAuxReg0CHex.BringToFront()

        'force the focus on the register editing text box
        FormAuxReg0CHex.TextBox_reg12.Focus()
    End Sub

    Private Sub RadioButton_Ch_Spacing_Mode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_Ch_Spacing_Mode.Click

        ' The prompt names the step box by the label that product's interface uses.
        Select Case (CURRENT_CHIP_INFO.PROD_ID)

            Case "TALDAVEX6856LP4LE"
                MsgBox("Please specify the correct Channel Spacing in Freq Step at VCO [MHz]box")
            Case Else
                MsgBox("Please specify the correct Channel Spacing in OUT freq Step [MHz]box")
        End Select

        'force the focus on the channel spacing  text box
        Frm_BelnoDex_Interface.txt_Freq_Step.Focus()

        If (Exact_Freq_Manual_Mode = False And Exact_Freq_Ch_Spacing_Mode = True) Or Exact_Freq_Abs_Freq_Mode Then
            FormAuxReg0CHex.Close()
        End If


    End Sub
End Class
