Imports System.IO

''' <summary>
''' Register files: the history saved in the register-file format and read back with
''' Read_Register_File, as the main window's Save and Load buttons do.
''' </summary>
Public Class RegisterFileTests

    Private Function Writes() As String()
        Return Get_RW_Regs_History_RegFileFormat().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("REG ")).ToArray()
    End Function

    <Fact>
    Public Sub Saved_History_Replays_The_Same_Writes_And_Another_Revision_Writes_Nothing()
        Dim box As New TextBox
        Dim file As String = Path.GetTempFileName()
        Assert.True(Open_Board("97375"))
        RW_Regs_TALDAVEX_Mode_USB("")
        Get_CHIP_INFO_by_PROD_ID("TALDAVEX830LP6GE")
        ' the first access makes the history window, whose start clears the history
        ReadRegister(0, 0)
        History_INIT()
        WriteRegister(3, &H3C, "INTG")
        ReadRegister(3, 0)
        WriteRegister(4, &H333333)
        WriteRegister(5, &H290, "VCO register 2")
        Dim saved = Writes()
        IO.File.WriteAllText(file, Get_RW_Regs_History_RegFileFormat())
        WriteRegister(3, 0)
        History_INIT()
        GLB_REG_FILE_LOADED = False

        Assert.True(Read_Register_File(box, REG_FILE_REVISION, file))
        Assert.Equal(saved, Writes())
        Assert.Equal(file, box.Text)
        Assert.True(GLB_REG_FILE_LOADED)
        Assert.Equal("290", GLB_VCO_DISPLAY_REG_CONTENT(0))
        Dim data As Long
        ReadRegister(3, data)
        Assert.Equal(&H3CL, data)

        IO.File.WriteAllText(file, "REVISION " & (REG_FILE_REVISION + 1) & vbCrLf & "REG 3 1" & vbCrLf)
        History_INIT()
        Dim texts = Closing_MsgBoxes(Sub() Assert.False(Read_Register_File(box, REG_FILE_REVISION, file)))
        Assert.Single(texts)
        Assert.Empty(Writes())
        IO.File.Delete(file)
    End Sub

End Class
