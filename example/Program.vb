'Example caller of the library: asks for the server with FIngresarBD, then lists its users with FConsultaUsuarios.
Module Program
    Sub Main()
        Using dialogo As New FIngresarBD()
            If dialogo.ShowDialog() = DialogResult.OK Then
                Dim cadena As New NpgsqlConnectionStringBuilder() With {.Host = dialogo.Servidor, .Database = dialogo.Base, .Username = dialogo.Usuario, .Password = dialogo.Password}
                Application.Run(New FConsultaUsuarios(cadena.ConnectionString))
            End If
        End Using
    End Sub
End Module
