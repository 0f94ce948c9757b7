''' <summary>
''' A second direct-SPI window, the same as SPI_Form, so that both can be open at once.
''' </summary>
Public Class SPI_Form2
    Inherits SPI_Form

    Public Sub New()
        MyBase.New()
        Me.Text = "SPI_Form2"
    End Sub
End Class
