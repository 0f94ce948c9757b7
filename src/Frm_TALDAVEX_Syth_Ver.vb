''' <summary>
''' Fills the text box with the application's assembly version when the form loads.
''' </summary>
Public Class Frm_TALDAVEX_Syth_Ver

  Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles Txt_TALDAVEX_Syth_Ver.TextChanged

  End Sub


  Private Sub Frm_TALDAVEX_Syth_Ver_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Txt_TALDAVEX_Syth_Ver.Text = "Version " & My.Application.Info.Version.ToString

  End Sub
End Class
