''' <summary>
''' Shows a read-only block diagram of the synthesizer, filled from the main interface form's text
''' boxes and from register values read through Mod_REGSET_BELNODEX. Update_Form copies those values
''' into the diagram fields and runs each time the form is activated, so it follows later edits on
''' the main form. The three mouse handlers share the drag flag and the stored offsets so the user
''' can move the window by dragging anywhere on it.
''' </summary>
Public Class Form_TALDAVEX_Wide_Band
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Public Sub Update_Form()
        Me.Text = CURRENT_CHIP_INFO.PROD_ID + " Block Diagram"
        txt_diagram_Xtal_Freq.Text = (Frm_BelnoDex_Interface.txt_Xtal_Freq.Text)

        Dim dummy_string1 As String
        Dim dummy_double As Double
        Dim dummy_64 As Long
        Dim intg_value As Long
        Dim frac_value As Long



        Call Mod_REGSET_BELNODEX.get_Rint(dummy_64)
        txt_diagram_R_Divider.Text = "/" & dummy_64
        'frame intr frequencies

        dummy_string1 = (Frm_BelnoDex_Interface.TextBox_VCO_freq_from_REG).Text
        ' Each frequency string goes through Get_Double_From_String, is written back to its source
        ' box, and is then shown here with at most eight decimal places.
        Call Get_Double_From_String(dummy_string1, dummy_double, 0, 0)
        Frm_BelnoDex_Interface.TextBox_VCO_freq_from_REG.Text = (dummy_string1)
        dummy_string1 = Format(dummy_double, "#######.########")
        txt_diagram_VCO_freq_from_REG.Text = dummy_string1

        dummy_string1 = (Frm_BelnoDex_Interface.txt_Comparison_Freq).Text
        Call Get_Double_From_String(dummy_string1, dummy_double, 0, 0)
        Frm_BelnoDex_Interface.txt_Comparison_Freq.Text = (dummy_string1)
        dummy_string1 = Format(dummy_double, "#######.########")
        TextBox_Diagram_Comparison_Freq.Text = dummy_string1

        dummy_string1 = (Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG).Text
        Call Get_Double_From_String(dummy_string1, dummy_double, 0, 0)
        Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG.Text = (dummy_string1)
        dummy_string1 = Format(dummy_double, "#######.########")
        TextBox_diagram_OUT_freq_from_REG.Text = dummy_string1
        Call Mod_REGSET_BELNODEX.get_intg_register(intg_value)
        TextBox_N_Int.Text = intg_value
        Call Mod_REGSET_BELNODEX.get_frac_register(frac_value)
        ' The fractional register is divided by 2^24 to give a fraction of one. For example, a
        ' register value of 8388608 is shown as 0.5.
        TextBox_N_Frac.Text = frac_value / (2 ^ 24)
        TextBox_Mode.Text = "/ " + Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text
        TextBox_buffer.Text = Frm_BelnoDex_Interface.ComboBox_rf_pow_boos.Text

    End Sub
    Private Sub Form_TALDAVEX_Wide_Band_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Call Update_Form()
    End Sub
    Private Sub Form1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's top-left corner, so the form keeps that
        ' offset while it moves and does not jump to the cursor.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Form1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' The form moves only between MouseDown and MouseUp.
        If drag Then
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Form1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub
End Class
