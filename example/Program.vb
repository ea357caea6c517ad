''' <summary>
''' Hosts one cmdNuevo control on a blank form and runs it.
''' </summary>
Module Program
    Sub Main()
        Dim form As New Form()
        form.Controls.Add(New cmdNuevo.cmdNuevo())
        Application.Run(form)
    End Sub
End Module
