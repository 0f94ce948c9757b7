''' <summary>
''' Shows a block-diagram window that mirrors values from the main interface form and the register
''' helpers: crystal frequency, R divider, output and comparison frequencies, and the integer and
''' fractional parts of N. Each time the window is activated it rebuilds the diagram and refreshes
''' every field, and the mouse handlers let the window be dragged by its client area.
''' </summary>
Public Class Form_TALDAVEX702_no_ext_prescaler_block_diagram

#Region "Overrides and functions that alter the movable features of the form."
    ''' <summary>
    ''' True only between MouseDown and MouseUp, so MouseMove repositions the form only while a
    ''' button is held.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
#End Region

    Public Sub Update_Form()

        Dim div As Double

        Me.Text = CURRENT_CHIP_INFO.PROD_ID & " Block Diagram"
        txt_diagram_Xtal_Freq.Text = Frm_BelnoDex_Interface.txt_Xtal_Freq.Text

        Dim Rint As Long
        Dim intg As Long
        Dim frac As Long

        Mod_REGSET_BELNODEX.get_Rint(Rint)
        txt_diagram_R_Divider.Text = "/" & Rint

        String_Utils.Get_Double_From_String(Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG.Text, div, 0, 0)
        ' Reformats the parsed value with up to eight decimals, dropping any trailing zeros.
        TextBox_diagram_OUT_freq_from_REG.Text = Format(div, "#######.########")
        String_Utils.Get_Double_From_String(Frm_BelnoDex_Interface.txt_Comparison_Freq.Text, div, 0, 0)
        TextBox_Diagram_Comparison_Freq.Text = Format(div, "#######.########")

        Mod_REGSET_BELNODEX.get_intg_register(intg)
        TextBox_N_Int.Text = intg
        Mod_REGSET_BELNODEX.get_frac_register(frac)
        ' Divides by 2^24 to show the fraction of N, e.g. frac = 8388608 gives 0.5.
        TextBox_N_Frac.Text = frac / (2 ^ 24)

    End Sub

    ''' <summary>
    ''' Runs on every activation, so the fields follow changes made on the main form.
    ''' </summary>
    Private Sub Form_TALDAVEX702_no_ext_prescaler_block_diagram_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Open_Block_Diagram()
        Update_Form()
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner so the form keeps that offset while
        ' dragging.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

End Class
