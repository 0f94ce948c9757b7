' Reads and writes the device registers 1, 3, 4, 6, 9 and 11 and maps their bit fields to form
' controls. Most read routines call ReadRegister into a Long and split it with Get_Bit_Slice into
' checkboxes, combo indices or text boxes. Register 4 is instead shown whole, as hex and as a
' fraction of 2^24. The write handlers for registers 1, 3, 4, 6 and 9 rebuild a value from those
' same controls and pass it to WriteRegister. The form controls are the only shared state, so a
' write sends whatever the controls hold, whether or not a read came first. Option Strict Off lets
' the numeric slices convert implicitly into Checked, SelectedIndex and Text.
Option Strict Off
Option Explicit On

#Region "Imports"
Imports BelnoDex.ASCII_Hex_String
#End Region


Partial Class DetailedSettings750
	Inherits System.Windows.Forms.Form

#Region "R1"
	Private Sub reg_01_read_and_update_form()
		Dim Reg_Val As Long

        ' Reg_Val is never assigned here, so the code relies on ReadRegister leaving the register
        ' contents in it; only bits 0 to 23 are shown.
        ReadRegister(1, Reg_Val, "")

		'----------------------------------------------------------------
		reg01_0.Checked = Get_Bit_Slice(Reg_Val, 0, 0)
        ' Each single-bit slice is 0 or 1 and converts to Boolean for Checked; checkbox reg01_n
        ' shows bit n, the same order the write handler uses with mask 2^n.
        reg01_1.Checked = Get_Bit_Slice(Reg_Val, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(Reg_Val, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(Reg_Val, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(Reg_Val, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(Reg_Val, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(Reg_Val, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(Reg_Val, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(Reg_Val, 8, 8)
        reg01_9.Checked = Get_Bit_Slice(Reg_Val, 9, 9)
        reg01_10.Checked = Get_Bit_Slice(Reg_Val, 10, 10)
        reg01_11.Checked = Get_Bit_Slice(Reg_Val, 11, 11)
        reg01_12.Checked = Get_Bit_Slice(Reg_Val, 12, 12)
        reg01_13.Checked = Get_Bit_Slice(Reg_Val, 13, 13)
        reg01_14.Checked = Get_Bit_Slice(Reg_Val, 14, 14)
        reg01_15.Checked = Get_Bit_Slice(Reg_Val, 15, 15)
        reg01_16.Checked = Get_Bit_Slice(Reg_Val, 16, 16)
        reg01_17.Checked = Get_Bit_Slice(Reg_Val, 17, 17)
        reg01_18.Checked = Get_Bit_Slice(Reg_Val, 18, 18)
        reg01_19.Checked = Get_Bit_Slice(Reg_Val, 19, 19)
        reg01_20.Checked = Get_Bit_Slice(Reg_Val, 20, 20)
        reg01_21.Checked = Get_Bit_Slice(Reg_Val, 21, 21)
        reg01_22.Checked = Get_Bit_Slice(Reg_Val, 22, 22)
        reg01_23.Checked = Get_Bit_Slice(Reg_Val, 23, 23)

	End Sub

	Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
		reg_01_read_and_update_form()
	End Sub
#End Region

#Region "R9"
	Private Sub reg_09_read_and_update_form()
		Dim Reg_Val As Long


        ReadRegister(9, Reg_Val, "")

        ' Multi-bit fields become combo indices, so item order must follow the field codes; for
        ' example, bits 4..2 holding 5 select the sixth item. Bits 0, 1, 5 and 6 are not shown.
        reg09_4_to_2.SelectedIndex = Get_Bit_Slice(Reg_Val, 4, 2)
        reg09_9_to_7.SelectedIndex = Get_Bit_Slice(Reg_Val, 9, 7)
        reg09_13_to_10.SelectedIndex = Get_Bit_Slice(Reg_Val, 13, 10)
        reg09_17_to_14.SelectedIndex = Get_Bit_Slice(Reg_Val, 17, 14)
        reg09_20_to_18.SelectedIndex = Get_Bit_Slice(Reg_Val, 20, 18)
        reg09_23_to_21.SelectedIndex = Get_Bit_Slice(Reg_Val, 23, 21)
	End Sub

	Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
		reg_09_read_and_update_form()
	End Sub

#End Region

#Region "R11"
	Private Sub reg_11_read_and_update_form()
		Dim Reg_Val As Long

        ' Bits 2..0 appear as a number in a text box, and bits 3 to 9 appear as checkboxes; bits
        ' above 9 are not displayed.
        ReadRegister(11, Reg_Val, "")

		'---------------------------------------------------------------
		reg11_2_to_0.Text = Get_Bit_Slice(Reg_Val, 2, 0)
		reg11_3.Checked = Get_Bit_Slice(Reg_Val, 3, 3)
		reg11_4.Checked = Get_Bit_Slice(Reg_Val, 4, 4)
		reg11_5.Checked = Get_Bit_Slice(Reg_Val, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(Reg_Val, 6, 6)
        reg11_7.Checked = Get_Bit_Slice(Reg_Val, 7, 7)
        reg11_8.Checked = Get_Bit_Slice(Reg_Val, 8, 8)
		reg11_9.Checked = Get_Bit_Slice(Reg_Val, 9, 9)

	End Sub

	Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
		reg_11_read_and_update_form()
	End Sub
#End Region

#Region "R6"
	Private Sub reg_06_read_and_update_form()
		Dim Reg_Val As Long

        ' Str puts a leading space before non-negative numbers, so a slice of 7 shows as " 7"; the
        ' CLng calls in the write handler accept that form back.
        ReadRegister(6, Reg_Val, "")

		'----------------------------------------------------------------
		reg06_3_to_0.Text = Str(Get_Bit_Slice(Reg_Val, 3, 0))
		reg06_7_to_4.Text = Str(Get_Bit_Slice(Reg_Val, 7, 4))
		' The Str result is converted back to a number to set SelectedIndex, which Option Strict
		' Off allows.
		reg06_9_to_8.SelectedIndex = Str(Get_Bit_Slice(Reg_Val, 9, 8))
		reg06_10.Checked = Get_Bit_Slice(Reg_Val, 10, 10)
	
		reg06_11.Checked = Get_Bit_Slice(Reg_Val, 11, 11)
		reg06_12.Checked = Get_Bit_Slice(Reg_Val, 12, 12)
		reg06_13.Checked = Get_Bit_Slice(Reg_Val, 13, 13)
		reg06_14.Checked = Get_Bit_Slice(Reg_Val, 14, 14)
		reg06_15.Checked = Get_Bit_Slice(Reg_Val, 15, 15)
		reg06_16.Checked = Get_Bit_Slice(Reg_Val, 16, 16)
		reg06_17.Checked = Get_Bit_Slice(Reg_Val, 17, 17)
		reg06_18.Checked = Get_Bit_Slice(Reg_Val, 18, 18)
		reg06_19.Checked = Get_Bit_Slice(Reg_Val, 19, 19)
		reg06_23_to_20.Text = Str(Get_Bit_Slice(Reg_Val, 23, 20))
	End Sub

	Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
		reg_06_read_and_update_form()
	End Sub

#End Region

#Region "R4"
	Private Sub reg_04_read_and_update_form()
		Dim Reg_Val As Long
		Dim Reg_Frac As Double

        ' Hex prints without leading zeros, so &H001000 shows as "1000". The fraction divides by
        ' 2^24; for example, 8388608 (&H800000) gives 0.5.
        ReadRegister(4, Reg_Val, "")

        'Converts 24bit long to HexaDecimal value
		reg04_23_to_0.Text = Hex(Reg_Val)

        '------------------------------------------------------------------------------------
        'To show the value as a fraction in reg04_23_to_0frac.Text, we 
        'need to change this 24bit Hex to a decimal value (24bit Fraction).
        '------------------------------------------------------------------------------------
        Reg_Frac = Reg_Val / 2 ^ 24
        'Displaying the value in reg04_23_to_0frac.Text
		reg04_23_to_0frac.Text = Reg_Frac

	End Sub

	Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
		reg_04_read_and_update_form()
	End Sub

	Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click

		Dim Reg_Frac As Double
        ' Any failure while converting the hex text jumps to OnErrorEvent instead of updating the
        ' fraction box.
        On Error GoTo Error_Routine

        '------------------------------------------------------------------------------------
        'Converts the HEX into Decimal and finally the Value 
        'Which is accepted by the form:
        '------------------------------------------------------------------------------------
        Reg_Frac = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / 2 ^ 24

		'Displays the Decimal value in the form
		reg04_23_to_0frac.Text = Reg_Frac

        ' Exit Sub stops a successful conversion from falling through into the error routine.
        Exit Sub
Error_Routine:
        OnErrorEvent()

	End Sub

	''' <summary>
	''' Only the form is updated, not the device. The fraction is scaled by 2^24 and rounded by
	''' CInt; for example, 0.25 gives 4194304 and shows "400000". Non-numeric text raises an error,
	''' which goes to OnErrorEvent.
	''' </summary>
	Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
		Dim Reg_Val As Long
		On Error GoTo Error_Routine

		'Multiplies the Decimal Value with the 2^24 to get the HEX value from the Decimal
		Reg_Val = CInt(reg04_23_to_0frac.Text * 2 ^ 24)
		
        'Decimal value is converted to HEX and HEX value is displayed in the form
		reg04_23_to_0.Text = Hex(Reg_Val)

		Exit Sub
		
Error_Routine:
        OnErrorEvent()

	End Sub
#End Region

#Region "R3"
	Private Sub reg_03_read_and_update_form()
		Dim Reg_Val As Long

        ' Only bits 15..0 are shown, in decimal with Str's leading space.
        ReadRegister(3, Reg_Val, "")
        reg03_15_to_0.Text = Str(Get_Bit_Slice(Reg_Val, 15, 0))

	End Sub

	Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
		reg_03_read_and_update_form()
	End Sub
#End Region


#Region "R1 write"
	''' <summary>
	''' Starting from zero means every unchecked box clears its bit. For example, with boxes 0 and 4
	''' checked the value is 1 Or 16 = 17 (&amp;H11).
	''' </summary>
	Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
		Dim Reg_Val As Long


		Reg_Val = 0
		If reg01_0.Checked Then Reg_Val = Reg_Val Or 1
		If reg01_1.Checked Then Reg_Val = Reg_Val Or 2
		If reg01_2.Checked Then Reg_Val = Reg_Val Or 4
		If reg01_3.Checked Then Reg_Val = Reg_Val Or 8
		If reg01_4.Checked Then Reg_Val = Reg_Val Or 16
		If reg01_5.Checked Then Reg_Val = Reg_Val Or 32
		If reg01_6.Checked Then Reg_Val = Reg_Val Or 64
		If reg01_7.Checked Then Reg_Val = Reg_Val Or 128
		If reg01_8.Checked Then Reg_Val = Reg_Val Or 256
		If reg01_9.Checked Then Reg_Val = Reg_Val Or 512
		If reg01_10.Checked Then Reg_Val = Reg_Val Or 1024
		If reg01_11.Checked Then Reg_Val = Reg_Val Or 2048
		If reg01_12.Checked Then Reg_Val = Reg_Val Or 4096
		If reg01_13.Checked Then Reg_Val = Reg_Val Or 8192
		If reg01_14.Checked Then Reg_Val = Reg_Val Or 16384
		If reg01_15.Checked Then Reg_Val = Reg_Val Or 32768
		If reg01_16.Checked Then Reg_Val = Reg_Val Or 65536
		If reg01_17.Checked Then Reg_Val = Reg_Val Or 131072
		If reg01_18.Checked Then Reg_Val = Reg_Val Or 262144
		If reg01_19.Checked Then Reg_Val = Reg_Val Or 524288
		If reg01_20.Checked Then Reg_Val = Reg_Val Or 1048576
		If reg01_21.Checked Then Reg_Val = Reg_Val Or 2097152
		If reg01_22.Checked Then Reg_Val = Reg_Val Or 4194304
		If reg01_23.Checked Then Reg_Val = Reg_Val Or 8388608

        WriteRegister(1, Reg_Val, "")
	End Sub
#End Region

#Region "R9 write"
	Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
		Dim Reg_Val As Long
		Reg_Val = 0
		' Each index is shifted to the low bit of its field, for example index 3 in reg09_9_to_7
		' gives 3 << 7 = 384. Bits 0, 1, 5 and 6 are always written as 0.
		Reg_Val = Reg_Val Or (reg09_4_to_2.SelectedIndex << 2)
        Reg_Val = Reg_Val Or (reg09_9_to_7.SelectedIndex << 7)
		Reg_Val = Reg_Val Or (reg09_13_to_10.SelectedIndex << 10)
		Reg_Val = Reg_Val Or (reg09_17_to_14.SelectedIndex << 14)
		Reg_Val = Reg_Val Or (reg09_20_to_18.SelectedIndex << 18)
		Reg_Val = Reg_Val Or (reg09_23_to_21.SelectedIndex << 21)
		
		WriteRegister(9, Reg_Val, "")
	End Sub
#End Region

#Region "R6 write"
	Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
		Dim Reg_Val As Long

		' Any text that CLng cannot parse sends control to OnErrorEvent, and nothing is written.
		On Error GoTo Error_Routine

		Reg_Val = 0

        ' Text values are not masked to their field width, so a wide value spills into the next
        ' field; for example, 20 (binary 10100) in reg06_3_to_0 sets bit 4, which is inside the
        ' reg06_7_to_4 field.
        Reg_Val = Reg_Val Or (CLng(reg06_3_to_0.Text) << 0)
		Reg_Val = Reg_Val Or (CLng(reg06_7_to_4.Text) << 4)
        Reg_Val = Reg_Val Or (CLng(reg06_9_to_8.SelectedIndex) << 8)
        ' Each checkbox result from Bool_to_Int is shifted to bits 10 to 19, matching the
        ' single-bit reads in reg_06_read_and_update_form.
        Reg_Val = Reg_Val Or (Bool_to_Int(reg06_10.Checked) << 10)
        Reg_Val = Reg_Val Or (Bool_to_Int(reg06_11.Checked) << 11)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_12.Checked) << 12)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_13.Checked) << 13)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_14.Checked) << 14)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_15.Checked) << 15)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_16.Checked) << 16)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_17.Checked) << 17)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_18.Checked) << 18)
		Reg_Val = Reg_Val Or (Bool_to_Int(reg06_19.Checked) << 19)
        ' Bits 23..20 come from a text field and are not masked either.
        Reg_Val = Reg_Val Or (CLng(reg06_23_to_20.Text) << 20)

        WriteRegister(6, Reg_Val, "")

		' Exit Sub keeps a successful write from running the error routine.
		Exit Sub
Error_Routine:
        OnErrorEvent()

	End Sub
#End Region

#Region "R4 write"
	Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
		Dim Reg_Val As Long

        On Error GoTo Error_Routine

        Reg_Val = 0

		' Only the hex box is sent. A value typed into the fraction box reaches the device only
		' after cmd_reg_04_fractohex has copied it into the hex box.
		Reg_Val = Convert_ASCII_To_Integer(reg04_23_to_0.Text)

        WriteRegister(4, Reg_Val, "")
        
		Exit Sub

Error_Routine:
        OnErrorEvent()

	End Sub
#End Region

#Region "R3 write"
	Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
		Dim Reg_Val As Long

		On Error GoTo Error_Routine

		Reg_Val = 0

		' The decimal text, including the leading space that Str adds on read, is parsed by CLng
		' and is not limited to 16 bits.
		Reg_Val = CLng(reg03_15_to_0.Text)

        WriteRegister(3, Reg_Val, "")

		Exit Sub
Error_Routine:
        OnErrorEvent()

    End Sub
#End Region

End Class
