''' <summary>
''' Builds its own copy of the tables in the schema pruebas, seeds it, then opens FConsultaUsuarios
''' on a connection string that points at that schema and reads back the grid. Preparar must run
''' first, because the form takes the connection string that Preparar returns. The expected rows are
''' the four seeded users, each with its group and faculty names in place of their ids.
''' </summary>
Public Class FConsultaUsuariosTests

    'The database that scripts/start-db.sh makes; the tests work in a schema of their own and leave its data alone.
    Private Const Cadena As String = "Host=localhost;Database=administracion;Username=administracion;Password=administracion"

    Private Shared Sub Ejecutar(ByVal conexion As NpgsqlConnection, ByVal sql As String, ByVal ParamArray valores() As Object)
        Using comando As New NpgsqlCommand(sql, conexion)
            For i As Integer = 0 To valores.Length - 1
                comando.Parameters.AddWithValue("p" & i, valores(i))
            Next
            comando.ExecuteNonQuery()
        End Using
    End Sub

    'Loads schema.sql into the schema "pruebas" with two faculties, two groups and users in three of the four pairs.
    Private Shared Function Preparar() As String
        Using conexion As New NpgsqlConnection(Cadena)
            conexion.Open()
            ' Dropping and recreating the schema makes every run start from empty tables. SET
            ' search_path stays in force on this connection, so the script and the inserts below
            ' land in pruebas.
            Ejecutar(conexion, "DROP SCHEMA IF EXISTS pruebas CASCADE; CREATE SCHEMA pruebas; SET search_path TO pruebas;" &
                     IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
            Ejecutar(conexion, "INSERT INTO facultades VALUES (@p0, @p1), (@p2, @p3)", "CIE", "Ciencias", "DER", "Derecho")
            Ejecutar(conexion, "INSERT INTO grupos VALUES (@p0, @p1), (@p2, @p3)", 7D, "Alumnos", 8D, "Profesores")
            Ejecutar(conexion, "INSERT INTO usuarios VALUES (@p0, @p1, @p2, @p3), (@p4, @p5, @p6, @p7), (@p8, @p9, @p10, @p11), (@p12, @p13, @p14, @p15)",
                     1, "marta", 7D, "CIE", 2, "pablo", 8D, "CIE", 3, "sofia", 8D, "DER", 4, "juan", 8D, "CIE")
        End Using
        ' Search Path makes the form's own connections resolve unqualified table names to pruebas.
        Return Cadena & ";Search Path=pruebas"
    End Function

    <Fact>
    Public Sub ListaCadaUsuarioConSuGrupoYFacultad()
        Using consulta As New FConsultaUsuarios(Preparar())
            consulta.Show()
            Dim filas As New List(Of String)
            For Each fila As DataGridViewRow In CType(consulta.Controls("DGUsuarios"), DataGridView).Rows
                filas.Add(String.Join("|", fila.Cells(0).Value, fila.Cells(1).Value, fila.Cells(2).Value, fila.Cells(3).Value))
            Next
            ' Sorting drops any check on grid order; each row then sorts by its leading id, 1 to
            ' 4.
            filas.Sort()
            Assert.Equal({"1|marta|Alumnos|Ciencias", "2|pablo|Profesores|Ciencias", "3|sofia|Profesores|Derecho", "4|juan|Profesores|Ciencias"}, filas)
        End Using
    End Sub
End Class
