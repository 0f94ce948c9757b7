''' <summary>
''' The product chooser shown at start and by Select PROD. The caller fills the four lists; the
''' product last picked in any of them is made current by Get_CHIP_INFO_by_PROD_ID when the
''' choice is confirmed. The dialog does not close until a product is chosen, unless one was
''' chosen before.
''' </summary>
Public Class Select_PROD_ID_Form

  Private Chosen_PROD_ID As String = ""

  Private Sub Any_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Select_PROD_ID_ComboBox.SelectedIndexChanged, ComboBox_SELECT_PLL_VCO.SelectedIndexChanged, ComboBox_SELECT_STAND_ALONE_PLL.SelectedIndexChanged, ComboBox_SELECT_RF.SelectedIndexChanged
    Chosen_PROD_ID = CType(sender, ComboBox).Text
  End Sub

  Private Sub Btn_Select_PROD_ID_Click(sender As Object, e As EventArgs) Handles Btn_Select_PROD_ID.Click
    If Chosen_PROD_ID <> "" Then
      Get_CHIP_INFO_by_PROD_ID(Chosen_PROD_ID)
      Close()
    End If
  End Sub

  Private Sub Select_PROD_ID_Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    ' With no product chosen yet the caller has nothing to go on with.
    If e.CloseReason = CloseReason.UserClosing And CURRENT_CHIP_INFO.PROD_ID = "" Then e.Cancel = True
  End Sub

End Class
