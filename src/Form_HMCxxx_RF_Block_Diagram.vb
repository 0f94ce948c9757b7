Option Strict Off
Option Explicit On

Public Class Form_HMCxxx_RF_Block_Diagram

    Public Sub Update_Form()

        Dim frac_register As Long
        Dim intg_register As Long
        Dim Rint As Long

        Dim Freq_from_REG As Double


        Me.Text = CURRENT_CHIP_INFO.PROD_ID & " Block Diagram"

        Me.txt_diagram_Xtal_Freq.Text = My.Forms.Frm_BelnoDex_Interface.txt_Xtal_Freq.Text

        Call Mod_REGSET_BELNODEX.get_Rint(Rint)
        Me.txt_diagram_R_Divider.Text = "/" & Rint

        Call Get_Double_From_String(My.Forms.Frm_BelnoDex_Interface.TextBox_VCO_freq_from_REG.Text, Freq_from_REG, 0, 0)
        ' Freq_from_REG is reused for all three frequencies, so each format must follow its own
        ' parse. The format keeps up to eight decimals without trailing zeros (100.25 shows as
        ' "100.25"), and values below 1 lose the leading zero (0.5 shows as ".5").
        Me.txt_diagram_VCO_freq_from_REG.Text = Format(Freq_from_REG, "#######.########")
        Call Get_Double_From_String(My.Forms.Frm_BelnoDex_Interface.txt_Comparison_Freq.Text, Freq_from_REG, 0, 0)
        Me.TextBox_Diagram_Comparison_Freq.Text = Format(Freq_from_REG, "#######.########")
        Call Get_Double_From_String(My.Forms.Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG.Text, Freq_from_REG, 0, 0)
        Me.TextBox_diagram_OUT_freq_from_REG.Text = Format(Freq_from_REG, "#######.########")

        Call Mod_REGSET_BELNODEX.get_intg_register(intg_register)
        Me.TextBox_N_Int.Text = intg_register

        Call Mod_REGSET_BELNODEX.get_frac_register(frac_register)
        ' The fractional register counts in units of 2^24, so this shows the fraction as a
        ' decimal, e.g. 8388608 / 16777216 = 0.5.
        Me.TextBox_N_Frac.Text = frac_register / (2 ^ 24)

        TextBox_Mode.Text = My.Forms.Frm_BelnoDex_Interface.TextBox_VCO_Mode.Text



    End Sub

    ''' <summary>
    ''' Refreshing on every activation makes the diagram pick up changes made in the main window
    ''' while this one was in the background.
    ''' </summary>
    Private Sub Form_HMCxxx_RF_Block_Diagram_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Update_Form()
    End Sub

    Dim drag As Boolean 'Determine when we are allowed to move the window.
    Dim mousex As Integer 'Stores the X-Position of the Mouse inside the window.
    Dim mousey As Integer 'Stores the Y-Position of the Mouse inside the window.

    Private Sub Form1_MouseDown(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        drag = True 'Sets drag var to True.
        ' Keeping the grab offset stops the window from jumping its corner to the cursor when
        ' dragging starts.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left 'Sets mousex to the current position of the mouse minus the cordinates of the left-border of the window.
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top 'Sets mousey to the current position of the mouse minus the cordinates of the top-border of the window.

    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If drag Then 'If drag var is set to True.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey 'Sets the position of the window determined by the position of the mousepointer and the variable mousey.
            Me.Left = Windows.Forms.Cursor.Position.X - mousex 'Sets the position of the window determined by the position of the mousepointer and the variable mousex.
        End If

    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        drag = False 'Sets drag var to False.

    End Sub

End Class
