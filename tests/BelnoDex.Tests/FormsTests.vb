''' <summary>
''' Every window of the program can be made: each form that builds its layout from a resource set
''' finds one that holds all it asks for.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub Every_Form_Can_Be_Created()
        ' Some forms touch the chip while they are made: no board, and a product with a register set.
        INTERFACE_NONE = True
        CHIP_INFO_STRUCTURE_INIT()
        Assert.True(Get_CHIP_INFO_by_PROD_ID("TALDAVEX830LP6GE"))
        Dim failed As New List(Of String)
        For Each t In GetType(Frm_BelnoDex_Interface).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) And Not x.IsAbstract)
            Try
                CType(Activator.CreateInstance(t), Form).Dispose()
            Catch ex As Exception
                failed.Add(t.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Assert.Empty(failed)
    End Sub

End Class
