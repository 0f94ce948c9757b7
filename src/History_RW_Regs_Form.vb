''' <summary>
''' Shows the register read/write history held by Generic_RW_Regs and re-renders it whenever a
''' display option changes. Update_TextBox reads the radio buttons and the checkbox, packs the hex
''' or decimal choices into a bit flag, and puts the text from Generic_RW_Regs.Get_RW_Regs_History
''' into the text box. Every option handler goes through Update_TextBox, while loading the form
''' refreshes only if the auto update box on Frm_BelnoDex_Interface is checked. Clearing resets the
''' stored history, and saving writes a separate register-file format.
''' </summary>
Public Class History_RW_Regs_Form

    Public Sub Update_TextBox()
        ' Bit value 1 selects hex addresses and 2 selects hex data, so both hex gives 3 and both
        ' decimal gives 0.
        Dim Opt_HEXDEC As Byte = 0

        If Me.RadioButton_RegAddr_Hex.Checked = True Then
            Opt_HEXDEC = Opt_HEXDEC + 1
        End If

        If Me.RadioButton_RegData_Hex.Checked = True Then
            Opt_HEXDEC = Opt_HEXDEC + 2
        End If

        ' Selecting the 20 steps option passes 20, and any other choice passes 0.
        Dim History_Lines As UInt32
        If RadioButton_Steps_20.Checked = True Then
            History_Lines = 20
        Else
            History_Lines = 0
        End If

        Me.TextBox_History_RW_Regs.Text = Generic_RW_Regs. _
        Get_RW_Regs_History(History_Lines, Me.CheckBox_show_reg.Checked, Opt_HEXDEC)

    End Sub

    Private Sub RadioButton_RegAddr_Hex_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_RegAddr_Hex.CheckedChanged
        Update_TextBox()
    End Sub

    ''' <summary>
    ''' Moving a radio selection raises CheckedChanged on both buttons of the pair, so one click
    ''' refreshes the text twice.
    ''' </summary>
    Private Sub RadioButton_RegAddr_Dec_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_RegAddr_Dec.CheckedChanged
        Update_TextBox()
    End Sub

    Private Sub RadioButton_RegData_Hex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_RegData_Hex.CheckedChanged
        Update_TextBox()
    End Sub

    Private Sub RadioButton_RegData_Dec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_RegData_Dec.CheckedChanged
        Update_TextBox()
    End Sub

    Private Sub RadioButton_Steps_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Steps_20.CheckedChanged
        Update_TextBox()

    End Sub


    Private Sub RadioButton_Steps_All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Steps_All.CheckedChanged
        Update_TextBox()
    End Sub

    Private Sub History_RW_Regs_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'First, make sure the text is appropriate for the current box state
        If Me.CheckBox_show_reg.Checked = True Then
            ' Keeps the label in step with the checkbox state, as the checkbox handler below does.
            Me.CheckBox_show_reg.Text = "Display Write Only"
        Else
            Me.CheckBox_show_reg.Text = "Display Read/Writ"
        End If


        'When we load this form,
        'Check 'auto update' checkbox
        'Update this form text too.
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True Then
            Update_TextBox()
        End If

    End Sub

    Private Sub Button_clear_history_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clear_history.Click
        ' Resets the stored history itself, so the box is emptied directly rather than
        ' re-rendered.
        Generic_RW_Regs.History_INIT()
        Me.TextBox_History_RW_Regs.Text = ""


    End Sub

    Private Sub Button_SaveToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveToFile.Click

        'save the history

        Dim Select_File As New SaveFileDialog

        Select_File.Filter = "txt|*.txt"

        Select_File.ShowDialog()

        ' A cancelled dialog leaves FileName empty, so nothing is written.
        If Select_File.FileName = "" Then Exit Sub

        ' False overwrites any existing file instead of appending.
        My.Computer.FileSystem.WriteAllText(Select_File.FileName, _
         Generic_RW_Regs.Get_RW_Regs_History_RegFileFormat, False, System.Text.Encoding.ASCII)

    End Sub

    Private Sub CheckBox_show_reg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_show_reg.CheckedChanged
        If Me.CheckBox_show_reg.Checked = True Then
            Me.CheckBox_show_reg.Text = "Display Write Only"
        Else
            Me.CheckBox_show_reg.Text = "Display Read/Writ"
        End If

        Me.TextBox_History_RW_Regs.Text = ""
        Update_TextBox()

    End Sub
End Class
