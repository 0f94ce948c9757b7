Imports System.IO

''' <summary>
''' The EFROM window's Save, Load and Copy Code to Edit Window buttons.
''' </summary>
Public Class EfromTests

    <Fact>
    Public Sub Saved_Code_Loads_Back_And_Read_Code_Copies_To_The_Edit_Box()
        ' A GUID name in the temp folder, deleted at the end, so runs never share a file.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Assert.True(Open_Board("94075"))
        RW_Regs_TALDAVEX_Mode_USB("")
        Dim efrom = BelnoDex.My.MyProject.Forms.EFROM_interface
        efrom.Show()
        efrom.prog_mode.SelectedIndex = EFROM_interface.SETFG_ASSEMBLER_MODE
        efrom.edit_rom_box.Text = "WR 419"
        ' In assembler mode the machine-code box is already filled from the edit text, and it
        ' serves as the reference for the reload.
        Dim mcode As String = efrom.mcode_box.Text
        Assert.NotEqual("", mcode)

        Answering_FileDialogs(file, Sub() efrom.save_romfile.PerformClick())
        ' Cleared, so the load has to restore both boxes.
        efrom.edit_rom_box.Clear()
        Answering_FileDialogs(file, Sub() efrom.load_romfile.PerformClick())
        Assert.Equal("WR 419", efrom.edit_rom_box.Text)
        Assert.Equal(mcode, efrom.mcode_box.Text)
        ' The program display counts every nibble of the machine code
        efrom.TabControl1.SelectedTab = efrom.TabPage2
        efrom.prog_box.PerformClick()
        ' Tokens split on spaces and line breaks are counted as nibbles, and that count must
        ' appear in the display.
        Assert.Contains("Nibble Count = " & mcode.Split({" "c, vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length & vbCrLf, efrom.rom_format_box.Text)

        efrom.TabControl1.SelectedTab = efrom.TabPage3
        efrom.read_efrom_all.PerformClick()
        ' Button1 copies the assembly read from the chip into the edit box, as the next assert
        ' checks.
        efrom.Button1.PerformClick()
        Assert.Equal(efrom.rom_read_asm.Text, efrom.edit_rom_box.Text)
        Assert.NotEqual("", efrom.edit_rom_box.Text)
        efrom.Close()
        IO.File.Delete(file)
    End Sub

End Class
