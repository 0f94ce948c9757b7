Public Class FTDI_Form_Summary

  Private Sub Btn_Refresh_Click(sender As Object, e As EventArgs) Handles Btn_Refresh.Click

    Dim Msg As MsgBoxResult
    Msg = MsgBox("Connect evaluation board through USB connection and click Ok", MsgBoxStyle.OkCancel, "Quaderex Eval Software")

    ' Cancel runs End, which stops the whole program at once without raising form closing events.
    If (Msg = MsgBoxResult.Ok) Then

      FTDI_Form_Summary_Refresh_All()

    Else
      ' Shutdown and Quit the Software
      End

    End If

  End Sub


  Sub FTDI_Form_Summary_Refresh_All()

    ' Load the list of devices
    Dim Dev_Num As Integer
    Dim List_Of_Devices As String

    List_Of_Devices = ""

    ' Report all the connected devices
    FTDI_Report_ConnectedDevices(Dev_Num, List_Of_Devices)

    ' Display the list of devices
    Lbl_NoOfDev.Text = Dev_Num
    Txt_ListOfDev.Text = List_Of_Devices

  End Sub



  ''' <summary>
  ''' Saves the typed serial as entered, even when empty or not among the listed devices.
  ''' </summary>
  Private Sub Btn_OpenInterface_Click(sender As Object, e As EventArgs) Handles Btn_OpenInterface.Click

    ' Save the board serial number
    SerNo_USB_SynthBoard = Txt_SerNo.Text

    ' Close the FTDI Summary Form
    Close()

  End Sub

End Class
