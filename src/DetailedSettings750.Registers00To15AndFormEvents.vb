' Lets a user inspect and set a device's registers 00 to 15, one group of form controls per
' register, and keeps those controls in step with the hardware. Each register's read routine calls
' ReadRegister, cuts the value into bit fields with Get_Bit_Slice (upper bit first, then lower)
' and loads text boxes, combo boxes and check boxes. Each write button rebuilds a whole register
' from its controls by OR-ing the fields into place and passes it to WriteRegister. Where text
' must be converted, failures jump to a label that calls OnErrorEvent.
' Read_All_Regs_and_Update_Form refreshes every group on load, on a button press and, through
' Activate_750, when the window is activated. The form can also be dragged by its body.
Partial Public Class DetailedSettings750
    Inherits System.Windows.Forms.Form

    Public Sub cmd_read_all_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Call Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Frm_BelnoDex_Interface.Show()

    End Sub
#Region "REG 02"
    ''' <summary>
    ''' Register 2 holds one field in bits 13..0, which is shown in decimal; Str adds a leading
    ''' space for positive numbers.
    ''' </summary>
    Private Sub reg_02_read_and_update_form()
        Dim reg_02 As Long

        '----Read Register----------------------------------
        Call ReadRegister(2, reg_02, "")
        '----Update Registry Form Contents
        reg02_13_to_0.Text = Str(Get_Bit_Slice(reg_02, 13, 0))
    End Sub
    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click

        Call reg_02_read_and_update_form()

    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click

        '---------------------------
        Dim new_value As Long = 0
        On Error GoTo ON_ERROR_REG02_WRITE_Section
        Dim reg02_reg_val As Long
        ' 16383 is the largest value 14 bits can hold, which matches the field that the read
        ' routine takes from bits 13..0.
        Call GetLong_from_MaskedTxtBox(new_value, False, reg02_13_to_0, 1, 16383, False)
        reg02_reg_val = new_value

        '---------------------------
        Call WriteRegister(2, reg02_reg_val, "")
        Exit Sub
ON_ERROR_REG02_WRITE_Section:
        Call OnErrorEvent()
        Exit Sub
    End Sub
#End Region
#Region "REG 11"
    ''' <summary>
    ''' Writes the whole register, so every bit not set below goes out as 0.
    ''' </summary>
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        ' LDO Current Settings 
        Dim reg_11 As Long = 0
        ' The combo index fills bits 2..0, and each check box sets one bit from 3 to 9; for
        ' example, index 5 with only reg11_3 and reg11_9 checked gives 5 + 8 + 512 = 525.
        reg_11 = reg_11 Or reg11_2_to_0.SelectedIndex << 0
        If reg11_3.Checked Then reg_11 = reg_11 Or (2 ^ 3)
        If reg11_4.Checked Then reg_11 = reg_11 Or (2 ^ 4)
        If reg11_5.Checked Then reg_11 = reg_11 Or (2 ^ 5)
        If reg11_6.Checked Then reg_11 = reg_11 Or (2 ^ 6)
        If reg11_7.Checked Then reg_11 = reg_11 Or (2 ^ 7)
        If reg11_8.Checked Then reg_11 = reg_11 Or (2 ^ 8)
        If reg11_9.Checked Then reg_11 = reg_11 Or (2 ^ 9)

        Call WriteRegister(11, reg_11, "")

    End Sub
#End Region
#Region "REG 00"

    ''' <summary>
    ''' Only bit 0 is driven from the form, so the other bits are always written as 0.
    ''' </summary>
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim reg_00 As Long = 0

        If reg00_0.Checked Then reg_00 = reg_00 Or 2 ^ 0

        Call WriteRegister(0, reg_00, "")

        ' Rereads every register after the write, so all controls show the device state that
        ' follows this change.
        Call Activate_750()


    End Sub
#End Region
#Region "REG 05"
    ''' <summary>
    ''' Register 5 is shown both as hex and as a fraction of 2^24; for example, hex 800000 is
    ''' 8388608 / 16777216 = 0.5.
    ''' </summary>
    Private Sub reg_05_read_and_update_form()
        Dim reg_05 As Long
        Call ReadRegister(5, reg_05, "")
        reg05_23_to_0.Text = Hex(reg_05)
        Dim reg05_23_to_0frac_val As Double = reg_05 / (2 ^ 24)
        reg05_23_to_0frac.Text = reg05_23_to_0frac_val
    End Sub
    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click
        Call reg_05_read_and_update_form()
    End Sub

    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click
        On Error GoTo ON_ERROR_REG05_WRITE_Section
        '--------------
        Dim reg_05 As Long
        ' Only the hex box is used here; a fraction typed in the other box takes effect only after
        ' the fraction-to-hex button has copied it across.
        reg_05 = (ASCII_Hex_String.Convert_ASCII_To_Integer(Me.reg05_23_to_0.Text))
        Call WriteRegister(5, reg_05, "")
        Exit Sub
ON_ERROR_REG05_WRITE_Section:
        Call OnErrorEvent()
        Exit Sub
    End Sub

#End Region
#Region "REG 07"
    Private Sub reg_07_read_and_update_form()
        Dim reg_07 As Long

        Call ReadRegister(7, reg_07, "")

        ' A Get_Bit_Slice result assigned to Checked becomes True for any nonzero value, so
        ' one-bit slices map straight onto the check boxes.
        reg07_9_to_0.Text = Str(Get_Bit_Slice(reg_07, 9, 0))
        reg07_10.Checked = Get_Bit_Slice(reg_07, 10, 10)
        reg07_11.Checked = Get_Bit_Slice(reg_07, 11, 11)
        reg07_12.Checked = Get_Bit_Slice(reg_07, 12, 12)
        reg07_13.Checked = Get_Bit_Slice(reg_07, 13, 13)
        ' The combo boxes are indexed by the raw field value, so their item order must match the
        ' encoding of each field.
        reg07_16_to_14.SelectedIndex = Get_Bit_Slice(reg_07, 16, 14)
        reg07_18_to_17.SelectedIndex = Get_Bit_Slice(reg_07, 18, 17)
        reg07_19.Checked = Get_Bit_Slice(reg_07, 19, 19)
        reg07_20.Checked = Get_Bit_Slice(reg_07, 20, 20)
    End Sub
    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        Call reg_07_read_and_update_form()

    End Sub

    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
ON_ERROR_REG07_WRITE:
        On Error GoTo ON_ERROR_REG07_WRITE_Section

        Dim reg_07 As Long = 0

        ' The text is converted to a number implicitly, and text that is not numeric raises an
        ' error that goes to the handler below.
        reg_07 = reg_07 Or reg07_9_to_0.Text
        If reg07_10.Checked Then reg_07 = reg_07 Or 2 ^ 10
        If reg07_11.Checked Then reg_07 = reg_07 Or 2 ^ 11
        If reg07_12.Checked Then reg_07 = reg_07 Or 2 ^ 12
        If reg07_13.Checked Then reg_07 = reg_07 Or 2 ^ 13
        ' Shifts bind tighter than Or, so the index is moved into place before it is merged; for
        ' example, index 3 becomes 3 << 14 = 49152, which sets bits 14 and 15.
        reg_07 = reg_07 Or reg07_16_to_14.SelectedIndex << 14
        reg_07 = reg_07 Or reg07_18_to_17.SelectedIndex << 17
        If reg07_19.Checked Then reg_07 = reg_07 Or 2 ^ 19
        If reg07_20.Checked Then reg_07 = reg_07 Or 2 ^ 20

        Call WriteRegister(7, reg_07, "")

        Exit Sub
ON_ERROR_REG07_WRITE_Section:
        Call OnErrorEvent()
        Exit Sub

    End Sub
#End Region
#Region "REG 08"
    ''' <summary>
    ''' Each of bits 0..13 maps one-to-one onto a check box, and the write routine below rebuilds
    ''' the same bits.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()
        Dim reg_08 As Long
        Call ReadRegister(8, reg_08, "")

        reg08_0.Checked = Get_Bit_Slice(reg_08, 0, 0)
        reg08_1.Checked = Get_Bit_Slice(reg_08, 1, 1)
        reg08_2.Checked = Get_Bit_Slice(reg_08, 2, 2)
        reg08_3.Checked = Get_Bit_Slice(reg_08, 3, 3)
        reg08_4.Checked = Get_Bit_Slice(reg_08, 4, 4)
        reg08_5.Checked = Get_Bit_Slice(reg_08, 5, 5)
        reg08_6.Checked = Get_Bit_Slice(reg_08, 6, 6)
        reg08_7.Checked = Get_Bit_Slice(reg_08, 7, 7)
        reg08_8.Checked = Get_Bit_Slice(reg_08, 8, 8)
        reg08_9.Checked = Get_Bit_Slice(reg_08, 9, 9)
        reg08_10.Checked = Get_Bit_Slice(reg_08, 10, 10)
        reg08_11.Checked = Get_Bit_Slice(reg_08, 11, 11)
        reg08_12.Checked = Get_Bit_Slice(reg_08, 12, 12)
        reg08_13.Checked = Get_Bit_Slice(reg_08, 13, 13)

    End Sub
    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        Call reg_08_read_and_update_form()
    End Sub

    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim reg_08 As Long = 0
        If reg08_0.Checked Then reg_08 = reg_08 Or 2 ^ 0
        If reg08_1.Checked Then reg_08 = reg_08 Or 2 ^ 1
        If reg08_2.Checked Then reg_08 = reg_08 Or 2 ^ 2
        If reg08_3.Checked Then reg_08 = reg_08 Or 2 ^ 3
        If reg08_4.Checked Then reg_08 = reg_08 Or 2 ^ 4
        If reg08_5.Checked Then reg_08 = reg_08 Or 2 ^ 5
        If reg08_6.Checked Then reg_08 = reg_08 Or 2 ^ 6
        If reg08_7.Checked Then reg_08 = reg_08 Or 2 ^ 7
        If reg08_8.Checked Then reg_08 = reg_08 Or 2 ^ 8
        If reg08_9.Checked Then reg_08 = reg_08 Or 2 ^ 9
        If reg08_10.Checked Then reg_08 = reg_08 Or 2 ^ 10
        If reg08_11.Checked Then reg_08 = reg_08 Or 2 ^ 11
        If reg08_12.Checked Then reg_08 = reg_08 Or 2 ^ 12
        If reg08_13.Checked Then reg_08 = reg_08 Or 2 ^ 13
        Call WriteRegister(8, reg_08, "")
    End Sub
#End Region
#Region "REG 10"
    Private Sub reg_10_read_and_update_form()
        Dim reg_10 As Long
        Call ReadRegister(10, reg_10, "")
        reg10_1_to_0.Text = Str(Get_Bit_Slice(reg_10, 1, 0))
    End Sub
    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        Call reg_10_read_and_update_form()
    End Sub

    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click

        Dim reg_10 As Long = 0

        On Error GoTo ON_ERROR_REG10_WRITE_Section
        ' The text box value is stored without a range check; non-numeric text raises an error
        ' that goes to the handler.
        reg_10 = reg10_1_to_0.Text

        Call WriteRegister(10, reg_10, "")
        Exit Sub
ON_ERROR_REG10_WRITE_Section:
        Call OnErrorEvent()
        Exit Sub

    End Sub
#End Region
#Region "REG 12"
    Private Sub reg_12_read_and_update_form()
        Dim reg_12 As Long

        Call ReadRegister(12, reg_12, "")

        reg12_9_to_0.Text = Str(Get_Bit_Slice(reg_12, 9, 0))

    End Sub
    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        Call reg_12_read_and_update_form()
    End Sub


    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click
        Dim reg_12 As Long = 0

        On Error GoTo ON_ERROR_REG12_WRITE_Section
        ' CInt rounds a fractional entry and throws on text that is not numeric, which sends
        ' control to OnErrorEvent.
        reg_12 = CInt(reg12_9_to_0.Text)

        Call WriteRegister(12, reg_12, "")
        Exit Sub
ON_ERROR_REG12_WRITE_Section:
        Call OnErrorEvent()

    End Sub

#End Region
#Region "REG 15"
    ''' <summary>
    ''' Only bit 0 of register 15 is shown.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()
        Dim reg_15 As Long

        Call ReadRegister(15, reg_15, "")

        reg15_0.Checked = Get_Bit_Slice(reg_15, 0, 0)

    End Sub
    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        Call reg_15_read_and_update_form()
    End Sub
#End Region
    ''' <summary>
    ''' Converts the fraction box to hex without touching the device; for example, 0.25 * 2^24 =
    ''' 4194304, which is shown as 400000.
    ''' </summary>
    Private Sub cmd_reg_05_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_fractohex.Click
ON_ERROR_REG_05_FRACTOHEX:
        On Error GoTo ON_ERROR_REG_05_FRACTOHEX_Section
        ' get frac data from text box, convert to hex, and put back in text box 
        Dim reg_05 As Long
        ' The Double product is converted implicitly when stored in the Long, so a fraction that
        ' is not a multiple of 1/2^24 is rounded.
        reg_05 = reg05_23_to_0frac.Text * 2 ^ 24
        reg05_23_to_0.Text = Hex(reg_05)
        Exit Sub
ON_ERROR_REG_05_FRACTOHEX_Section:
        Call OnErrorEvent()
        Exit Sub

    End Sub

    ''' <summary>
    ''' The reverse of the fraction-to-hex conversion, and also local to the form; hex 400000 turns
    ''' back into 0.25.
    ''' </summary>
    Private Sub cmd_reg_05_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_hextofrac.Click
ON_ERROR_REG_05_HEXTOFRAC:
        On Error GoTo ON_ERROR_REG_05_HEXTOFRAC_Section
        ' get hex data from text box, convert to frac, and put back in text box 
        Dim reg_05 As Long
        reg_05 = (ASCII_Hex_String.Convert_ASCII_To_Integer(Me.reg05_23_to_0.Text))

        Dim reg_05_frac As Double
        reg_05_frac = reg_05 / (2 ^ 24)
        reg05_23_to_0frac.Text = reg_05_frac
        Exit Sub
ON_ERROR_REG_05_HEXTOFRAC_Section:
        Call OnErrorEvent()
        Exit Sub


    End Sub

#Region "REG 13"
    Private Sub reg_13_read_and_update_form()
        Dim reg_13 As Long

        Call ReadRegister(13, reg_13, "")

        reg13_3_to_0.SelectedIndex = Get_Bit_Slice(reg_13, 3, 0)
        reg13_5_to_4.SelectedIndex = Get_Bit_Slice(reg_13, 5, 4)
        reg13_7.Checked = Get_Bit_Slice(reg_13, 7, 7)

    End Sub
    Private Sub cmd_reg_13_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_read.Click
        Call reg_13_read_and_update_form()
    End Sub
#End Region
#Region "REG 13 wr"
    ''' <summary>
    ''' Bits 3..0 come from one combo index and bits 5..4 from another, and bit 7 from the check
    ''' box; bit 6 stays 0. For example, indexes 9 and 2 with the box checked give 9 + 32 + 128 =
    ''' 169.
    ''' </summary>
    Private Sub cmd_reg_13_write_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_write.Click

        Dim reg_13 As Long = 0

        reg_13 = reg_13 Or reg13_3_to_0.SelectedIndex << 0
        reg_13 = reg_13 Or reg13_5_to_4.SelectedIndex << 4

        If reg13_7.Checked Then reg_13 = reg_13 Or 2 ^ 7

        Call WriteRegister(13, reg_13, "")

    End Sub
#End Region
#Region "ACTIVATED"
    ''' <summary>
    ''' Refreshes on activation only while auto-update is ticked on the main interface form.
    ''' </summary>
    Private Sub DetailedSettings750_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked Then
            Call Activate_750()
        End If

    End Sub
    ''' <summary>
    ''' Keeps the current DISABLE_RW_REGS_HISTORY setting and may switch history logging off for the
    ''' refresh. It then restores the setting, so the suppression covers only this sweep and not any
    ''' later user reads or writes. The begin and end comments mark the sweep in the history.
    ''' </summary>
    Private Sub Activate_750()
        ' saving state of RW regs history
        Dim RW_REGS_HISTORY_LAST_SET As Boolean = DISABLE_RW_REGS_HISTORY
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows Then DISABLE_RW_REGS_HISTORY = True


        ReadWriteRegister_Comment(Me.Text + " Activated - BEGIN ------")
        Call Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Me.Text + " Activated - END --------")
        DISABLE_RW_REGS_HISTORY = RW_REGS_HISTORY_LAST_SET
    End Sub
#End Region
    Private Sub DetailedSettings750_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The scroll bar is docked to the right edge and added before the first register sweep.
        Dim VScrollBar_here As New VScrollBar
        VScrollBar_here.Dock = DockStyle.Right
        Controls.Add(VScrollBar_here)
        Call Read_All_Regs_and_Update_Form()
    End Sub

    ''' <summary>
    ''' BringToFront is needed when the main form is already open, because Show alone does not raise
    ''' it above this window.
    ''' </summary>
    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

#Region " Read All Registers and Update Form"
    ''' <summary>
    ''' Reads the registers one after another in ascending order, and each read updates its own
    ''' controls. The begin and end markers let the whole sweep be picked out in the register
    ''' history.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Me.Text + " - Read_All_Regs_and_Update_Form - BEGIN ------")

        Call reg_01_read_and_update_form()
        Call reg_02_read_and_update_form()
        Call reg_03_read_and_update_form()
        Call reg_04_read_and_update_form()
        Call reg_05_read_and_update_form()
        Call reg_06_read_and_update_form()
        Call reg_07_read_and_update_form()
        Call reg_08_read_and_update_form()
        Call reg_09_read_and_update_form()
        Call reg_10_read_and_update_form()
        Call reg_11_read_and_update_form()
        Call reg_12_read_and_update_form()
        Call reg_13_read_and_update_form()
        Call reg_15_read_and_update_form()

        ReadWriteRegister_Comment(Me.Text + " - Read_All_Regs_and_Update_Form - END --------")

    End Sub
#End Region
    ''' <summary>
    ''' Maps True to 1 and False to 0.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool Then Return 1 Else Return 0
    End Function


    Private Sub reg11_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg11_8.CheckedChanged

    End Sub

    ''' <summary>
    ''' Resets the history state, then empties the text box that shows it, so the display matches
    ''' the cleared history.
    ''' </summary>
    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        Call History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner. For example, a cursor at (500,
    ''' 300) on a form at Left 450, Top 280 gives mousex 50 and mousey 20.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Keeps that offset fixed while the button is held; with the offsets above, a cursor at (600,
    ''' 350) moves the form to Left 550, Top 330.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag, so later mouse moves no longer reposition the form.
    ''' </summary>
    Private Sub Form1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

End Class
