' Hosts one Teclado in a form. Arguments, in any order: 1 or 2 (the layout), password,
' selectall, nodecimals, and any other word as the starting text. ENTER prints the text.
Module Program

    Private WithEvents Teclado As New Global.Teclado.Teclado()
    Private ReadOnly HostForm As New Form()

    Sub Main(ByVal args As String())
        Dim layout As Short = 1
        Dim text As String = Nothing
        For Each arg As String In args
            Select Case arg
                Case "1", "2" : layout = CShort(arg)
                Case "password" : Teclado.bInputPassword = True
                Case "selectall" : Teclado.bSelectAll = True
                Case "nodecimals" : Teclado.bBloDecimales = True
                Case Else : text = arg
            End Select
        Next
        HostForm.Controls.Add(Teclado)
        Teclado.Cargar(layout)
        If text IsNot Nothing Then Teclado.TextoTeclado = text
        HostForm.ClientSize = Teclado.Size
        Application.Run(HostForm)
    End Sub

    Private Sub Teclado_ClickControlEnterHandler(ByVal sender As Object, ByVal e As EventArgs) Handles Teclado.ClickControlEnterHandler
        Console.WriteLine(Teclado.TextoTeclado)
        HostForm.Close()
    End Sub

    Private Sub Teclado_ClickControlEscapeHandler(ByVal sender As Object, ByVal e As EventArgs) Handles Teclado.ClickControlEscapeHandler
        HostForm.Close()
    End Sub

End Module
