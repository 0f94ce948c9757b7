''' <summary>
''' Shows the chip's block diagram, filled from text already on Frm_BelnoDex_Interface and from
''' values read through Mod_REGSET_BELNODEX. Update_Form runs on every Activated event, so the
''' diagram refreshes each time the form regains focus rather than tracking the main form live. The
''' mouse handlers let the form be dragged by its body: mouse down stores the cursor's offset from
''' the form's corner, mouse move keeps that offset while the flag is set, and mouse up clears it.
''' </summary>
Public Class Form_TALDAVEX7xx_Module_Block_Diagram

    'This form has move operations added to it

    Public Sub Update_Form()
        Dim N_INT As Long
        Dim N_FRAC As Long
        Dim R_DIVIDER As Long
        Dim DVAL As Double

        Me.Text = CURRENT_CHIP_INFO.PROD_ID & " Block Diagram"

        txt_diagram_Xtal_Freq.Text = Frm_BelnoDex_Interface.txt_Xtal_Freq.Text

        Mod_REGSET_BELNODEX.Get_Rint(R_DIVIDER)

        txt_diagram_R_Divider.Text = "/" & R_DIVIDER

        Get_Double_From_String(Frm_BelnoDex_Interface.TextBox_VCO_freq_from_REG.Text, DVAL)

        ' DVAL is reused for each of the following frequency fields and shown with up to eight
        ' decimal places.
        txt_diagram_VCO_freq_from_REG.Text = Format(DVAL, "#######.########")

        Get_Double_From_String(Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG.Text, DVAL)


        TextBox_Output_Freq.Text = Format(DVAL, "#######.########")

        Get_Double_From_String(Frm_BelnoDex_Interface.TextBox_synth_freq_from_REG.Text, DVAL)

        TextBox_diagram_synth_freq_from_REG.Text = Format(DVAL, "#######.########")

        Get_Double_From_String(Frm_BelnoDex_Interface.txt_Comparison_Freq.Text, DVAL)

        TextBox_Diagram_Comparison_Freq.Text = Format(DVAL, "#######.########")


        Mod_REGSET_BELNODEX.Get_intg_register(N_INT)

        TextBox_N_Int.Text = N_INT

        Mod_REGSET_BELNODEX.Get_frac_register(N_FRAC)

        ' The fractional register is shown scaled by 2^24; for example, N_FRAC = 8388608 displays
        ' as 0.5.
        TextBox_N_Frac.Text = CDbl(N_FRAC / 2 ^ 24)

    End Sub


    Private Sub Form_TALDAVEX7xx_Module_Block_Diagram_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Update_Form()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True  'Sets drag to true
        ' Both offsets are in screen coordinates, so MouseMove subtracts them from the later
        ' cursor position to keep the grab point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False        'Sets drag to false
    End Sub

End Class
