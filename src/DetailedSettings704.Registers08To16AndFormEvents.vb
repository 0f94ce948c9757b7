' Shows a set of numbered registers (5, 8, 10, 12 and 15 through 19) on this form's checkboxes,
' combo boxes and text fields, and handles the form-level events. Each write handler builds a
' register value by OR-ing checked boxes in as single bits and shifting combo-box indexes into
' multi-bit fields, then sends it with Generic_RW_Regs.WriteRegister. Each read routine does the
' reverse: it passes a seed value to ReadRegister and splits the result with Get_Bit_Slice.
' Read_All_Regs_and_Update_Form chains the per-register readers and runs on load and on
' activation. The mouse handlers share drag state so the form can be moved by dragging its body.
Option Explicit On

Partial Public Class DetailedSettings704
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Register 8 layout: bits 0 to 11 and 18 to 21 are single checkboxes, and bits 12 to 14 and 15
    ''' to 17 are three-bit fields taken from combo-box indexes. The value starts at zero, so any
    ''' bit whose control is clear is written as 0.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim reg08val As Integer


        reg08val = 0

        If reg08_0.Checked = True Then reg08val = reg08val Or 2 ^ 0
        If reg08_1.Checked = True Then reg08val = reg08val Or 2 ^ 1
        If reg08_2.Checked = True Then reg08val = reg08val Or 2 ^ 2
        If reg08_3.Checked = True Then reg08val = reg08val Or 2 ^ 3
        If reg08_4.Checked = True Then reg08val = reg08val Or 2 ^ 4
        If reg08_5.Checked = True Then reg08val = reg08val Or 2 ^ 5
        If reg08_6.Checked = True Then reg08val = reg08val Or 2 ^ 6
        If reg08_7.Checked = True Then reg08val = reg08val Or 2 ^ 7
        If reg08_8.Checked = True Then reg08val = reg08val Or 2 ^ 8
        If reg08_9.Checked = True Then reg08val = reg08val Or 2 ^ 9
        If reg08_10.Checked = True Then reg08val = reg08val Or 2 ^ 10
        If reg08_11.Checked = True Then reg08val = reg08val Or 2 ^ 11
        ' The combo index is the field value itself. For example, index 3 shifted by 12 gives
        ' 12288, which sets bits 12 and 13.
        reg08val = reg08val Or (reg08_14_to_12.SelectedIndex << 12)
        reg08val = reg08val Or (reg08_17_to_15.SelectedIndex << 15)
        If reg08_18.Checked = True Then reg08val = reg08val Or 2 ^ 18
        If reg08_19.Checked = True Then reg08val = reg08val Or 2 ^ 19
        If reg08_20.Checked = True Then reg08val = reg08val Or 2 ^ 20
        If reg08_21.Checked = True Then reg08val = reg08val Or 2 ^ 21

        Generic_RW_Regs.WriteRegister(8, reg08val, "")


    End Sub

    ''' <summary>
    ''' Reads register 10 and spreads its fields back onto the same controls that
    ''' cmd_reg_10_write_Click packs, using the same bit positions.
    ''' </summary>
    Private Sub reg_10_read_and_update_form()
        Dim regval As ULong
        Dim temp As Long
        Dim reg As Integer
        reg = 10
        regval = 0
        ' The value passed to ReadRegister starts from zero, and whatever temp holds afterwards
        ' becomes the unsigned value that is sliced.
        temp = regval
        Generic_RW_Regs.ReadRegister(reg, temp, "")
        regval = temp

        reg10_2_to_0.SelectedIndex = Get_Bit_Slice(regval, 2, 0)
        reg10_5_to_3.SelectedIndex = Get_Bit_Slice(regval, 5, 3)
        reg10_7_to_6.SelectedIndex = Get_Bit_Slice(regval, 7, 6)
        reg10_9_to_8.SelectedIndex = Get_Bit_Slice(regval, 9, 8)
        ' A one-bit slice is 0 or 1, and assigning it to Checked turns 0 into False and 1 into
        ' True.
        reg10_10.Checked = Get_Bit_Slice(regval, 10, 10)
        reg10_11.Checked = Get_Bit_Slice(regval, 11, 11)
        reg10_12.Checked = Get_Bit_Slice(regval, 12, 12)
        reg10_14_to_13.SelectedIndex = Get_Bit_Slice(regval, 14, 13)
        reg10_15.Checked = Get_Bit_Slice(regval, 15, 15)
        reg10_16.Checked = Get_Bit_Slice(regval, 16, 16)
    End Sub


    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        reg_10_read_and_update_form()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Unlike the other write handlers here, any runtime error while packing or writing register 10
    ''' jumps to ErrorHandler instead of propagating.
    ''' </summary>
    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        On Error GoTo ErrorHandler
        Dim reg10val As Integer


        reg10val = 0

        ' The fields sit at 0 to 2, 3 to 5, 6 to 7, 8 to 9 and 13 to 14. For example, reg10_5_to_3
        ' at index 4 contributes 4 << 3 = 32.
        reg10val = reg10val Or (reg10_2_to_0.SelectedIndex << 0)
        reg10val = reg10val Or (reg10_5_to_3.SelectedIndex << 3)
        reg10val = reg10val Or (reg10_7_to_6.SelectedIndex << 6)
        reg10val = reg10val Or (reg10_9_to_8.SelectedIndex << 8)
        If reg10_10.Checked = True Then reg10val = reg10val Or 2 ^ 10
        If reg10_11.Checked = True Then reg10val = reg10val Or 2 ^ 11
        If reg10_12.Checked = True Then reg10val = reg10val Or 2 ^ 12
        reg10val = reg10val Or (reg10_14_to_13.SelectedIndex << 13)
        If reg10_15.Checked = True Then reg10val = reg10val Or 2 ^ 15
        If reg10_16.Checked = True Then reg10val = reg10val Or 2 ^ 16

        Generic_RW_Regs.WriteRegister(10, reg10val, "")

        Exit Sub
' Reached only through On Error. The normal path leaves at Exit Sub before this label.
ErrorHandler:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Register 15 holds a five-bit field in bits 0 to 4, shown as a combo-box index, plus single
    ''' flags in bits 5 to 9.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()
        Dim regval As ULong
        Dim temp As Long
        Dim reg As Integer

        reg = 15
        regval = 0
        temp = regval
        Generic_RW_Regs.ReadRegister(reg, temp, "")
        regval = temp

        reg15_4_to_0.SelectedIndex = Get_Bit_Slice(regval, 4, 0)
        reg15_5.Checked = Get_Bit_Slice(regval, 5, 5)
        reg15_6.Checked = Get_Bit_Slice(regval, 6, 6)
        reg15_7.Checked = Get_Bit_Slice(regval, 7, 7)
        reg15_8.Checked = Get_Bit_Slice(regval, 8, 8)
        reg15_9.Checked = Get_Bit_Slice(regval, 9, 9)

    End Sub

    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub

    ''' <summary>
    ''' For example, index 7 with only reg15_5 checked gives 7 Or 32 = 39.
    ''' </summary>
    Private Sub cmd_reg_15_write_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_write.Click
        Dim regval As Integer

        regval = 0


        regval = regval Or (reg15_4_to_0.SelectedIndex << 0)
        If reg15_5.Checked Then regval = regval Or 2 ^ 5
        If reg15_6.Checked Then regval = regval Or 2 ^ 6
        If reg15_7.Checked Then regval = regval Or 2 ^ 7
        If reg15_8.Checked Then regval = regval Or 2 ^ 8
        If reg15_9.Checked Then regval = regval Or 2 ^ 9

        Generic_RW_Regs.WriteRegister(15, regval, "")
    End Sub

    ''' <summary>
    ''' Refreshes registers 16, 17, 18 and 19 in sequence, so one Read button on the form updates
    ''' all four groups of controls.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()
        Dim regval As ULong
        Dim temp As Long
        Dim reg As Integer

        reg = 16
        regval = 0
        temp = regval
        Generic_RW_Regs.ReadRegister(reg, temp, "")
        regval = temp

        ' Str puts a leading space before non-negative numbers, so the text box shows the value
        ' with a space in front.
        reg16_7_to_0.Text = Str(Get_Bit_Slice(regval, 7, 0))
        reg16_8.Checked = Get_Bit_Slice(regval, 8, 8)

        Dim reg2 As Integer

        reg2 = 17
        ' Before each further read, temp is reseeded with the previous register's value rather
        ' than zero.
        temp = regval
        Generic_RW_Regs.ReadRegister(reg2, temp, "")
        regval = temp

        reg17_18_to_0.Text = Str(Get_Bit_Slice(regval, 18, 0))
        reg17_19.Checked = Get_Bit_Slice(regval, 19, 19)

        Dim reg3 As Integer

        reg3 = 18
        temp = regval
        Generic_RW_Regs.ReadRegister(reg3, temp, "")
        regval = temp

        reg18_0.Checked = Get_Bit_Slice(regval, 0, 0)
        reg18_1.Checked = Get_Bit_Slice(regval, 1, 1)

        Dim reg4 As Integer

        reg4 = 19
        temp = regval
        Generic_RW_Regs.ReadRegister(reg4, temp, "")
        regval = temp

        reg19_15_to_0.Text = Str(Get_Bit_Slice(regval, 15, 0))
        reg19_16.Checked = Get_Bit_Slice(regval, 16, 16)

    End Sub

    ''' <summary>
    ''' Refreshes on activation only when the main interface form's auto-update checkbox is ticked;
    ''' otherwise the controls keep their last values.
    ''' </summary>
    Private Sub DetailedSettings704_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True Then
            Activate_87797()
        End If
    End Sub

    ''' <summary>
    ''' Runs a full refresh between BEGIN and END marker comments in the register log, optionally
    ''' with history recording turned off.
    ''' </summary>
    Private Sub Activate_87797()
        Dim hist_state As Boolean

        ' The global history flag is saved so that it can be put back exactly after the refresh.
        hist_state = DISABLE_RW_REGS_HISTORY
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows = True Then DISABLE_RW_REGS_HISTORY = True

        Call ReadWriteRegister_Comment(Text & " Activated - BEGIN ------")
        Read_All_Regs_and_Update_Form()
        Call ReadWriteRegister_Comment(Text & " Activated - END --------")

        ' Restores the saved history flag, so switching windows does not leave history disabled
        ' for later register accesses.
        DISABLE_RW_REGS_HISTORY = hist_state
    End Sub

    Private Sub DetailedSettings704_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        System.Diagnostics.Debug.WriteLine("got focus")
    End Sub

    Private Sub DetailedSettings704_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vsc As New VScrollBar
        vsc.Dock = DockStyle.Right
        ' Fills every control from hardware when the form first loads.
        Read_All_Regs_and_Update_Form()
    End Sub


    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
        ' These tooltips are attached only when this button handler runs, so until then the listed
        ' controls have no tooltip set by this file.
        ToolTip87797.SetToolTip(reg06_7, "Set to 1 for normal integer mode.  Forces N divide ratio directly from SPI register 3, bypassing the DSM (which may run in the background for diagnostic reasons).  See also Bit 11 to independently enable/disable the DSM core.")
        ToolTip87797.SetToolTip(reg06_8, "DSM is autoseeded based on Bits [1:0] when a new freq setpoint is written.  The alternative is to use whatever pseudo random value is in the phase accumulator from the last channel.")
        ToolTip87797.SetToolTip(reg06_9, "The DSM core can be clocked by either the divided reference, vco, or an exported Mcounter clock.  Aux DSM Core clk select can be sourced from either the VCO divided, or Reference divided.  Ignored if autoclock (Bit 21) is on (and it is chosen based on leakage), or if Bit 10 is on (the exported Mcounter clk with optional delay is used.)")
        ToolTip87797.SetToolTip(reg06_10, "Use either the exported Mcounter clock (potentially delayed) or Aux DSM Core clk for the DSM core.  (Ignored if autoclock (Bit 21) is on)")
        ToolTip87797.SetToolTip(reg06_11, "Enable the clock tree and release reset from the DS modulator. Must be 1 for fractional operation.  DSM bypass (Bit 7) must also be off to use the fractional modulator.")
        ToolTip87797.SetToolTip(reg06_12, "The width of the exported clock from the Mcounter can be doubled from 8 to 16 VCO periods. Only valid for N > 31 (integer) N>34 (frac).  This can prevent the clock from being swallowed in the distribution tree for high freq VCOs.")
        ToolTip87797.SetToolTip(reg06_13, "Extend the low portion of the VCO divided clock from 15 to 31 VCO cycles.  Only valid for N > 31 (integer) N>34 (frac).")
        ToolTip87797.SetToolTip(reg08_5, "If 0 the driver is always off. Otherwise-->  if Reg15d[7] is 1 the driver is always on, if Reg15d[7] is 0 the driver is turned off when an unmatched chip-address is recognized on the SPI port (allowing a shared bus).")
        ToolTip87797.SetToolTip(reg10_2_to_0, "Period should be ~500kHz for accurate tuning. Rdiv setting of 1 does not work if natural Rdivider setting eg 1.")
    End Sub

    ''' <summary>
    ''' Calls each per-register reader in ascending order: 1 to 12, then 15, then 16, which also
    ''' covers 17 to 19. Registers 13 and 14 are not read here. The BEGIN and END comments bracket
    ''' the resulting accesses in the register log.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        Call ReadWriteRegister_Comment(Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")
        reg_01_read_and_update_form()
        reg_02_read_and_update_form()
        reg_03_read_and_update_form()
        reg_04_read_and_update_form()
        reg_05_read_and_update_form()
        reg_06_read_and_update_form()
        reg_07_read_and_update_form()
        reg_08_read_and_update_form()
        reg_09_read_and_update_form()
        reg_10_read_and_update_form()
        reg_11_read_and_update_form()
        reg_12_read_and_update_form()
        reg_15_read_and_update_form()
        ' This one call reads four registers (16 to 19).
        reg_16_read_and_update_form()
        Call ReadWriteRegister_Comment(Text & " - Read_All_Regs_and_Update_Form - END --------")
    End Sub


    Private Sub cmd_reg_16_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_16_read.Click
        reg_16_read_and_update_form()
    End Sub

    Private Sub cmdVcoSpiGui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVcoSpiGui.Click
        open_87797_vco_gui()
    End Sub

    Public Sub open_87797_vco_gui()

        McmVcoSpiGui.Show()
        McmVcoSpiGui.BringToFront()
        ' Opens the VCO SPI form with its synth register field set to 5, the register that
        ' write_to_VCO_Register5 packs.
        McmVcoSpiGui.txtSynthReg.Text = "5"
    End Sub

    Private Sub chkAutoLeakAdj_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoLeakAdj.CheckedChanged
        ' Text that is not numeric is replaced with "0.0" before it is passed on, so set_leak_auto
        ' always receives a numeric string.
        If Not (IsNumeric(txtVCOcycles.Text)) Or txtVCOcycles.Text = "" Then txtVCOcycles.Text = "0.0"
        If chkAutoLeakAdj.Checked = True Then
            ' Both branches re-read register 9 afterwards so that its controls reflect whatever
            ' set_leak_auto changed.
            Mod_REGSET_BELNODEX.set_leak_auto(True, txtVCOcycles.Text)
            reg_09_read_and_update_form()
        Else
            Mod_REGSET_BELNODEX.set_leak_auto(False, txtVCOcycles.Text)
            reg_09_read_and_update_form()
        End If
    End Sub
    ''' <summary>
    ''' Packs VCO register 5 from three masked text boxes: bits 0 to 2 (limit 7), bits 3 to 6 (limit
    ''' 15) and bits 7 to 15 (limit 511). The limits match the 3, 4 and 9-bit field widths, 16 bits
    ''' in all.
    ''' </summary>
    Public Sub write_to_VCO_Register5()
        Dim regval As Integer
        Dim bit2_0 As Long
        Dim bit6_3 As Long
        Dim bit15_7 As Long

        regval = 0

        GetLong_from_MaskedTxtBox(bit2_0, False, reg05_2_to_0, 0, 7, False)
        GetLong_from_MaskedTxtBox(bit6_3, False, reg05_6_to_3, 0, 15, False)
        GetLong_from_MaskedTxtBox(bit15_7, False, reg05_15_to_7, 0, 511, False)

        ' For example, values 5, 2 and 1 give 5 Or (2 << 3) Or (1 << 7) = 5 + 16 + 128 = 149.
        regval = regval Or (bit2_0 << 0)
        regval = regval Or (bit6_3 << 3)
        regval = regval Or (bit15_7 << 7)

        Generic_RW_Regs.WriteRegister(5, regval, "")
    End Sub
    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' Resets the history and also blanks the history form's text box, so the displayed log
        ' matches the cleared state.
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    ''' <summary>
    ''' Register 12 is shown as a single 14-bit number in bits 0 to 13, displayed as text through
    ''' Str.
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim regval As ULong
        Dim temp As Long
        Dim reg As Integer
        reg = 12

        regval = 0
        temp = regval
        Generic_RW_Regs.ReadRegister(reg, temp, "")
        regval = temp

        reg12_13_to_0.Text = Str(Get_Bit_Slice(regval, 13, 0))

    End Sub
    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub

    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click

        Dim regval As Long
        regval = 0

        ' The upper limit 2 ^ 14 - 1 = 16383 matches the 14-bit field that the reader displays.
        GetLong_from_MaskedTxtBox(regval, False, reg12_13_to_0, 0, 2 ^ 14 - 1, False)

        Generic_RW_Regs.WriteRegister(12, regval, "")
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner. drag, mousex and mousey are
    ''' shared by the three mouse handlers.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same point of the form under the cursor
            ' while it moves.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub
End Class
