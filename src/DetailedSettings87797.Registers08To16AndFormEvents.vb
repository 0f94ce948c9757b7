' Form code that mirrors a device's numbered registers as check boxes, drop-down lists and text
' boxes. It packs the controls into a register value for WriteRegister and unpacks ReadRegister
' results back into them. Per-register read-and-update routines are shared by the Read buttons and
' by Read_All_Regs_and_Update_Form, which runs on load and, when the main form's auto-update box
' is ticked, each time the form is activated. The bit bounds used when reading mirror the shifts
' used when writing. The form also sets tooltips, opens related windows, applies a leakage setting
' and can be dragged with the mouse.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class DetailedSettings87797
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a 22-bit value for register 8: bits 0–11 and 18–21 come from check boxes, and two
    ''' 3-bit fields at 12–14 and 15–17 come from list positions.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim regnum As Integer
        Dim regval As Integer

        regnum = 8 'Base 1 = address 0 = page select always = 0

        regval = 0
        ' Each ticked box ORs in 2 ^ n; because Option Strict is Off, the Double result is
        ' converted back to an integer mask implicitly.
        If reg08_0.Checked = True Then regval = regval Or 2 ^ 0
        If reg08_1.Checked = True Then regval = regval Or 2 ^ 1
        If reg08_2.Checked = True Then regval = regval Or 2 ^ 2
        If reg08_3.Checked = True Then regval = regval Or 2 ^ 3
        If reg08_4.Checked = True Then regval = regval Or 2 ^ 4
        If reg08_5.Checked = True Then regval = regval Or 2 ^ 5
        If reg08_6.Checked = True Then regval = regval Or 2 ^ 6
        If reg08_7.Checked = True Then regval = regval Or 2 ^ 7
        If reg08_8.Checked = True Then regval = regval Or 2 ^ 8
        If reg08_9.Checked = True Then regval = regval Or 2 ^ 9
        If reg08_10.Checked = True Then regval = regval Or 2 ^ 10
        If reg08_11.Checked = True Then regval = regval Or 2 ^ 11
        ' The list position is the field value. For example, index 5 here and index 2 in
        ' reg08_17_to_15 give 5 << 12 = 20480 and 2 << 15 = 65536, so the combined value is 86016.
        regval = regval Or (reg08_14_to_12.SelectedIndex << 12)
        regval = regval Or (reg08_17_to_15.SelectedIndex << 15)
        If reg08_18.Checked = True Then regval = regval Or 2 ^ 18
        If reg08_19.Checked = True Then regval = regval Or 2 ^ 19
        If reg08_20.Checked = True Then regval = regval Or 2 ^ 20
        If reg08_21.Checked = True Then regval = regval Or 2 ^ 21
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call WriteRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
    End Sub
    ''' <summary>
    ''' Reads register 10 and sets each control from the slice whose bounds match the shifts used in
    ''' cmd_reg_10_write_Click, so list positions and check states line up with the written fields.
    ''' </summary>
    Private Sub reg_10_read_and_update_form()
        Dim regval As ULong
        Dim regnum As Integer
        regnum = 10
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg10_2_to_0.SelectedIndex = Get_Bit_Slice(regval, 2, 0)
        reg10_5_to_3.SelectedIndex = Get_Bit_Slice(regval, 5, 3)
        reg10_7_to_6.SelectedIndex = Get_Bit_Slice(regval, 7, 6)
        reg10_9_to_8.SelectedIndex = Get_Bit_Slice(regval, 9, 8)
        reg10_10.Checked = CBool(Get_Bit_Slice(regval, 10, 10))
        reg10_11.Checked = CBool(Get_Bit_Slice(regval, 11, 11))
        reg10_12.Checked = CBool(Get_Bit_Slice(regval, 12, 12))

        reg10_14_to_13.SelectedIndex = Get_Bit_Slice(regval, 14, 13)
        reg10_15.Checked = CBool(Get_Bit_Slice(regval, 15, 15))

        reg10_16.Checked = CBool(Get_Bit_Slice(regval, 16, 16))

    End Sub
	Private Sub cmd_reg_10_read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_10_read.Click
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call reg_10_read_and_update_form()
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
	End Sub
	Private Sub cmd_reg_10_write_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_10_write.Click
		' Any runtime error while building or writing the value jumps to OnErrorEvent. The other
		' write handlers here have no such handler, so their errors pass to the caller.
		On Error GoTo Err_Renamed

		Dim regnum As Integer
		Dim regval As Integer

		regnum = 10

		regval = 0
		' In VB, << binds tighter than Or, so the unparenthesised lines pack the same way as the
		' parenthesised one. For example, indexes 3 and 2 in the first two lists plus bit 10 give
		' 3 Or 16 Or 1024 = 1043.
		regval = regval Or reg10_2_to_0.SelectedIndex << 0
		regval = regval Or (reg10_5_to_3.SelectedIndex << 3)
		regval = regval Or reg10_7_to_6.SelectedIndex << 6
		regval = regval Or reg10_9_to_8.SelectedIndex << 8
		If reg10_10.Checked = True Then regval = regval Or 2 ^ 10
		If reg10_11.Checked = True Then regval = regval Or 2 ^ 11
		If reg10_12.Checked = True Then regval = regval Or 2 ^ 12
		regval = regval Or reg10_14_to_13.SelectedIndex << 13
		If reg10_15.Checked = True Then regval = regval Or 2 ^ 15
		If reg10_16.Checked = True Then regval = regval Or 2 ^ 16

		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
		Call WriteRegister(regnum, regval, "")
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
		Exit Sub
Err_Renamed: OnErrorEvent()
	End Sub

    Private Sub reg_15_read_and_update_form()
        Dim regval As ULong
        Dim regnum As Integer
        regnum = 15
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg15_4_to_0.SelectedIndex = Get_Bit_Slice(regval, 4, 0)
        ' Bits 5–9 are single flags, each shown as one check box. The 5-bit field below them is a
        ' list position from 0 to 31.
        reg15_5.Checked = CBool(Get_Bit_Slice(regval, 5, 5))
        reg15_6.Checked = CBool(Get_Bit_Slice(regval, 6, 6))
        reg15_7.Checked = CBool(Get_Bit_Slice(regval, 7, 7))
        reg15_8.Checked = CBool(Get_Bit_Slice(regval, 8, 8))
        reg15_9.Checked = CBool(Get_Bit_Slice(regval, 9, 9))

    End Sub
    Private Sub cmd_reg_15_read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_15_read.Click
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call reg_15_read_and_update_form()
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
    End Sub

    ''' <summary>
    ''' Packs register 15 as the inverse of reg_15_read_and_update_form: the list index fills bits
    ''' 0–4 and check boxes fill bits 5–9.
    ''' </summary>
    Private Sub cmd_reg_15_write_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_15_write.Click

        Dim regnum As Integer
        Dim regval As Integer

        regnum = 15

        regval = 0
        regval = regval Or (reg15_4_to_0.SelectedIndex << 0)
        If reg15_5.Checked = True Then regval = regval Or 2 ^ 5
        If reg15_6.Checked = True Then regval = regval Or 2 ^ 6
        If reg15_7.Checked = True Then regval = regval Or 2 ^ 7
        If reg15_8.Checked = True Then regval = regval Or 2 ^ 8
        If reg15_9.Checked = True Then regval = regval Or 2 ^ 9

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call WriteRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

    End Sub

    ''' <summary>
    ''' Refreshes the controls for registers 16 to 19 in one pass, reusing regval for each read.
    ''' Numeric fields go to text boxes through Str, which puts a leading space before non-negative
    ''' numbers.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()
        Dim regval As ULong
        Dim regnum As Integer
        regnum = 16
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg16_7_to_0.Text = Str(Get_Bit_Slice(regval, 7, 0))
        reg16_8.Checked = CBool(Get_Bit_Slice(regval, 8, 8))

        ' Register 17 holds a 19-bit count in bits 0–18, so its value ranges up to 524287, with a
        ' flag at bit 19.
        regnum = 17
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg17_18_to_0.Text = Str(Get_Bit_Slice(regval, 18, 0))
        reg17_19.Checked = CBool(Get_Bit_Slice(regval, 19, 19))

        regnum = 18
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg18_0.Checked = CBool(Get_Bit_Slice(regval, 0, 0))
        reg18_1.Checked = CBool(Get_Bit_Slice(regval, 1, 1))

        regnum = 19
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg19_15_to_0.Text = Str(Get_Bit_Slice(regval, 15, 0))
        reg19_16.Checked = CBool(Get_Bit_Slice(regval, 16, 16))


    End Sub

    ''' <summary>
    ''' Re-reads the hardware on every activation only when the main form's auto-update box is
    ''' ticked; otherwise the displayed values stay as last read.
    ''' </summary>
    Private Sub DetailedSettings87797_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        'Optional auto-update on form activate
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True Then Call Activate_87797()

    End Sub

    Private Sub Activate_87797()
        ' Saves the history-disable flag so the option below can suppress logging only for this
        ' refresh.
        Dim Disable_Hist_State = DISABLE_RW_REGS_HISTORY

        ' When the main form asks for it, register traffic caused just by switching windows is
        ' kept out of the read/write history.
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows Then DISABLE_RW_REGS_HISTORY = True

        ' The BEGIN and END markers bracket the reads in the history so this batch can be told
        ' apart from user actions.
        ReadWriteRegister_Comment(Me.Text & " Activated - BEGIN ------")

        Read_All_Regs_and_Update_Form()

        ReadWriteRegister_Comment(Me.Text & " Activated - END --------")

        ' Restores the flag to the state it had on entry, whether or not it was changed above.
        DISABLE_RW_REGS_HISTORY = Disable_Hist_State
    End Sub

    ''' <summary>
    ''' Only writes a debug trace and has no effect on register state.
    ''' </summary>
    Private Sub DetailedSettings87797_GotFocus(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.GotFocus
        System.Diagnostics.Debug.WriteLine("got focus")
    End Sub

    ''' <summary>
    ''' Fills every control from the device when the form loads, so the form opens showing current
    ''' register contents.
    ''' </summary>
    Private Sub DetailedSettings87797_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Create an instance of a new VScrollBar.
        Dim vScrollBar1 As New System.Windows.Forms.VScrollBar()
        vScrollBar1.Dock = System.Windows.Forms.DockStyle.Right


        '+++++++++++++++++++++++++++++
        Read_All_Regs_and_Update_Form()
        '+++++++++++++++++++++++++++++

    End Sub

	''' <summary>
	''' Brings the main form forward, then attaches tooltips to several register controls. The
	''' tooltips therefore exist only after this button has been clicked; clicking again reassigns
	''' the same text.
	''' </summary>
	Private Sub cmd_open_Main_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_open_Main.Click
		Frm_BelnoDex_Interface.Show()
		Frm_BelnoDex_Interface.BringToFront()

        ' These tooltip strings describe how the register bits interact, such as the DSM bypass at
        ' bit 7 and the DSM enable at bit 11.
        ToolTip87797.SetToolTip(reg06_7, "Set to 1 for normal integer mode.  Forces N divide ratio directly from SPI register 3, bypassing the DSM (which may run in the background for diagnostic reasons).  " & "See also Bit 11 to independently enable/disable the DSM core.")
        ToolTip87797.SetToolTip(reg06_8, "DSM is autoseeded based on Bits [1:0] when a new freq setpoint is written.  The alternative is to use whatever pseudo random value is in the phase accumulator from the last channel.")
        ToolTip87797.SetToolTip(reg06_9, "The DSM core can be clocked by either the divided reference, vco, or an exported Mcounter clock.  Aux DSM Core clk select can be sourced from either the VCO divided, or Reference divided.  " & "Ignored if autoclock (Bit 21) is on (and it is chosen based on leakage), or if Bit 10 is on (the exported Mcounter clk with optional delay is used.)")
        ToolTip87797.SetToolTip(reg06_10, "Use either the exported Mcounter clock (potentially delayed) or Aux DSM Core clk for the DSM core.  (Ignored if autoclock (Bit 21) is on)")
        ToolTip87797.SetToolTip(reg06_11, "Enable the clock tree and release reset from the DS modulator. Must be 1 for fractional operation.  DSM bypass (Bit 7) must also be off to use the fractional modulator.")
        ToolTip87797.SetToolTip(reg06_12, "The width of the exported clock from the Mcounter can be doubled from 8 to 16 VCO periods. Only valid for N > 31 (integer) N>34 (frac).  This can prevent the clock from being swallowed in the distribution tree for high freq VCOs.")
        ToolTip87797.SetToolTip(reg06_13, "Extend the low portion of the VCO divided clock from 15 to 31 VCO cycles.  Only valid for N > 31 (integer) N>34 (frac).")

        ToolTip87797.SetToolTip(reg08_5, "If 0 the driver is always off. Otherwise-->  if Reg15d[7] is 1 the driver is always on, if Reg15d[7] is 0 the driver is turned off when an unmatched chip-address is recognized on the SPI port (allowing a shared bus).")
        ToolTip87797.SetToolTip(reg10_2_to_0, "Period should be ~500kHz for accurate tuning. Rdiv setting of 1 does not work if natural Rdivider setting eg 1.")

    End Sub

    ''' <summary>
    ''' Reads registers in ascending order between history markers. Registers 13 and 14 are not read
    ''' here, and the call for register 16 also covers registers 17, 18 and 19.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()

        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")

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

        ' Register 15 is read before the 16–19 group, matching the ascending order used above.
        reg_15_read_and_update_form()
        reg_16_read_and_update_form()


        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")


    End Sub

	Private Sub cmd_reg_16_read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_16_read.Click
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call reg_16_read_and_update_form()
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
	End Sub

	Private Sub cmdVcoSpiGui_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVcoSpiGui.Click

        open_87797_vco_gui()

	End Sub

    ''' <summary>
    ''' Shows the VCO SPI window and preselects its synth register box.
    ''' </summary>
    Sub open_87797_vco_gui()
        McmVcoSpiGui.Show()


        McmVcoSpiGui.BringToFront()
        ' Option Strict Off lets the integer 5 be assigned to Text, where it becomes the string
        ' "5".
        McmVcoSpiGui.txtSynthReg.Text = 5
    End Sub

	''' <summary>
	''' Applies the automatic leakage setting on or off using the VCO-cycles box, then re-reads
	''' register 9 so the form shows what changed.
	''' </summary>
	Private Sub chkAutoLeakAdj_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAutoLeakAdj.CheckedChanged

		' Forces non-numeric or empty text to "0.0" so that the CDbl calls below cannot fail on
		' bad input.
		If Not (IsNumeric(txtVCOcycles.Text)) Or txtVCOcycles.Text = "" Then txtVCOcycles.Text = "0.0"

		If chkAutoLeakAdj.Checked = True Then
			Mod_REGSET_BELNODEX.set_leak_auto(True, CDbl(txtVCOcycles.Text))
			reg_09_read_and_update_form()
		Else
			Mod_REGSET_BELNODEX.set_leak_auto(False, CDbl(txtVCOcycles.Text))
			reg_09_read_and_update_form()
		End If

	End Sub
    ''' <summary>
    ''' Packs three text-box fields into a 16-bit value for register 5. The limits passed, 7, 15 and
    ''' 511, are the largest values for 3-, 4- and 9-bit fields.
    ''' </summary>
    Sub write_to_VCO_Register5()
        Dim regval As Integer
        Dim val1 As Long
        Dim val2 As Long
        Dim val3 As Long

        regval = 0

        '-------Bits[2:0]------
        GetLong_from_MaskedTxtBox(val1, False, reg05_2_to_0, 0, 7, False)

        '-------Bits[6:3]------
        GetLong_from_MaskedTxtBox(val2, False, reg05_6_to_3, 0, 15, False)

        '-------Bits[15:7]------
        GetLong_from_MaskedTxtBox(val3, False, reg05_15_to_7, 0, 511, False)

        ' For example, val1 = 5, val2 = 9 and val3 = 300 give 5 Or 72 Or 38400 = 38477. The
        ' maximum is 65535, which fits in an Integer.
        regval = (regval Or (val1 << 0))
        regval = (regval Or (val2 << 3))
        regval = (regval Or (val3 << 7))

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call WriteRegister(5, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
	End Sub

    ''' <summary>
    ''' Resets the history store and also empties the history window's text box, so the two stay
    ''' consistent.
    ''' </summary>
    Private Sub Button_Clear_Reg_History_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Clear_Reg_History.Click
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""

    End Sub

    ''' <summary>
    ''' Register 12 is a single 14-bit number in bits 0–13, shown as text.
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim regval As ULong
        Dim regnum As Integer
        regnum = 12
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call ReadRegister(regnum, regval, "")
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        reg12_13_to_0.Text = Str(Get_Bit_Slice(regval, 13, 0))

    End Sub
	Private Sub cmd_reg_12_read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_12_read.Click
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Call reg_12_read_and_update_form()
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
	End Sub

	''' <summary>
	''' The limit 16383 equals 2 ^ 14 − 1, the largest value the 14-bit field can hold, and the
	''' value is written without any shift.
	''' </summary>
	Private Sub cmd_reg_12_write_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_reg_12_write.Click

		Dim val As Long
		Dim regnum As Integer
		Dim regval As Long

		regnum = 12

		'-------Bits[13:0]------
		GetLong_from_MaskedTxtBox(val, False, reg12_13_to_0, 0, 16383, False)

		regval = val

		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++
		Call WriteRegister(regnum, regval, "")
		'+++++++++++++++++++++++++++++++++++++++++++++++++++++++

	End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner in screen coordinates. The drag
    ''' flag and the offsets are shared by these three mouse handlers.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    ''' <summary>
    ''' Keeps that offset constant so the form follows the cursor. For example, Left = 100 with the
    ''' cursor at X = 130 gives mousex = 30, and moving the cursor to 200 sets Left to 170.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    ''' <summary>
    ''' Clearing the flag stops MouseMove from repositioning the form.
    ''' </summary>
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub


End Class
