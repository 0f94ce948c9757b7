''' <summary>
''' Opens the board's stand-in (stubs/ftd2xx, built into the test folder) as the program's start does.
''' </summary>
Module TestBoard

    ''' <summary>
    ''' Sets the stand-in's settings and opens the board as the program's start does. A form the
    ''' open shows (the device chooser) is handed to chooser once its dialog loop runs.
    ''' </summary>
    Public Function Open_Board(ByVal chip_id As String, Optional ByVal devices As String = "2", Optional ByVal regs As String = "", Optional ByVal chooser As Action(Of FTDI_Form_Summary) = Nothing) As Boolean
        Environment.SetEnvironmentVariable("BELNODEX_STUB_CHIP_ID", chip_id)
        Environment.SetEnvironmentVariable("BELNODEX_STUB_DEVICES", devices)
        Environment.SetEnvironmentVariable("BELNODEX_STUB_REGS", regs)
        Environment.SetEnvironmentVariable("BELNODEX_STUB_SERIAL", "FT55TEST")
        FT_LAYER_0_MSGBOX_ENABLE = False
        INTERFACE_NONE = False
        FTDI_Close_Device(Handle_USB_SynthBoard, "")
        SerNo_USB_SynthBoard = ""
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of FTDI_Form_Summary)().FirstOrDefault()
                               If f IsNot Nothing Then
                                   t.Stop()
                                   chooser(f)
                               End If
                           End Sub
        If chooser IsNot Nothing Then t.Start()
        Open_Board = Generic_RW_Regs_Init()
        t.Dispose()
    End Function

    ''' <summary>
    ''' Runs act while a timer closes every message box it shows, and returns their texts.
    ''' </summary>
    Public Function Closing_MsgBoxes(ByVal act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                   texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                   box.Close()
                               Next
                           End Sub
        t.Start()
        act()
        t.Dispose()
        Closing_MsgBoxes = texts
    End Function

    ''' <summary>
    ''' Runs act while a timer answers every file dialog it shows with file_name.
    ''' </summary>
    Public Sub Answering_FileDialogs(ByVal file_name As String, ByVal act As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each dlg In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "DialogForm").ToList()
                                   dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file_name
                                   dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" Or b.Text = "Open").PerformClick()
                               Next
                           End Sub
        t.Start()
        act()
        t.Dispose()
    End Sub

End Module
