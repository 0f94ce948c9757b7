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
    ''' Runs the main window's start (its Load) on the stand-in with chip_id, choosing
    ''' product in the product dialog as the user does.
    ''' </summary>
    Public Function Start(ByVal chip_id As String, ByVal product As String, Optional ByRef offered As String = "") As Frm_BelnoDex_Interface
        Dim f = BelnoDex.My.MyProject.Forms.Frm_BelnoDex_Interface
        Dim listed As String = ""
        Assert.True(Open_Board(chip_id, regs:="2=1,7=8"))
        FTDI_Close_Device(Handle_USB_SynthBoard, "")
        History_INIT()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form
                               If d.Visible Then
                                   t.Stop()
                                   listed = String.Join(" ", d.Select_PROD_ID_ComboBox.Items.Cast(Of String)())
                                   d.Select_PROD_ID_ComboBox.SelectedItem = product
                                   d.Btn_Select_PROD_ID.PerformClick()
                               End If
                           End Sub
        t.Start()
        ' The first Show runs Load, which is the start; later starts run it again
        Assert.Empty(Closing_MsgBoxes(Sub()
                                          If f.Created Then f.Initialize_Setup()
                                          f.Show()
                                      End Sub))
        t.Dispose()
        offered = listed
        Return f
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
