' Builds bit-level views of registers 0 through 7 of a device and moves values between form
' controls and the device through ReadRegister and WriteRegister. For each register, a read
' routine splits the fetched value with Get_Bit_Slice into check boxes, combo boxes and text
' boxes, and also shows the masked raw value in hex. The matching write handler rebuilds the value
' by ORing each control into its bit position, so any bit without a control is written as zero.
' Register 4 also has two buttons that convert its 24-bit value to and from a fraction of 2^24.
Partial Public Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form


#Region "Register 0Bh"

#End Region


#Region "Registers 0Ch-0Fh"

#End Region

#Region "Register 09h"
#End Region

#Region "Register 0Ah"


#End Region



#Region "Register 00h"

    ''' <summary>
    ''' Only bit 5 is taken from the form, so writing register 0 always clears every other bit. No
    ''' read routine exists for this register here.
    ''' </summary>
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim bitslice As Long = &H0
        If reg00_5.Checked = True Then bitslice = bitslice Or &H20

        WriteRegister(0, bitslice, "")
    End Sub

#End Region


#Region "Register 01h"

    ''' <summary>
    ''' Each check box reg01_N mirrors bit N, at the same positions the write handler below ORs back
    ''' in.
    ''' </summary>
    Private Sub reg_01_read_and_update_form()
        Dim reg01 As ULong
        ReadRegister(1, reg01, "")
        reg01_0.Checked = Get_Bit_Slice(reg01, 0, 0)
        reg01_1.Checked = Get_Bit_Slice(reg01, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(reg01, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(reg01, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(reg01, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(reg01, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(reg01, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(reg01, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(reg01, 8, 8)
        ' The hex box shows bits 8 through 0 together, so the largest value displayed is 1FF.
        TextBoxReg1.Text = Hex(Get_Bit_Slice(reg01, 8, 0))
    End Sub

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Rebuilds the 9-bit value from the nine check boxes. For example, checking only reg01_0 and
    ''' reg01_5 gives &amp;H1 Or &amp;H20 = &amp;H21 (33).
    ''' </summary>
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Dim reg01_mdiv As Integer

        reg01_mdiv = &H0
        If reg01_0.Checked = True Then reg01_mdiv = reg01_mdiv Or &H1
        If reg01_1.Checked = True Then reg01_mdiv = reg01_mdiv Or &H2
        If reg01_2.Checked = True Then reg01_mdiv = reg01_mdiv Or &H4
        If reg01_3.Checked = True Then reg01_mdiv = reg01_mdiv Or &H8
        If reg01_4.Checked = True Then reg01_mdiv = reg01_mdiv Or &H10
        If reg01_5.Checked = True Then reg01_mdiv = reg01_mdiv Or &H20
        If reg01_6.Checked = True Then reg01_mdiv = reg01_mdiv Or &H40
        If reg01_7.Checked = True Then reg01_mdiv = reg01_mdiv Or &H80
        If reg01_8.Checked = True Then reg01_mdiv = reg01_mdiv Or &H100

        WriteRegister(1, reg01_mdiv, "")

    End Sub

#End Region

#Region "Register 02h"

    Private Sub reg_02_read_and_update_form()
        Dim reg02 As Long
        ReadRegister(2, reg02, "")
        ' Str adds a leading space for non-negative numbers, so the decimal box text starts with a
        ' space.
        reg02_13_to_0.Text = Str(Get_Bit_Slice(reg02, 13, 0))
        TextBoxReg2.Text = Hex(Get_Bit_Slice(reg02, 13, 0))
    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Dim reg02_rdiv As Integer

        ' Accepts 1 to 16383 (2^14 - 1, bits 13 through 0), so zero is rejected. The False flag
        ' here matches a box that the read routine fills in decimal. The reg04 and reg05 calls
        ' pass True for boxes filled in hex.
        GetLong_from_MaskedTxtBox(reg02_rdiv, False, reg02_13_to_0, 1, 16383, False)

        WriteRegister(2, reg02_rdiv, "")
    End Sub

#End Region

#Region "Register 03h"

    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        Dim bitslice As Integer

        ' Accepts 0 to 524287 (2^19 - 1), which covers bits 18 through 0, the bits the read
        ' routine shows.
        GetLong_from_MaskedTxtBox(bitslice, False, reg03_18_to_0, 0, 524287, False)

        WriteRegister(3, bitslice, "")
    End Sub

    Private Sub reg_03_read_and_update_form()
        Dim reg03 As Long
        ReadRegister(3, reg03, "")
        reg03_18_to_0.Text = Str(Get_Bit_Slice(reg03, 18, 0))
        TextBoxReg3.Text = Hex(Get_Bit_Slice(reg03, 18, 0))
    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub


#End Region



#Region "Register 06h"

#End Region

#Region "Register 07h"

#End Region

#Region "Register 04h"

    Private Sub reg_04_read_and_update_form()
        Dim reg04 As Long
        ReadRegister(4, reg04, "")
        ' The same 24-bit value is shown twice: as hex, and as a fraction of 2^24. For example,
        ' &H400000 = 4194304 shows as 0.25.
        reg04_23_to_0.Text = Hex(reg04)
        Dim reg04_frac As Object
        reg04_frac = reg04 / (2 ^ 24)
        reg04_23_to_0frac.Text = reg04_frac

        TextBoxReg4.Text = Hex(reg04)
    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        Dim reg04_ndiv As Integer = 0
        ' Accepts 0 to 16777215 (2^24 - 1), the full range of the hex box that the read routine
        ' fills.
        GetLong_from_MaskedTxtBox(reg04_ndiv, True, reg04_23_to_0, 0, 16777215, False)

        WriteRegister(4, reg04_ndiv, "")
    End Sub


    ''' <summary>
    ''' Turns the fraction box into the hex box without touching the device. The user still has to
    ''' press write afterwards.
    ''' </summary>
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo L0

        ' The text is coerced to a number, scaled by 2^24, and rounded when stored as Integer. For
        ' example, 0.5 gives 8388608, which shows as 800000. Non-numeric text raises an error that
        ' jumps to OnErrorEvent.
        Dim reg04_val As Integer = (reg04_23_to_0frac.Text * (2 ^ 24))
        reg04_23_to_0.Text = Hex(reg04_val)
        Exit Sub
L0:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Inverse of the fraction-to-hex button. The hex text is turned into an integer and divided by
    ''' 2^24, so 800000 gives 0.5.
    ''' </summary>
    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        On Error GoTo L0
        Dim frac As Double = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / (2 ^ 24)
        reg04_23_to_0frac.Text = frac
        Exit Sub
L0:
        OnErrorEvent()
    End Sub

#End Region

#Region "Register 05h"

    Private Sub reg_05_read_and_update_form()
        Dim reg05 As Long
        ReadRegister(5, reg05, "")
        ' Both boxes show bits 15 through 0 in hex, and the write handler reads reg5_15_to_0 back
        ' with its hex flag set.
        reg5_15_to_0.Text = Hex(Get_Bit_Slice(reg05, 15, 0))
        TextBoxReg5.Text = Hex(Get_Bit_Slice(reg05, 15, 0))
    End Sub

    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click
        reg_05_read_and_update_form()
    End Sub

    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click
        Dim reg05_refdiv As Integer

        ' Accepts 1 to 65535 (2^16 - 1, bits 15..0 shown on read); zero is rejected.
        GetLong_from_TxtBox(reg05_refdiv, True, reg5_15_to_0, 1, 65535, False)

        WriteRegister(5, reg05_refdiv, "")
    End Sub

#End Region

#Region "Register 06h"

    Private Sub reg_06_read_and_update_form()
        Dim reg06 As ULong
        ReadRegister(6, reg06, "")
        ' Each two-bit field (bits 3-2, 17-16, 20-19) picks combo entry 0 to 3, matching the
        ' shifts used in the write handler.
        reg06_3_to_2.SelectedIndex = Str(Get_Bit_Slice(reg06, 3, 2))
        reg06_7.Checked = Get_Bit_Slice(reg06, 7, 7)
        reg06_8.Checked = Get_Bit_Slice(reg06, 8, 8)
        reg06_9.Checked = Get_Bit_Slice(reg06, 9, 9)
        reg06_10.Checked = Get_Bit_Slice(reg06, 10, 10)
        reg06_11.Checked = Get_Bit_Slice(reg06, 11, 11)

        reg06_17_to_16.SelectedIndex = Str(Get_Bit_Slice(reg06, 17, 16))
        reg06_18.Checked = Get_Bit_Slice(reg06, 18, 18)
        reg06_20_to_19.SelectedIndex = Str(Get_Bit_Slice(reg06, 20, 19))
        reg06_21.Checked = Get_Bit_Slice(reg06, 21, 21)
        reg06_22.Checked = Get_Bit_Slice(reg06, 22, 22)

        ' The hex box includes bits 0-1, 4-6 and 12-15, which have no control. Those bits are
        ' therefore visible here but written back as zero.
        TextBoxReg6.Text = Hex(Get_Bit_Slice(reg06, 22, 0))
    End Sub

    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Any runtime error while building or writing the value jumps to OnErrorEvent, and then no
    ''' write takes place.
    ''' </summary>
    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        ' Write register 6
        On Error GoTo L0

        Dim reg06_value As Long = &H0

        ' Combo indexes are shifted straight into their field. For example, index 2 in
        ' reg06_3_to_2 contributes 2 << 2 = 8.
        reg06_value = reg06_value Or (reg06_3_to_2.SelectedIndex << 2)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_7.Checked) << 7)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_8.Checked) << 8)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_9.Checked) << 9)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_10.Checked) << 10)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_11.Checked) << 11)
        reg06_value = reg06_value Or (reg06_17_to_16.SelectedIndex << 16)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_18.Checked) << 18)
        reg06_value = reg06_value Or (reg06_20_to_19.SelectedIndex << 19)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_21.Checked) << 21)
        reg06_value = reg06_value Or (Bool_to_Int(reg06_22.Checked) << 22)

        WriteRegister(6, reg06_value, "")

        Exit Sub
L0:
        OnErrorEvent()
    End Sub
    ''' <summary>
    ''' Maps True to 1 rather than the Visual Basic numeric value of True, which is -1. Shifting -1
    ''' would set every bit from the target position upward instead of a single bit.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool = True Then
            Bool_to_Int = 1
        Else
            Bool_to_Int = 0
        End If
    End Function


#End Region

#Region "Register 07h"


    Private Sub reg_07_read_and_update_form()
        Dim reg07 As ULong
        ReadRegister(7, reg07, "")
        ' Bits 2-0, 7-5 and 18-16 are three-bit fields, so those combos select 0 to 7. Bits 9-8
        ' and 13-12 are two-bit fields with 0 to 3.
        reg07_2_to_0.SelectedIndex = Get_Bit_Slice(reg07, 2, 0)
        reg07_7_to_5.SelectedIndex = Get_Bit_Slice(reg07, 7, 5)
        reg07_9_to_8.SelectedIndex = Get_Bit_Slice(reg07, 9, 8)
        reg07_13_to_12.SelectedIndex = Get_Bit_Slice(reg07, 13, 12)
        reg07_18_to_16.SelectedIndex = Get_Bit_Slice(reg07, 18, 16)
        reg07_10.Checked = Get_Bit_Slice(reg07, 10, 10)
        reg07_11.Checked = Get_Bit_Slice(reg07, 11, 11)
        reg07_14.Checked = Get_Bit_Slice(reg07, 14, 14)
        reg07_15.Checked = Get_Bit_Slice(reg07, 15, 15)
        reg07_19.Checked = Get_Bit_Slice(reg07, 19, 19)
        reg07_20.Checked = Get_Bit_Slice(reg07, 20, 20)
        reg07_21.Checked = Get_Bit_Slice(reg07, 21, 21)
        ' Bits 3 and 4 show up only in this hex box. No control holds them, so writing register 7
        ' clears them.
        TextBoxReg7.Text = Hex(Get_Bit_Slice(reg07, 21, 0))
    End Sub

    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub

    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo L0

        Dim reg07_value As Integer = &H0

        ' Fields are ORed in at their bit offsets. For example, index 5 in reg07_7_to_5 adds 5 <<
        ' 5 = &HA0, and checking reg07_10 adds &H400.
        reg07_value = reg07_value Or (reg07_2_to_0.SelectedIndex << 0)
        reg07_value = reg07_value Or (reg07_7_to_5.SelectedIndex << 5)
        reg07_value = reg07_value Or (reg07_9_to_8.SelectedIndex << 8)
        If reg07_10.Checked = True Then reg07_value = reg07_value Or &H400
        If reg07_11.Checked = True Then reg07_value = reg07_value Or &H800
        reg07_value = reg07_value Or (reg07_13_to_12.SelectedIndex << 12)
        If reg07_14.Checked = True Then reg07_value = reg07_value Or &H4000
        If reg07_15.Checked = True Then reg07_value = reg07_value Or &H8000
        reg07_value = reg07_value Or (reg07_18_to_16.SelectedIndex << 16)
        If reg07_19.Checked = True Then reg07_value = reg07_value Or &H80000
        If reg07_20.Checked = True Then reg07_value = reg07_value Or &H100000
        If reg07_21.Checked = True Then reg07_value = reg07_value Or &H200000

        WriteRegister(7, reg07_value, "")

        Exit Sub
L0:
        OnErrorEvent()

    End Sub

#End Region


End Class
