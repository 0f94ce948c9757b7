' Drives a register editor for a VCO over SPI. Picking a family in combo_Fixed_Freq fills the
' VCOREG label table and the VCOREG_DEF default strings, and picking an address in combo_regaddr
' copies one register's labels and defaults onto nine bit check boxes. Those boxes and txtdec
' mirror each other as one 9-bit value, and Btn_Write packs chip ID, address and that value into a
' single word for WriteRegister. A second panel edits three register words kept as hex strings in
' GLB_VCO_DISPLAY_REG_CONTENT (entries 0, 1 and 2 for TextBoxReg2, TextBoxReg3 and
' TextBoxReister7); update_vco_gui loads them into the controls. Each control handler then changes
' its bit field, writes the word, stores the new hex back and tints the written box LightGreen
' while the other two go White.
Imports System.Math

Public Class McmVcoSpiGui

    ''' <summary>
    ''' The VCO families, in the order of combo_Fixed_Freq's items.
    ''' </summary>
    Public Enum VCO_FAMILY
        FIXED
        TRI_BAND
        WIDEBAND
        WIDEBAND_3_3
    End Enum

    ''' <summary>
    ''' Label table indexed as (register address, bit number). VCOIO_DEFINE resets rows 0-15 and
    ''' columns 0-9 to "x" before filling the rows its family defines, so any bit it leaves alone
    ''' appears on its check box as "n: x". Only columns 0-8 are read by VCOIO_descupdate, one per
    ''' bit box.
    ''' </summary>
    Dim VCOREG(16, 9) As String
    ''' <summary>
    ''' Default value per register as a nine-character string of 0s and 1s, most significant bit
    ''' first: character 1 is bit 8 and character 9 is bit 0. For example "000100000" has only bit 5
    ''' set, which is 32 once applied to the bit boxes. VCOIO_descupdate refuses any entry that is
    ''' not exactly nine characters long.
    ''' </summary>
    Dim VCOREG_DEF(15) As String
    Dim old_div_ratio As Int64

    ''' <summary>
    ''' Rebuilds the label and default tables and the address list for one family, passed as a
    ''' VCO_FAMILY value (the index of combo_Fixed_Freq). Three Select blocks run in order: chip ID
    ''' choice, the per-family tables, then the TRI_BAND overrides, so entries from the last block
    ''' replace the shared FIXED/TRI_BAND ones.
    ''' </summary>
    Public Sub VCOIO_DEFINE(ByVal vcofamily As Integer)

        Dim i As Integer
        Dim j As Integer

        ' Every row is wiped first so labels and defaults from the previously selected family
        ' cannot carry over into registers the new family leaves undefined; such registers default
        ' to all zeros.
        For i = 0 To 15 Step 1
            VCOREG_DEF(i) = "000000000"
            For j = 0 To 9 Step 1
                VCOREG(i, j) = "x"
            Next
        Next

        ' The decoded-field displays start hidden; show_reg0_lables turns them back on for the
        ' wideband families when register 0 or 2 is selected.
        Me.TextBox_vco_sel.Visible = False
        Me.TextBox_reg_1_5_display.Visible = False
        Me.Label_reg0_1_5.Visible = False
        Me.Label_reg0_b6_7.Visible = False


        ' The fixed-frequency and tri-band families start with chip ID index 5, the two wideband
        ' families with index 0; Btn_Write places this index in the low bits of the SPI word.
        Select Case vcofamily
            Case VCO_FAMILY.FIXED, VCO_FAMILY.TRI_BAND
                Me.combo_chipid.SelectedIndex = 5
            Case VCO_FAMILY.WIDEBAND, VCO_FAMILY.WIDEBAND_3_3
                Me.combo_chipid.SelectedIndex = 0
        End Select

        Select Case vcofamily
            Case VCO_FAMILY.FIXED, VCO_FAMILY.TRI_BAND
                ' Each branch clears the list and inserts sixteen addresses, 0 to 15, so an item's
                ' position equals its register address; Btn_Write and
                ' combo_regaddr_SelectedIndexChanged use SelectedIndex directly as the address.
                Me.combo_regaddr.Items.Clear()

                Me.combo_regaddr.Items.Insert(0, "0: Tuning")
                Me.combo_regaddr.Items.Insert(1, "1: Enables")
                Me.combo_regaddr.Items.Insert(2, "2: Control")
                Me.combo_regaddr.Items.Insert(3, "3: Control")
                Me.combo_regaddr.Items.Insert(4, "4:")
                Me.combo_regaddr.Items.Insert(5, "5:")
                Me.combo_regaddr.Items.Insert(6, "6:")
                Me.combo_regaddr.Items.Insert(7, "7:")
                Me.combo_regaddr.Items.Insert(8, "8:")
                Me.combo_regaddr.Items.Insert(9, "9:")
                Me.combo_regaddr.Items.Insert(10, "10:")
                Me.combo_regaddr.Items.Insert(11, "11:")
                Me.combo_regaddr.Items.Insert(12, "12:")
                Me.combo_regaddr.Items.Insert(13, "13:")
                Me.combo_regaddr.Items.Insert(14, "14:")
                Me.combo_regaddr.Items.Insert(15, "15:")


                VCOREG(0, 0) = "Preset VCO vtune voltage"
                VCOREG(0, 1) = "Cap tuning word bit 0 (0)"
                VCOREG(0, 2) = "Cap tuning word bit 1 (0)"
                VCOREG(0, 3) = "Cap tuning word bit 2 (0)"
                VCOREG(0, 4) = "Cap tuning word bit 3 (0)"
                VCOREG(0, 5) = "Cap tuning word bit 4 (0)"
                VCOREG(0, 6) = "Cap tuning word bit 5 (optional)"
                VCOREG(0, 7) = "Cap tuning word bit 6 (optional)"
                VCOREG(0, 8) = "Cap tuning word bit 7 (optional)"
                VCOREG_DEF(0) = "000100000"

                VCOREG(1, 4) = "PLL buffer en"
                VCOREG(1, 5) = "Divider enable(if applicable)"
                VCOREG(1, 6) = "RF Buffer enable"
                VCOREG(1, 7) = "VCO core enable"
                VCOREG(1, 8) = "Global En"
                ' Sets bits 8 down to 4, the five enable bits labelled in this register; the
                ' unlabelled bits 0-3 stay clear.
                VCOREG_DEF(1) = "111110000"


                VCOREG(2, 0) = "PLL buffer bias[0]"
                VCOREG(2, 1) = "PLL buffer bias[1]"
                VCOREG(2, 2) = "Div bias[0] (if applicable)"
                VCOREG(2, 3) = "Div bias[1] (if applicable)"
                VCOREG(2, 4) = "RF buffer bias[0]"
                VCOREG(2, 5) = "RF buffer bias[1]"
                VCOREG_DEF(2) = "000010101"


                VCOREG(3, 5) = "Temp comp [0]"
                VCOREG(3, 6) = "Temp comp [1]"
                VCOREG(3, 7) = "PLL buffer gain[0]"
                VCOREG(3, 8) = "PLL buffer gain[1]"
                VCOREG_DEF(3) = "010100000"

            Case VCO_FAMILY.WIDEBAND
                Me.combo_regaddr.Items.Clear()

                Me.combo_regaddr.Items.Insert(0, "0: Tune/VCO sel")
                Me.combo_regaddr.Items.Insert(1, "1: Enable")
                Me.combo_regaddr.Items.Insert(2, "2: Gain/DivRat")
                Me.combo_regaddr.Items.Insert(3, "3: Modes")
                Me.combo_regaddr.Items.Insert(4, "4: Cal/Bias")
                Me.combo_regaddr.Items.Insert(5, "5: CF Cal")
                Me.combo_regaddr.Items.Insert(6, "6: MSB Cal")
                Me.combo_regaddr.Items.Insert(7, "7:")
                Me.combo_regaddr.Items.Insert(8, "8:")
                Me.combo_regaddr.Items.Insert(9, "9:")
                Me.combo_regaddr.Items.Insert(10, "10:")
                Me.combo_regaddr.Items.Insert(11, "11:")
                Me.combo_regaddr.Items.Insert(12, "12:")
                Me.combo_regaddr.Items.Insert(13, "13:")
                Me.combo_regaddr.Items.Insert(14, "14:")
                Me.combo_regaddr.Items.Insert(15, "15:")

                VCOREG(0, 0) = "Cal enable"
                VCOREG(0, 1) = "Cap tuning word bit 0 (0)"
                VCOREG(0, 2) = "Cap tuning word bit 1 (0)"
                VCOREG(0, 3) = "Cap tuning word bit 2 (0)"
                VCOREG(0, 4) = "Cap tuning word bit 3 (0)"
                VCOREG(0, 5) = "Cap tuning word bit 4 (0)"
                VCOREG(0, 6) = "x"
                ' Bits 7 and 8 are the pair set_vco_reg_text_displays decodes into the VCO name
                ' shown in TextBox_vco_sel.
                VCOREG(0, 7) = "VCO select bit0"
                VCOREG(0, 8) = "VCO select bit1"
                VCOREG_DEF(0) = "100100000"


                VCOREG(1, 0) = "Master Enable"
                VCOREG(1, 1) = "PLL buffer enable"
                VCOREG(1, 2) = "RF buffer enable"
                VCOREG(1, 3) = "Bypass enable"
                VCOREG(1, 4) = "RF Divider Enable"
                VCOREG(1, 5) = "x"
                VCOREG(1, 6) = "x"
                VCOREG(1, 7) = "x"
                VCOREG(1, 8) = "x"
                VCOREG_DEF(1) = "000011111"

                VCOREG(2, 0) = "Bypass or OFF"
                ' Bits 1-5 form the divide ratio field; set_vco_reg_text_displays reads bits 0-5
                ' together to show Muted, Bypass or an even ratio.
                VCOREG(2, 1) = "Div Rat b1"
                VCOREG(2, 2) = "Div Rat b2"
                VCOREG(2, 3) = "Div Rat b3"
                VCOREG(2, 4) = "Div Rat b4"
                VCOREG(2, 5) = "Div Rat b5"
                VCOREG(2, 6) = "RF buffer gain 0"
                VCOREG(2, 7) = "RF buffer gain 1"
                VCOREG(2, 8) = "Div HF Out enable"
                VCOREG_DEF(2) = "011000001"

                VCOREG(3, 0) = "SE enable or doubler disable"
                VCOREG(3, 1) = "x"
                VCOREG(3, 2) = "Manual select"
                VCOREG(3, 3) = "Rf buffer bias 0"
                VCOREG(3, 4) = "Rf buffer bias 1"
                VCOREG(3, 5) = "x"
                VCOREG(3, 6) = "x"
                VCOREG(3, 7) = "x"
                VCOREG(3, 8) = "x"
                VCOREG_DEF(3) = "001010001"

                VCOREG(4, 0) = "VCO bias 0"
                VCOREG(4, 1) = "VCO bias 1"
                VCOREG(4, 2) = "VCO bias 2"
                VCOREG(4, 3) = "PLL buffer bias 0"
                VCOREG(4, 4) = "PLL buffer bias 1"
                VCOREG(4, 5) = "FndLmtr bias 0"
                VCOREG(4, 6) = "FndLmtr bias 1"
                VCOREG(4, 7) = "Preset Cal 0"
                VCOREG(4, 8) = "Preset Cal 1"
                VCOREG_DEF(4) = "011001001"


                VCOREG(5, 0) = "CF L0"
                VCOREG(5, 1) = "CF L1"
                VCOREG(5, 2) = "CF ML0"
                VCOREG(5, 3) = "CF ML1"
                VCOREG(5, 4) = "CF MH0"
                VCOREG(5, 5) = "CF MH1"
                VCOREG(5, 6) = "CF H0"
                VCOREG(5, 7) = "CF H1"
                VCOREG(5, 8) = "x"
                VCOREG_DEF(5) = "010101010"

                VCOREG(6, 0) = "MSB L0"
                VCOREG(6, 1) = "MSB L1"
                VCOREG(6, 2) = "MSB ML0"
                VCOREG(6, 3) = "MSB ML1"
                VCOREG(6, 4) = "MSB MH0"
                VCOREG(6, 5) = "MSB MH1"
                VCOREG(6, 6) = "MSB H0"
                VCOREG(6, 7) = "MSB H1"
                VCOREG(6, 8) = "x"
                VCOREG_DEF(6) = "011111111"
            Case VCO_FAMILY.WIDEBAND_3_3
                Me.combo_regaddr.Items.Clear()

                Me.combo_regaddr.Items.Insert(0, "0: Tune/VCO sel")
                Me.combo_regaddr.Items.Insert(1, "1: Enable")
                Me.combo_regaddr.Items.Insert(2, "2: Gain/DivRat")
                Me.combo_regaddr.Items.Insert(3, "3: Modes")
                Me.combo_regaddr.Items.Insert(4, "4: Cal/Bias")
                Me.combo_regaddr.Items.Insert(5, "5: CF Cal")
                Me.combo_regaddr.Items.Insert(6, "6: MSB Cal")
                Me.combo_regaddr.Items.Insert(7, "7: GC Detail")
                Me.combo_regaddr.Items.Insert(8, "8:")
                Me.combo_regaddr.Items.Insert(9, "9:")
                Me.combo_regaddr.Items.Insert(10, "10:")
                Me.combo_regaddr.Items.Insert(11, "11:")
                Me.combo_regaddr.Items.Insert(12, "12:")
                Me.combo_regaddr.Items.Insert(13, "13:")
                Me.combo_regaddr.Items.Insert(14, "14:")
                Me.combo_regaddr.Items.Insert(15, "15:")

                VCOREG(0, 0) = "Cal enable"
                VCOREG(0, 1) = "Cap tuning word bit 0 (0)"
                VCOREG(0, 2) = "Cap tuning word bit 1 (0)"
                VCOREG(0, 3) = "Cap tuning word bit 2 (0)"
                VCOREG(0, 4) = "Cap tuning word bit 3 (0)"
                VCOREG(0, 5) = "Cap tuning word bit 4 (0)"
                VCOREG(0, 6) = "x"
                VCOREG(0, 7) = "VCO select bit0"
                VCOREG(0, 8) = "VCO select bit1"
                VCOREG_DEF(0) = "010100000"


                VCOREG(1, 0) = "Global Enable"
                VCOREG(1, 1) = "VCOs En"
                VCOREG(1, 2) = "PLL Buf En"
                VCOREG(1, 3) = "IO Master En"
                VCOREG(1, 4) = "spare"
                VCOREG(1, 5) = "IO RDAC En"
                VCOREG(1, 6) = "AGCMode[0] 00=ON, 01=DisHi"
                VCOREG(1, 7) = "AGCMode[1] 10=DisLo, 11=ON, Mutelo"
                VCOREG(1, 8) = "spare"
                VCOREG_DEF(1) = "111111111"

                VCOREG(2, 0) = "Bypass or OFF"
                VCOREG(2, 1) = "Div Rat b1"
                VCOREG(2, 2) = "Div Rat b2"
                VCOREG(2, 3) = "Div Rat b3"
                VCOREG(2, 4) = "Div Rat b4"
                VCOREG(2, 5) = "Div Rat b5"
                VCOREG(2, 6) = "Pout (2dBper) lsb"
                VCOREG(2, 7) = "Pout (2dBper) msb"
                VCOREG(2, 8) = "spare"
                VCOREG_DEF(2) = "000000001"


                VCOREG(3, 0) = "Floor Perform 0"
                VCOREG(3, 1) = "Floor Perform 1 (11,01 valid)"
                VCOREG(3, 2) = "-ve output en"
                VCOREG(3, 3) = "+ve output en"
                VCOREG(3, 4) = "Use internal term (not lvpecl Rext)"
                VCOREG(3, 5) = "Increase Rout"
                VCOREG(3, 6) = "Mute Depth (1=High)"
                VCOREG(3, 7) = "Mute on 0... 0=ifdiv0, 1=CAL"
                VCOREG(3, 8) = "Mute on 1... 2=CALorSPI0, 3=NOW"
                VCOREG_DEF(3) = "010010010"

                VCOREG(4, 0) = "VCO bias"
                VCOREG(4, 1) = "DivOut bias boost"
                VCOREG(4, 2) = "DivIn  bias boost"
                VCOREG(4, 3) = "PLL buffer bias 0"
                VCOREG(4, 4) = "PLL buffer bias 1"
                VCOREG(4, 5) = "TempPrst Slope 0"
                VCOREG(4, 6) = "TempPrst Slope 1"
                VCOREG(4, 7) = "TempPrst Cal 0"
                VCOREG(4, 8) = "TempPrst Cal 1"
                VCOREG_DEF(4) = "011001001"


                VCOREG(5, 0) = "CF L0"
                VCOREG(5, 1) = "CF L1"
                VCOREG(5, 2) = "CF ML0"
                VCOREG(5, 3) = "CF ML1"
                VCOREG(5, 4) = "CF MH0"
                VCOREG(5, 5) = "CF MH1"
                VCOREG(5, 6) = "CF H0"
                VCOREG(5, 7) = "CF H1"
                VCOREG(5, 8) = "x"
                VCOREG_DEF(5) = "010101010"

                VCOREG(6, 0) = "MSB L0"
                VCOREG(6, 1) = "MSB L1"
                VCOREG(6, 2) = "MSB ML0"
                VCOREG(6, 3) = "MSB ML1"
                VCOREG(6, 4) = "MSB MH0"
                VCOREG(6, 5) = "MSB MH1"
                VCOREG(6, 6) = "MSB H0"
                VCOREG(6, 7) = "MSB H1"
                VCOREG(6, 8) = "x"
                VCOREG_DEF(6) = "011111111"

                VCOREG(7, 0) = "GC 1dBMode 0"
                VCOREG(7, 1) = "GC 1dBMode 1"
                VCOREG(7, 2) = "GC 1dBMode 2"
                VCOREG(7, 3) = "GC 1dBMode 3"
                VCOREG(7, 4) = "GC 1dBMode (1) or Offset(0)"
                VCOREG(7, 5) = "Rdac Adj 0 00=NomVtail, 1=lowVtail"
                VCOREG(7, 6) = "Rdac Adj 1 10=hiVtail"
                VCOREG(7, 7) = "Rdac tmpcomp"
                VCOREG(7, 8) = "spare"
                VCOREG_DEF(7) = "010000001"
        End Select

        ' Runs after the family tables above, so for TRI_BAND it replaces the FIXED labels for
        ' register 2 bits 6-8 and register 3 bits 1-4, plus both registers' defaults; FIXED keeps
        ' the shared values.
        Select Case vcofamily

            Case VCO_FAMILY.TRI_BAND
                VCOREG(2, 6) = "VCO_core_bias_H[0]"
                VCOREG(2, 7) = "VCO_core_bias_M[1]"
                VCOREG(2, 8) = "VCO_core_bias_L[2]"
                VCOREG_DEF(2) = "001010101"
                VCOREG(3, 1) = "MSB SWcap L_boost[0]"
                VCOREG(3, 2) = "MSB SWcap R_boost[0]"
                VCOREG(3, 3) = "MSB SWcap L_boost[1]"
                VCOREG(3, 4) = "MSB SWcap R_boost[1]"
                VCOREG_DEF(3) = "010100110"
        End Select

    End Sub

    ''' <summary>
    ''' Shows one register: ticks the default boxes from VCOREG_DEF, clears the nine live bit boxes
    ''' and relabels them "n: description" from VCOREG. regaddr must be a valid row, 0 to 15.
    ''' </summary>
    Public Sub VCOIO_descupdate(ByVal regaddr)

        ' Each Mid call below reads one fixed position, so a shorter string would hand an empty
        ' text to a Boolean conversion for the trailing bits.
        If Len(VCOREG_DEF(regaddr)) <> 9 Then
            MsgBox("Problem in VCOIO_descupdate. VCO Defined default must be 9 characters")
            Exit Sub
        End If

        ' Each "0" or "1" character converts to Boolean through VB's string conversion; character
        ' 1 drives bit 8 and character 9 drives bit 0, matching the MSB-first layout of
        ' VCOREG_DEF.
        Me.VCObit8def.Checked = Mid(VCOREG_DEF(regaddr), 1, 1)
        Me.VCObit7def.Checked = Mid(VCOREG_DEF(regaddr), 2, 1)
        Me.VCObit6def.Checked = Mid(VCOREG_DEF(regaddr), 3, 1)
        Me.VCObit5def.Checked = Mid(VCOREG_DEF(regaddr), 4, 1)
        Me.VCObit4def.Checked = Mid(VCOREG_DEF(regaddr), 5, 1)
        Me.VCObit3def.Checked = Mid(VCOREG_DEF(regaddr), 6, 1)
        Me.VCObit2def.Checked = Mid(VCOREG_DEF(regaddr), 7, 1)
        Me.VCObit1def.Checked = Mid(VCOREG_DEF(regaddr), 8, 1)
        Me.VCObit0def.Checked = Mid(VCOREG_DEF(regaddr), 9, 1)

        ' Clearing the live boxes raises VCObit_CheckedChanged for each box that was ticked, so
        ' txtdec falls to 0 and a new address starts from zero rather than from its defaults;
        ' cmdRestoreDefaults copies the defaults across when wanted.
        Me.VCObit8.Checked = False
        Me.VCObit7.Checked = False
        Me.VCObit6.Checked = False
        Me.VCObit5.Checked = False
        Me.VCObit4.Checked = False
        Me.VCObit3.Checked = False
        Me.VCObit2.Checked = False
        Me.VCObit1.Checked = False
        Me.VCObit0.Checked = False

        Me.VCObit8.Text = "8: " + VCOREG(regaddr, 8)
        Me.VCObit7.Text = "7: " + VCOREG(regaddr, 7)
        Me.VCObit6.Text = "6: " + VCOREG(regaddr, 6)
        Me.VCObit5.Text = "5: " + VCOREG(regaddr, 5)
        Me.VCObit4.Text = "4: " + VCOREG(regaddr, 4)
        Me.VCObit3.Text = "3: " + VCOREG(regaddr, 3)
        Me.VCObit2.Text = "2: " + VCOREG(regaddr, 2)
        Me.VCObit1.Text = "1: " + VCOREG(regaddr, 1)
        Me.VCObit0.Text = "0: " + VCOREG(regaddr, 0)

    End Sub

    ''' <summary>
    ''' Spreads a 9-bit value across the live boxes, bit n to VCObitn, the reverse of
    ''' chk_to_decimal. Each box that changes raises VCObit_CheckedChanged, which rewrites txtdec
    ''' from the boxes set so far; the nested call back into here finds those boxes already
    ''' matching, so the chain stops and txtdec ends holding dec.
    ''' </summary>
    Private Sub decimal_to_chk(ByVal dec As Int64)

        Me.VCObit0.Checked = Get_Bit_Slice(dec, 0, 0)
        Me.VCObit1.Checked = Get_Bit_Slice(dec, 1, 1)
        Me.VCObit2.Checked = Get_Bit_Slice(dec, 2, 2)
        Me.VCObit3.Checked = Get_Bit_Slice(dec, 3, 3)
        Me.VCObit4.Checked = Get_Bit_Slice(dec, 4, 4)
        Me.VCObit5.Checked = Get_Bit_Slice(dec, 5, 5)
        Me.VCObit6.Checked = Get_Bit_Slice(dec, 6, 6)
        Me.VCObit7.Checked = Get_Bit_Slice(dec, 7, 7)
        Me.VCObit8.Checked = Get_Bit_Slice(dec, 8, 8)
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Builds the register value by OR-ing one power of two per ticked box, bit 0 as &amp;H1 up to
    ''' bit 8 as &amp;H100; bits 0, 5 and 8 ticked give 1 + 32 + 256 = 289. A runtime error jumps to
    ''' L0, calls OnErrorEvent, and the function then returns its default of 0.
    ''' </summary>
    Private Function chk_to_decimal() As Int64

        On Error GoTo L0

        Dim reg As Int64

        reg = 0
        If Me.VCObit0.Checked = True Then reg = reg Or &H1

        If Me.VCObit1.Checked = True Then reg = reg Or &H2

        If Me.VCObit2.Checked = True Then reg = reg Or &H4

        If Me.VCObit3.Checked = True Then reg = reg Or &H8

        If Me.VCObit4.Checked = True Then reg = reg Or &H10

        If Me.VCObit5.Checked = True Then reg = reg Or &H20

        If Me.VCObit6.Checked = True Then reg = reg Or &H40

        If Me.VCObit7.Checked = True Then reg = reg Or &H80

        If Me.VCObit8.Checked = True Then reg = reg Or &H100

        Return reg

L0:
        OnErrorEvent()

    End Function

    ''' <summary>
    ''' Changing the address relabels the bit boxes, loads that register's defaults and clears the
    ''' live bits through VCOIO_descupdate, then refreshes the decoded displays for the new address.
    ''' </summary>
    Private Sub combo_regaddr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_regaddr.SelectedIndexChanged
        Me.combo_regaddr.ResetText()
        VCOIO_descupdate(Me.combo_regaddr.SelectedIndex)
        set_vco_reg_text_displays()
    End Sub

    ''' <summary>
    ''' A family change rebuilds the tables, which empties combo_regaddr, then shows register 0's
    ''' labels and defaults so the bit boxes match the new family before any address is chosen.
    ''' </summary>
    Private Sub combo_VCOfamily_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_Fixed_Freq.SelectedIndexChanged
        VCOIO_DEFINE(Me.combo_Fixed_Freq.SelectedIndex)
        Me.combo_regaddr.ResetText()
        VCOIO_descupdate(0)
        set_vco_reg_text_displays()

    End Sub

    ''' <summary>
    ''' Copies each default box into its live box; every change raises VCObit_CheckedChanged, so
    ''' txtdec ends up holding the default value, for example 32 for "000100000".
    ''' </summary>
    Private Sub cmdRestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreDefaults.Click
        Me.VCObit0.Checked = Me.VCObit0def.Checked
        Me.VCObit1.Checked = Me.VCObit1def.Checked
        Me.VCObit2.Checked = Me.VCObit2def.Checked
        Me.VCObit3.Checked = Me.VCObit3def.Checked
        Me.VCObit4.Checked = Me.VCObit4def.Checked
        Me.VCObit5.Checked = Me.VCObit5def.Checked
        Me.VCObit6.Checked = Me.VCObit6def.Checked
        Me.VCObit7.Checked = Me.VCObit7def.Checked
        Me.VCObit8.Checked = Me.VCObit8def.Checked

    End Sub

    ''' <summary>
    ''' Typed decimal values drive the bit boxes. Anything above 511, the largest 9-bit value, is
    ''' replaced by 511; that assignment re-enters this handler with the new text before the outer
    ''' call pushes 511 to the boxes. Empty or non-numeric text is ignored, so partial typing leaves
    ''' the boxes alone.
    ''' </summary>
    Private Sub txtdec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdec.TextChanged
        If Len(Me.txtdec.Text) > 0 And IsNumeric(Me.txtdec.Text) Then
            If CType(Me.txtdec.Text, Int64) > 511 Then
                MsgBox("VCO Data is limited to 9 bits.")
                Me.txtdec.Text = 511
            End If
            decimal_to_chk(Me.txtdec.Text)
        End If
    End Sub

    ''' <summary>
    ''' Packs the SPI word as chip ID index from bit 0 (indices up to 7 fit below the address),
    ''' register address in bits 3-6 and the txtdec value from bit 7 up, then writes it to the
    ''' register number typed in txtSynthReg. Example: chip ID 0, address 2 and data 97 give 0 + (2
    ''' &lt;&lt; 3) + (97 &lt;&lt; 7) = 16 + 12416 = 12432, or &amp;H3090.
    ''' </summary>
    Private Sub Btn_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Write.Click

        Dim spiword As Int64
        spiword = 0
        spiword = spiword + (Me.combo_chipid.SelectedIndex << 0)
        ' Max turns SelectedIndex -1, which follows a family change, into address 0; Val yields 0
        ' for an empty txtdec.
        spiword = spiword + (Max(0, Me.combo_regaddr.SelectedIndex) << 3)
        spiword = spiword + (CLng(Val(Me.txtdec.Text)) << 7)

        WriteRegister(CLng(Me.txtSynthReg.Text), spiword, "")

        Dim reg As Int64
        reg = Me.txtSynthReg.Text

    End Sub

    ''' <summary>
    ''' Shared by all nine bit boxes: any change recomputes the 9-bit value, mirrors it into txtdec
    ''' (whose handler pushes it back, which changes nothing once the boxes match) and refreshes the
    ''' decoded displays.
    ''' </summary>
    Private Sub VCObit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCObit0.CheckedChanged, VCObit8.CheckedChanged, VCObit7.CheckedChanged, VCObit6.CheckedChanged, VCObit5.CheckedChanged, VCObit4.CheckedChanged, VCObit3.CheckedChanged, VCObit2.CheckedChanged, VCObit1.CheckedChanged

        Dim reg As Int64

        reg = chk_to_decimal()
        Me.txtdec.Text = reg
        set_vco_reg_text_displays()

    End Sub

    ''' <summary>
    ''' Decodes fields of the live bits for the WIDEBAND family; for any other family index this
    ''' method changes no display.
    ''' </summary>
    Private Sub set_vco_reg_text_displays()
        Dim result As Integer
        Dim lsb_first_3 As Integer
        result = Me.combo_Fixed_Freq.SelectedIndex
        Select Case result
            Case VCO_FAMILY.WIDEBAND
                If Me.combo_regaddr.SelectedIndex = 0 Then
                    ' Register 0 bits 8 and 7, read as bit8 then bit7, name the enabled VCO: 00 is
                    ' H, 01 is MH, 10 is ML and 11 is L.
                    If (Me.VCObit8.Checked = False) And (Me.VCObit7.Checked = False) Then
                        Me.TextBox_vco_sel.Text = "H_enable"
                    ElseIf (Me.VCObit8.Checked = False) And (Me.VCObit7.Checked = True) Then
                        Me.TextBox_vco_sel.Text = "MH_enable"
                    ElseIf (Me.VCObit8.Checked = True) And (Me.VCObit7.Checked = False) Then
                        Me.TextBox_vco_sel.Text = "ML_enable"
                    ElseIf (Me.VCObit8.Checked = True) And (Me.VCObit7.Checked = True) Then
                        Me.TextBox_vco_sel.Text = "L_enable"
                    End If
                End If
                If Me.combo_regaddr.SelectedIndex = 2 Then
                    ' Register 2 bits 0-5 are gathered into one number: 0 shows Muted, 1 shows
                    ' Bypass, and larger values show the ratio with bit 0 dropped, so an odd value
                    ' rounds down. Bits 0, 1 and 2 ticked give 7, shown as 6; bits 2 and 4 give
                    ' 20, shown as 20.
                    lsb_first_3 = 0
                    If (Me.VCObit0.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H1
                    If (Me.VCObit1.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H2
                    If (Me.VCObit2.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H4
                    If (Me.VCObit3.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H8
                    If (Me.VCObit4.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H10
                    If (Me.VCObit5.Checked = True) Then lsb_first_3 = lsb_first_3 Or &H20
                    If lsb_first_3 = 0 Then
                        Me.TextBox_reg_1_5_display.Text = "Muted"
                    ElseIf lsb_first_3 = 1 Then
                        Me.TextBox_reg_1_5_display.Text = "Bypass"
                    Else
                        ' A non-zero remainder counts as True, so this branch is taken for odd
                        ' values.
                        If lsb_first_3 Mod 2 Then
                            Me.TextBox_reg_1_5_display.Text = lsb_first_3 - 1
                        Else
                            Me.TextBox_reg_1_5_display.Text = lsb_first_3
                        End If
                    End If
                End If
                ' Visibility is refreshed on each call so moving between addresses hides or
                ' reveals the decoded boxes to match.
                show_reg0_lables()
        End Select
    End Sub

    ''' <summary>
    ''' For the two wideband families, register 0 shows both decoded boxes and their labels,
    ''' register 2 shows only the bits 1-5 box and its label, and any other address hides all four.
    ''' Other families are left as VCOIO_DEFINE set them, hidden.
    ''' </summary>
    Private Sub show_reg0_lables()
        Dim vco_value As Integer
        vco_value = Me.combo_Fixed_Freq.SelectedIndex
        If (vco_value = VCO_FAMILY.WIDEBAND) Or (vco_value = VCO_FAMILY.WIDEBAND_3_3) Then
            If Me.combo_regaddr.SelectedIndex = 0 Then
                Me.TextBox_reg_1_5_display.Visible = True
                Me.Label_reg0_1_5.Visible = True
                Me.Label_reg0_b6_7.Visible = True
                Me.TextBox_vco_sel.Visible = True
            ElseIf Me.combo_regaddr.SelectedIndex = 2 Then
                Me.TextBox_reg_1_5_display.Visible = True
                Me.Label_reg0_1_5.Visible = True
                Me.Label_reg0_b6_7.Visible = False
                Me.TextBox_vco_sel.Visible = False
            Else
                Me.TextBox_reg_1_5_display.Visible = False
                Me.Label_reg0_1_5.Visible = False
                Me.Label_reg0_b6_7.Visible = False
                Me.TextBox_vco_sel.Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' While the auto-update box on Frm_BelnoDex_Interface is ticked, each activation of this form
    ''' reloads the register panel from the stored contents.
    ''' </summary>
    Private Sub McmVcoSpiGui_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If (Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True) Then
            Me.update_McmVcspi_gui()
        End If

    End Sub

    ''' <summary>
    ''' Both panels sit at the same point (25, 10), so whichever is brought to front covers the
    ''' other. In developer mode the old panel is used for every chip; otherwise the new panel is
    ''' used for the two product IDs listed and the old one for the rest. For those two IDs the
    ''' Lvpecel, Ldsv and internal termination boxes are hidden in both modes. It ends by loading
    ''' the stored register contents through update_vco_gui.
    ''' </summary>
    Public Sub update_McmVcspi_gui()
        Me.GroupBoxNewVCOGui.Location = New Point(25, 10)
        Me.GroupBoxOldVcoGui.Location = New Point(25, 10)
        Me.Size = New Size(410, 542)

        If DEVELOPERMODE Then
            Select Case CURRENT_CHIP_INFO.PROD_ID
                Case "TALDAVEX832LP6GE"
                    Me.GroupBoxOldVcoGui.BringToFront()
                    Me.CheckBoxLvpecel.Visible = False
                    Me.CheckBoxLdsv.Visible = False
                    Me.CheckBoxInternTerm.Visible = False
                Case "TALDAVEX832ALP6GE"
                    Me.GroupBoxOldVcoGui.BringToFront()
                    Me.CheckBoxLvpecel.Visible = False
                    Me.CheckBoxLdsv.Visible = False
                    Me.CheckBoxInternTerm.Visible = False
                Case Else
                    Me.GroupBoxOldVcoGui.BringToFront()
            End Select
        Else
            Select Case CURRENT_CHIP_INFO.PROD_ID
                Case "TALDAVEX832LP6GE"
                    Me.GroupBoxNewVCOGui.BringToFront()
                    Me.CheckBoxLvpecel.Visible = False
                    Me.CheckBoxLdsv.Visible = False
                    Me.CheckBoxInternTerm.Visible = False
                Case "TALDAVEX832ALP6GE"
                    Me.GroupBoxNewVCOGui.BringToFront()
                    Me.CheckBoxLvpecel.Visible = False
                    Me.CheckBoxLdsv.Visible = False
                    Me.CheckBoxInternTerm.Visible = False
                Case Else
                    Me.GroupBoxOldVcoGui.BringToFront()
            End Select
        End If

        update_vco_gui()

        Exit Sub

    End Sub

    ''' <summary>
    ''' Picks the family from the chip's product ID; assigning SelectedIndex raises
    ''' combo_Fixed_Freq's change event when the index changes, which builds the tables and shows
    ''' register 0. The two IDs mapped to WIDEBAND_3_3 also load the register panel here.
    ''' </summary>
    Private Sub McmVcoSpiGui_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX830LP6GE"
                Me.combo_Fixed_Freq.SelectedIndex = VCO_FAMILY.WIDEBAND
            Case "TALDAVEX829LP6GE"
                Me.combo_Fixed_Freq.SelectedIndex = VCO_FAMILY.WIDEBAND
            Case "TALDAVEX832LP6GE"
                Me.combo_Fixed_Freq.SelectedIndex = VCO_FAMILY.WIDEBAND_3_3
            Case "TALDAVEX832ALP6GE"
                Me.combo_Fixed_Freq.SelectedIndex = VCO_FAMILY.WIDEBAND_3_3
            Case Else
                Me.combo_Fixed_Freq.SelectedIndex = VCO_FAMILY.FIXED
        End Select

        If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Then
            update_vco_gui()
        End If

    End Sub

    ''' <summary>
    ''' Loads the three stored hex strings into the panel, only while GLB_REG_FILE_LOADED is set.
    ''' Each is read by prefixing "&amp;H", so "3090" becomes 12432, and shown again through Hex,
    ''' which drops leading zeros and upper-cases letters. Several assignments below raise change
    ''' events that write registers, so order matters: TextBoxReg2 and TextBoxReg3 are filled before
    ''' the controls whose handlers read them.
    ''' </summary>
    Public Sub update_vco_gui()

        Dim spiword As Int64 = 0
        Dim div_ratio As Int64 = 0
        Dim modesel As Int64 = 0
        Dim sigoutput As Int64 = 0

        If GLB_REG_FILE_LOADED = True Then
            ' An empty entry is replaced by "0" and stored back, so the "&H" conversions below see
            ' "&H0" rather than a bare prefix.
            If GLB_VCO_DISPLAY_REG_CONTENT(0) = vbNullString Then
                GLB_VCO_DISPLAY_REG_CONTENT(0) = "0"
            End If
            Me.TextBoxReg2.Text = GLB_VCO_DISPLAY_REG_CONTENT(0)
            If GLB_VCO_DISPLAY_REG_CONTENT(1) = vbNullString Then
                GLB_VCO_DISPLAY_REG_CONTENT(1) = "0"
            End If
            Me.TextBoxReg3.Text = GLB_VCO_DISPLAY_REG_CONTENT(1)
            If GLB_VCO_DISPLAY_REG_CONTENT(2) = vbNullString Then
                GLB_VCO_DISPLAY_REG_CONTENT(2) = "0"
            End If
            Me.TextBoxReister7.Text = GLB_VCO_DISPLAY_REG_CONTENT(2)

            spiword = "&H" & GLB_VCO_DISPLAY_REG_CONTENT(0)
            Me.TextBoxReg2.Text = Hex(spiword)
            Me.TextBoxReg2.BackColor = Color.White

            ' A divider of "0.5" is represented as ratio 1 in the spin box; any other divider text
            ' is read as a hex number here.
            If Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = "0.5" Then
                div_ratio = 1
            Else
                div_ratio = ("&H" & Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text)
            End If

            Dim old_div_ratio As Int64
            old_div_ratio = div_ratio

            ' Ratios below 2 step by 1 and larger ones by 2, within 1 to 62; when the ratio equals
            ' gain_mute (0 for the first ComboBoxMute entry, 1 otherwise) the minimum drops to
            ' gain_mute with a step of 1 so that ratio stays in range.
            If div_ratio < 2 Then
                Me.NumericUpDownDivRatio.Maximum = 62
                Me.NumericUpDownDivRatio.Minimum = 1
                Me.NumericUpDownDivRatio.Increment = 1

            Else
                Me.NumericUpDownDivRatio.Maximum = 62
                Me.NumericUpDownDivRatio.Minimum = 1
                Me.NumericUpDownDivRatio.Increment = 2
            End If
            Dim gain_mute As Integer
            If Me.ComboBoxMute.SelectedIndex = 0 Then
                gain_mute = 0
            Else
                gain_mute = 1
            End If
            If (old_div_ratio = gain_mute) Then
                Me.NumericUpDownDivRatio.Maximum = 62
                Me.NumericUpDownDivRatio.Minimum = gain_mute
                Me.NumericUpDownDivRatio.Increment = 1
            End If

            ' Setting Value raises ValueChanged when it changes, which runs update_div_ratio: that
            ' reads TextBoxReg2, already filled above, writes the ratio for the two listed product
            ' IDs and rewrites the divider text.
            If Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = "0.5" Then
                Me.NumericUpDownDivRatio.Value = 1
            Else
                Me.NumericUpDownDivRatio.Value = Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text
            End If

            spiword = "&H" & GLB_VCO_DISPLAY_REG_CONTENT(1)
            Me.TextBoxReg3.Text = Hex(spiword)
            Me.TextBoxReg3.BackColor = Color.White

            ' TextBoxReg3 word layout: bits 8:7 give the mode (1 selects entry 0, 3 selects entry
            ' 1, other codes leave the combo as it is), bit 9 the N leg, bit 10 the P leg, bit 11
            ' internal termination, bit 13 the mute box and bits 15:14 the mute combo index.
            modesel = Get_Bit_Slice(spiword, 8, 7)
            If modesel = &H1 Then
                Me.ComboBoxModeSelect.SelectedIndex = 0
            ElseIf (modesel = &H3) Then
                Me.ComboBoxModeSelect.SelectedIndex = 1
            End If
            ' The leg and termination boxes have Click handlers, so setting Checked here writes
            ' nothing; CheckBox_Mute and the two combo boxes use change events, so their
            ' assignments here also rewrite the register whenever the value differs.
            Me.CheckBoxOutputLegN.Checked = Get_Bit_Slice(spiword, 9, 9)
            Me.CheckBoxOutputLegP.Checked = Get_Bit_Slice(spiword, 10, 10)
            Me.CheckBoxInternTerm.Checked = Get_Bit_Slice(spiword, 11, 11)
            Me.CheckBox_Mute.Checked = Get_Bit_Slice(spiword, 13, 13)
            Me.ComboBoxMute.SelectedIndex = Get_Bit_Slice(spiword, 15, 14)

            spiword = "&H" & GLB_VCO_DISPLAY_REG_CONTENT(2)

            ' Bit 11 is forced on in the TextBoxReister7 word before display;
            ' NumericUpDownOutputSignaling_Click sets it the same way.
            set_bit(spiword, 11)

            ' Bits 10:7 hold the output signaling code: values above &HB are clamped to 11 and put
            ' back into the slice, 1 to 11 are shown as read, and 0 leaves the bits at 0 while the
            ' spin box shows 7. Setting Value does not raise the spin box's Click handler, so
            ' nothing is written here.
            sigoutput = Get_Bit_Slice(spiword, 10, 7)

            If sigoutput > &HB Then
                sigoutput = &HB
                Me.NumericUpDownOutputSignaling.Value = System.Convert.ToInt64(sigoutput)
                Put_Bit_Slice(spiword, sigoutput, 10, 7)
            ElseIf sigoutput <= &HB And sigoutput >= 1 Then
                Me.NumericUpDownOutputSignaling.Value = System.Convert.ToInt64(sigoutput)
                Put_Bit_Slice(spiword, sigoutput, 10, 7)
            ElseIf sigoutput = 0 Then
                Me.NumericUpDownOutputSignaling.Value = 7
                Put_Bit_Slice(spiword, sigoutput, 10, 7)
            End If

            Me.TextBoxReister7.Text = Hex(spiword)
            Me.TextBoxReister7.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the TextBoxReister7 word from the spin box: bit 11 is set, a positive value goes
    ''' into bits 10:7 and 0 clears those four bits. The word is written, shown, tinted LightGreen
    ''' and stored as entry 2, so a later update_vco_gui restores it.
    ''' </summary>
    Private Sub NumericUpDownOutputSignaling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownOutputSignaling.Click
        Dim spiword As Int64
        Dim sigoutput As Int64
        If Me.TextBoxReister7.Text = vbNullString Then
            Exit Sub
        End If
        spiword = ("&H" & Me.TextBoxReister7.Text)
        set_bit(spiword, 11)

        sigoutput = System.Convert.ToInt64(Me.NumericUpDownOutputSignaling.Value)
        If sigoutput > 0 Then
            Put_Bit_Slice(spiword, sigoutput, 10, 7)
        Else
            clr_bit(spiword, 10)
            clr_bit(spiword, 9)
            clr_bit(spiword, 8)
            clr_bit(spiword, 7)
        End If

        WriteRegister(5, spiword, "")

        Me.TextBoxReister7.Text = Hex(spiword)

        Me.TextBoxReg2.BackColor = Color.White
        Me.TextBoxReg3.BackColor = Color.White
        Me.TextBoxReister7.BackColor = Color.LightGreen

        GLB_VCO_DISPLAY_REG_CONTENT(2) = Hex(spiword)

    End Sub

    ''' <summary>
    ''' Applies a fixed preset when the box is ticked; unticking does nothing. &amp;H48B8 becomes
    ''' the TextBoxReister7 word: its bits 10:7 are 0001, the value 1 put in the spin box, and bit
    ''' 11 is set. Clearing CheckBoxLvpecel and setting the legs and spin box do not raise their
    ''' Click handlers, so only the two preset words are written.
    ''' </summary>
    Private Sub CheckBoxLdsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLdsv.Click
        Dim lvpecel_modeSel_0 As Int64 = &HE98
        Dim lvpecel_modeSel_1or3 As Int64 = &H48B8
        Dim lvds_modeSel_0 As Int64 = &HF98

        Dim mode_sel As Int64
        mode_sel = Me.ComboBoxModeSelect.SelectedIndex


        If Me.CheckBoxLdsv.Checked = True Then       ' lvds
            Me.CheckBoxLvpecel.Checked = False
            WriteRegister(5, lvpecel_modeSel_1or3, "")
            Me.TextBoxReister7.Text = Hex(lvpecel_modeSel_1or3)
            Me.TextBoxReg2.BackColor = Color.White
            Me.TextBoxReg3.BackColor = Color.White

            Me.TextBoxReister7.BackColor = Color.LightGreen

            GLB_VCO_DISPLAY_REG_CONTENT(2) = Hex(lvpecel_modeSel_1or3)

            Me.CheckBoxOutputLegP.Checked = True
            Me.CheckBoxOutputLegN.Checked = True
            Me.NumericUpDownOutputSignaling.Value = 1            'lvds value
            ' Any non-zero mode index picks &HF98 and index 0 picks &HE98 for TextBoxReg3. The two
            ' differ only in bit 8, so bits 8:7 read 11 or 01, the codes update_vco_gui maps back
            ' to mode entries 1 and 0; both set bits 9, 10 and 11, matching the ticked legs and
            ' internal termination.
            If mode_sel Then
                WriteRegister(5, lvds_modeSel_0, "")
                Me.TextBoxReg3.Text = Hex(lvds_modeSel_0)

                Me.TextBoxReg2.BackColor = Color.White
                Me.TextBoxReg3.BackColor = Color.LightGreen

                Me.TextBoxReister7.BackColor = Color.White

                GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(lvds_modeSel_0)

            Else
                WriteRegister(5, lvpecel_modeSel_0, "")
                Me.TextBoxReg3.Text = Hex(lvpecel_modeSel_0)

                Me.TextBoxReg2.BackColor = Color.White
                Me.TextBoxReg3.BackColor = Color.LightGreen

                Me.TextBoxReister7.BackColor = Color.White

                GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(lvpecel_modeSel_0)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same sequence as CheckBoxLdsv_Click with the TextBoxReister7 preset &amp;H4B38, whose bits
    ''' 10:7 are 0110, the value 6 put in the spin box, with bit 11 also set. The TextBoxReg3 words
    ''' and their choice by mode index are the same.
    ''' </summary>
    Private Sub CheckBoxLvpecel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLvpecel.Click
        Dim lvpecel_modeSel_0 As Int64 = &HE98
        Dim lvpecel_modeSel_1or3 As Int64 = &H4B38
        Dim lvds_modeSel_0 As Int64 = &HF98

        Dim mode_sel As Int64
        mode_sel = Me.ComboBoxModeSelect.SelectedIndex

        If Me.CheckBoxLvpecel.Checked = True Then
            Me.CheckBoxLdsv.Checked = False
            WriteRegister(5, lvpecel_modeSel_1or3, "")
            Me.TextBoxReister7.Text = Hex(lvpecel_modeSel_1or3)
            Me.TextBoxReg2.BackColor = Color.White
            Me.TextBoxReg3.BackColor = Color.White

            Me.TextBoxReister7.BackColor = Color.LightGreen

            GLB_VCO_DISPLAY_REG_CONTENT(2) = Hex(lvpecel_modeSel_1or3)

            Me.CheckBoxOutputLegP.Checked = True
            Me.CheckBoxOutputLegN.Checked = True
            Me.NumericUpDownOutputSignaling.Value = 6                 'lvpecel value

            If mode_sel Then
                WriteRegister(5, lvds_modeSel_0, "")
                Me.TextBoxReg3.Text = Hex(lvds_modeSel_0)

                Me.TextBoxReg2.BackColor = Color.White
                Me.TextBoxReg3.BackColor = Color.LightGreen

                Me.TextBoxReister7.BackColor = Color.White

                GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(lvds_modeSel_0)

            Else
                WriteRegister(5, lvpecel_modeSel_0, "")
                Me.TextBoxReg3.Text = Hex(lvpecel_modeSel_0)

                Me.TextBoxReg2.BackColor = Color.White
                Me.TextBoxReg3.BackColor = Color.LightGreen

                Me.TextBoxReister7.BackColor = Color.White

                GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(lvpecel_modeSel_0)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the box's state into bit 9 of the TextBoxReg3 word and writes it. Checked converts to
    ''' Int64 as -1 when ticked and 0 when clear, and that is the value passed for the one-bit
    ''' slice. While TextBoxReg3 is empty, as before update_vco_gui has filled it, the click does
    ''' nothing.
    ''' </summary>
    Private Sub CheckBoxOutputLegN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutputLegN.Click

        Dim spiword As Int64
        Dim sigoutput As Int64
        If (Me.TextBoxReg3.Text = vbNullString) Then
            Exit Sub
        End If
        spiword = ("&H" & Me.TextBoxReg3.Text)

        sigoutput = CheckBoxOutputLegN.Checked
        Put_Bit_Slice(spiword, sigoutput, 9, 9)

        WriteRegister(5, spiword, "")

        Me.TextBoxReg3.Text = Hex(spiword)
        Me.TextBoxReg2.BackColor = Color.White
        Me.TextBoxReg3.BackColor = Color.LightGreen

        Me.TextBoxReister7.BackColor = Color.White

        GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)

    End Sub

    ''' <summary>
    ''' Same steps as CheckBoxOutputLegN_Click, applied to bit 10, the P leg.
    ''' </summary>
    Private Sub CheckBoxOutputLegP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutputLegP.Click
        Dim spiword As Int64
        Dim sigoutput As Int64
        If (Me.TextBoxReg3.Text = vbNullString) Then
            Exit Sub
        End If
        spiword = ("&H" & Me.TextBoxReg3.Text)

        sigoutput = CheckBoxOutputLegP.Checked
        Put_Bit_Slice(spiword, sigoutput, 10, 10)

        WriteRegister(5, spiword, "")

        Me.TextBoxReg3.Text = Hex(spiword)
        Me.TextBoxReg2.BackColor = Color.White
        Me.TextBoxReg3.BackColor = Color.LightGreen

        Me.TextBoxReister7.BackColor = Color.White

        GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)

    End Sub

    ''' <summary>
    ''' Same steps for bit 11, the internal termination bit that both presets set.
    ''' </summary>
    Private Sub CheckBoxInternTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxInternTerm.Click

        Dim spiword As Int64
        Dim sigoutput As Int64
        If (Me.TextBoxReg3.Text = vbNullString) Then
            Exit Sub
        End If
        spiword = 0
        spiword = ("&H" & Me.TextBoxReg3.Text)

        sigoutput = CheckBoxInternTerm.Checked
        Put_Bit_Slice(spiword, sigoutput, 11, 11)

        WriteRegister(5, spiword, "")

        Me.TextBoxReg3.Text = Hex(spiword)
        Me.TextBoxReg2.BackColor = Color.White
        Me.TextBoxReg3.BackColor = Color.LightGreen

        Me.TextBoxReister7.BackColor = Color.White

        GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)

    End Sub

    ''' <summary>
    ''' Rewrites bits 8:7 of the TextBoxReg3 word: entry 0 gives 01 and entry 1 gives 11, the codes
    ''' update_vco_gui decodes; any other index writes the word back unchanged.
    ''' </summary>
    Private Sub ComboBoxModeSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxModeSelect.SelectedIndexChanged
        If (Not Me.TextBoxReg3.Text = vbNullString) Then
            Dim spiword As Int64 = ("&H" & Me.TextBoxReg3.Text)
            Dim settemp As Int64
            Dim modesel = Get_Bit_Slice(spiword, 8, 7)
            settemp = Me.ComboBoxModeSelect.SelectedIndex
            If settemp = 0 Then
                set_bit(spiword, 7)
                clr_bit(spiword, 8)

            ElseIf settemp = 1 Then
                set_bit(spiword, 7)
                set_bit(spiword, 8)

            End If


            WriteRegister(5, spiword, "")

            Me.TextBoxReg3.Text = Hex(spiword)

            Me.TextBoxReg2.BackColor = Color.White
            Me.TextBoxReg3.BackColor = Color.LightGreen

            Me.TextBoxReister7.BackColor = Color.White

            GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)

        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Every value change, whether typed, stepped or set by code, funnels through
    ''' numeric_updn_div_ratio_updated.
    ''' </summary>
    Private Sub NumericUpDownDivRatio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDivRatio.ValueChanged

        numeric_updn_div_ratio_updated()

        Exit Sub
    End Sub

    ''' <summary>
    ''' Applies the ratio, then ticks radio_divmode_override on the other form only while the spin
    ''' box has focus, as during a change made in it, so changes made by code leave that radio
    ''' button alone.
    ''' </summary>
    Public Sub numeric_updn_div_ratio_updated()

        update_div_ratio()

        If Me.NumericUpDownDivRatio.Focused Then
            Frm_BelnoDex_Interface.radio_divmode_override.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Puts the spin box ratio into bits 12:7 of the TextBoxReg2 word (six bits, enough for the
    ''' maximum of 62) and writes it only for the two listed product IDs. It then stores the word as
    ''' entry 0 and reports the ratio and resulting output frequency on the other form; other chips
    ''' get the text and frequency updates without a write.
    ''' </summary>
    Public Sub update_div_ratio()
        Dim spiword As Int64
        Dim div_ratio As Int64

        If (Me.TextBoxReg2.Text = vbNullString) Then
            Exit Sub
        End If
        'Reg2
        spiword = ("&H" & Me.TextBoxReg2.Text)

        'calculate div_ratio bits
        div_ratio = System.Convert.ToInt64(Me.NumericUpDownDivRatio.Value)
        ' A ratio of 0 is raised to 1; setting Value raises ValueChanged again, so a nested call
        ' completes with 1 before this one continues with the same value.
        If div_ratio = 0 Then
            Me.NumericUpDownDivRatio.Value = 1
            div_ratio = 1
        End If
        ' gain_mute mirrors ComboBoxMute, 0 for its first entry and 1 otherwise, and is used as
        ' the spin box minimum below.
        Dim gain_mute As Integer
        If Me.ComboBoxMute.SelectedIndex = 0 Then
            gain_mute = 0
        Else
            gain_mute = 1
        End If

        ' Ratio 1 steps by 1 and ratios of 2 or more step by 2, so upward from 2 the spin box
        ' walks 2, 4, and so on to 62.
        If div_ratio = 1 Then
            Me.NumericUpDownDivRatio.Maximum = 62
            Me.NumericUpDownDivRatio.Minimum = gain_mute
            Me.NumericUpDownDivRatio.Increment = 1
        ElseIf div_ratio >= 2 Then
            Me.NumericUpDownDivRatio.Maximum = 62
            Me.NumericUpDownDivRatio.Minimum = gain_mute
            Me.NumericUpDownDivRatio.Increment = 2
        End If
        Dim old_div_ratio As Int64 = div_ratio
        If (div_ratio = gain_mute) Then
            Me.NumericUpDownDivRatio.Maximum = 62
            Me.NumericUpDownDivRatio.Minimum = gain_mute
            Me.NumericUpDownDivRatio.Increment = 1
        End If

        If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Then
            Put_Bit_Slice(spiword, div_ratio, 12, 7)
            WriteRegister(5, spiword, "")
        End If

        GLB_VCO_DISPLAY_REG_CONTENT(0) = Hex(spiword)

        Me.TextBoxReg2.Text = Hex(spiword)
        Me.TextBoxReg2.BackColor = Color.LightGreen
        Me.TextBoxReg3.BackColor = Color.White

        Me.TextBoxReister7.BackColor = Color.White

        ' The decimal ratio goes back to txt_vco_to_out_divider, and the output frequency is the
        ' VCO frequency from TextBox_VCO_freq_from_REG divided by it: 8000 with ratio 4 gives
        ' 2000.
        Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = old_div_ratio

        Dim vco_freq As Double
        Dim out_freq As Double

        vco_freq = Frm_BelnoDex_Interface.TextBox_VCO_freq_from_REG.Text
        out_freq = vco_freq / (old_div_ratio)

        Frm_BelnoDex_Interface.TextBox_OUT_freq_from_REG.Text = out_freq

        ' The step is set once more from the final Value: 2 from 2 upward, otherwise 1.
        If Me.NumericUpDownDivRatio.Value >= 2 Then
            Me.NumericUpDownDivRatio.Increment = 2
        Else
            Me.NumericUpDownDivRatio.Increment = 1
        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Stores the mute combo index in bits 15:14 of the TextBoxReg3 word and writes it, then sets
    ''' the div-ratio minimum to 0 for the first entry and 1 otherwise. Raising the minimum above
    ''' the current Value makes the NumericUpDown lift Value to the minimum, which runs
    ''' update_div_ratio and writes the ratio as well.
    ''' </summary>
    Private Sub ComboBoxMute_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMute.SelectedIndexChanged
        'Reg3
        If (Not Me.TextBoxReg3.Text = vbNullString) Then
            Dim spiword As Int64 = ("&H" & Me.TextBoxReg3.Text)


            Dim mute_cond As Int64 = Me.ComboBoxMute.SelectedIndex
            Put_Bit_Slice(spiword, mute_cond, 15, 14)

            WriteRegister(5, spiword, "")

            Me.TextBoxReg3.Text = Hex(spiword)

            Me.TextBoxReg2.BackColor = Color.White
            Me.TextBoxReg3.BackColor = Color.LightGreen

            Me.TextBoxReister7.BackColor = Color.White

            GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)
            If Me.ComboBoxMute.SelectedIndex = 0 Then
                Me.NumericUpDownDivRatio.Minimum = 0
            Else
                Me.NumericUpDownDivRatio.Minimum = 1
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Copies the mute box into bit 13 of the TextBoxReg3 word and writes it; unlike the leg boxes
    ''' it reacts to CheckedChanged, so the assignment in update_vco_gui also triggers a write.
    ''' </summary>
    Private Sub CheckBox_Mute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Mute.CheckedChanged
        Dim spiword As Int64
        Dim mute_sel As Int64
        If (Me.TextBoxReg3.Text = vbNullString) Then
            Exit Sub
        End If
        spiword = ("&H" & Me.TextBoxReg3.Text)

        mute_sel = CheckBox_Mute.Checked
        Put_Bit_Slice(spiword, mute_sel, 13, 13)

        WriteRegister(5, spiword, "")

        Me.TextBoxReg3.Text = Hex(spiword)
        Me.TextBoxReg2.BackColor = Color.White
        Me.TextBoxReg3.BackColor = Color.LightGreen

        Me.TextBoxReister7.BackColor = Color.White

        GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(spiword)

    End Sub


End Class
